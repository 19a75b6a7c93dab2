' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.UserControl
    ''' <summary>
    ''' One counter limit of an account (total, colour, black, or the box count): its name, the
    ''' current counter, a "set a limit" check box (indeterminate when several accounts differ) and
    ''' the limit value with its range. The merge state (Parameter.CLimitBox) says whether the
    ''' accounts edited together agree; a mixed value starts blank and is kept unless changed.
    ''' </summary>
    Public Class UCtlLimitSetting
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised from the CheckStateChanged handler, so it also fires on moves to or from
        ''' Indeterminate and when SetData or DoSetting change the box in code.
        ''' </summary>
        Public Event CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents lblName As Label
        Friend WithEvents lblCounterValue As Label
        Friend WithEvents chkSetting_Acs As CheckBox
        Friend WithEvents txtLimit As GUI.UserComponent.PsaInputText
        Friend WithEvents lblMax As Label
        ''' <summary>
        ''' Kept only for LimitDefaultValue; nothing in this class reads it to decide anything.
        ''' </summary>
        Private myLimitDefaultValue As String = ""
        ''' <summary>
        ''' Limit text that SetData put in the box; GetData compares the box with it to tell whether
        ''' the user typed a new value.
        ''' </summary>
        Private myShownLimit As String = ""

        ''' <summary>
        ''' Lays the five controls out in one row 28 pixels high: name, counter, check box, limit
        ''' box, then the range label, which sizes itself to its text.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            lblName = New Label With {.Name = "lblName"}
            lblCounterValue = New Label With {.Name = "lblCounterValue", .TextAlign = System.Drawing.ContentAlignment.MiddleRight}
            chkSetting_Acs = New CheckBox With {.Name = "chkSetting_Acs"}
            txtLimit = New GUI.UserComponent.PsaInputText With {.Name = "txtLimit"}
            lblMax = New Label With {.Name = "lblMax", .AutoSize = True}
            lblName.SetBounds(0, 4, 90, 20)
            lblCounterValue.SetBounds(92, 4, 90, 20)
            chkSetting_Acs.SetBounds(190, 2, 110, 24)
            txtLimit.SetBounds(304, 2, 100, 22)
            lblMax.Location = New System.Drawing.Point(410, 6)
            Me.Controls.AddRange(New Control() {lblName, lblCounterValue, chkSetting_Acs, txtLimit, lblMax})
            Me.Height = 28
        End Sub

        Public Property TitleLabel() As String
            Get
                Return lblName.Text
            End Get
            Set(ByVal Value As String)
                lblName.Text = Value
            End Set
        End Property

        Public Property SettingLabel() As String
            Get
                Return chkSetting_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkSetting_Acs.Text = Value
            End Set
        End Property

        Public Property MaxLabel() As String
            Get
                Return lblMax.Text
            End Get
            Set(ByVal Value As String)
                lblMax.Text = Value
            End Set
        End Property

        Public Property CounterValue() As String
            Get
                Return lblCounterValue.Text
            End Get
            Set(ByVal Value As String)
                lblCounterValue.Text = Value
            End Set
        End Property

        Public Property DoSetting() As Boolean
            Get
                ' Indeterminate reads as False, the same as Unchecked.
                Return chkSetting_Acs.CheckState = CheckState.Checked
            End Get
            Set(ByVal Value As Boolean)
                ' Only Checked or Unchecked can be set here; Indeterminate comes from SetData, or
                ' from a user click once ThreeState is on.
                chkSetting_Acs.CheckState = If(Value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Public Property LimitSettingValue() As String
            Get
                Return txtLimit.Text
            End Get
            Set(ByVal Value As String)
                txtLimit.Text = Value
            End Set
        End Property

        ''' <summary>The limit the account had when loaded.</summary>
        Public Property LimitDefaultValue() As String
            Get
                Return myLimitDefaultValue
            End Get
            Set(ByVal Value As String)
                myLimitDefaultValue = Value
            End Set
        End Property

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objToolTip As ToolTip)
            ' ValueArea falls to the Case Else of PsaInputText.IsAccepted, so any character can be
            ' typed. lblName is the caption that gets the required mark and names the tooltip.
            txtLimit.InitControl(objDefineItem, GUI.UserComponent.PsaInputText.ControlType.ValueArea, lblName, Nothing, objToolTip)
            ' Example: Min "" and Max "9999" give "(0-9999)"; with no Max the range label keeps
            ' its text.
            If objDefineItem IsNot Nothing AndAlso objDefineItem.Max <> "" Then
                MaxLabel = "(" & If(objDefineItem.Min = "", "0", objDefineItem.Min) & "-" & objDefineItem.Max & ")"
            End If
            GUI.UserComponent.CCheckBox.InitControl(chkSetting_Acs, objToolTip)
        End Sub

        Public Sub SetData(ByVal blnLimitOn As Boolean, ByVal strLimit As String, ByVal strCounter As String, _
                           ByVal objLimitBox As GUI.Setting.Authentication.Parameter.CLimitBox, _
                           ByVal blnOriginalLimitOn As Boolean, ByVal strOriginalLimit As String, ByVal blnDisplay As Boolean)
            ' When the accounts differ on the switch, blnLimitOn is ignored and the box shows
            ' Indeterminate.
            If objLimitBox.CheckState = CheckState.Indeterminate Then
                ' ThreeState lets a click cycle back to Indeterminate, and it stays on for later
                ' SetData calls.
                chkSetting_Acs.ThreeState = True
                chkSetting_Acs.CheckState = CheckState.Indeterminate
            Else
                chkSetting_Acs.CheckState = If(blnLimitOn, CheckState.Checked, CheckState.Unchecked)
            End If
            ' A limit that differs across accounts starts blank rather than showing one account's
            ' value.
            txtLimit.Text = If(objLimitBox.Equals, strLimit, "")
            myShownLimit = txtLimit.Text
            CounterValue = strCounter
            LimitDefaultValue = strOriginalLimit
            lblCounterValue.Visible = blnDisplay
            ' Setting CheckState to the value it already has raises no CheckStateChanged, so
            ' Enabled is set here as well; Indeterminate leaves the limit editable.
            txtLimit.Enabled = (chkSetting_Acs.CheckState <> CheckState.Unchecked)
        End Sub

        ''' <summary>A determinate check box and a typed or agreeing limit are written back.</summary>
        Public Sub GetData(ByRef blnLimitOn As Boolean, ByRef strLimit As String, ByVal objLimitBox As GUI.Setting.Authentication.Parameter.CLimitBox)
            ' While the box is still Indeterminate, blnLimitOn is left as the caller passed it in.
            If chkSetting_Acs.CheckState <> CheckState.Indeterminate Then
                blnLimitOn = (chkSetting_Acs.CheckState = CheckState.Checked)
                ' After a determinate choice the merge state is set to Unchecked, so it no longer
                ' reads as Indeterminate.
                objLimitBox.CheckState = CheckState.Unchecked
            End If
            ' Example: the accounts differed, so the box started blank. Left blank, strLimit is
            ' not touched; typing "500" writes 500. When the accounts agree, the box text is
            ' always written.
            If txtLimit.Text <> myShownLimit OrElse objLimitBox.Equals Then
                strLimit = txtLimit.Text
            End If
        End Sub

        Public Sub SetFocusDoSetting()
            chkSetting_Acs.Focus()
        End Sub

        Public Sub SetFocusLimitValue()
            txtLimit.Focus()
        End Sub

        Private Sub chkSetting_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSetting_Acs.CheckStateChanged
            ' Same enable rule as SetData, kept in step with every check-state change.
            txtLimit.Enabled = (chkSetting_Acs.CheckState <> CheckState.Unchecked)
            RaiseEvent CheckedChanged(Me, e)
        End Sub
    End Class
End Namespace
