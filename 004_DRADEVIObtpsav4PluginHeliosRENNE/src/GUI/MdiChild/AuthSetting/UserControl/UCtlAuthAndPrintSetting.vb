' Gathers five related values: the use flag, the public user's job, the after-login action, the
' force-basic-display flag and the default action. The host calls InitControl and InitCombo to
' bind each combo, then SetData, which loads the controls and keeps the values as originals.
' GetData, GetValue and GetText read the values back. Every check or selection change runs
' SetEnabled, which greys out dependent controls when the main box is off or
' AuthAndPrintActionEnable is False, and then raises DataChanged. InitCombo must come before
' SetData, because SelectedValue can only match items in a bound DataSource.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Authenticate-and-print: whether it is used, the public user's job, the action after login
''' (all jobs or one), whether that action may force the basic display, and the default action.
''' The action combo is offered only when the device has an authentication method
''' (AuthAndPrintActionEnable, set by the screen before InitControl).
''' </summary>
Public Class UCtlAuthAndPrintSetting
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised on every check or selection change, including the changes SetData makes while loading
    ''' values.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents chkData_Acs As CheckBox
    Friend lblPublicUserJob_Acs As Label
    Friend WithEvents cmbPublicUserJob As ComboBox
    Friend lblAuthAndPrintAction_Acs As Label
    Friend WithEvents cmbAuthAndPrintAction As ComboBox
    Friend WithEvents chkForceToBasicDisplay_Acs As CheckBox
    Friend lblAuthDefaultAction_Acs As Label
    Friend WithEvents cmbAuthDefaultAction As ComboBox
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Starts as True, so until the host says otherwise, the action combo and basic-display box
    ''' follow only the main check box.
    ''' </summary>
    Private myAuthAndPrintActionEnable As Boolean = True
    ''' <summary>
    ''' These originals hold what SetData received. GetData returns them while the control is
    ''' disabled, and ComboValue falls back to them when a combo has no selection.
    ''' </summary>
    Private myOriginalEnable As Boolean
    Private myOriginalPublicUserJob As String = ""
    Private myOriginalAuthAndPrintAction As String = ""
    Private myOriginalForceToBasicDisplay As Boolean
    Private myOriginalAuthDefaultAction As String = ""

    Public Sub New()
        MyBase.New()
        Me.chkData_Acs = New CheckBox With {.Name = "chkData_Acs"}
        Me.lblPublicUserJob_Acs = New Label With {.Name = "lblPublicUserJob_Acs", .Text = CResource.GetResource("AuthAndPrint_PublicUserJob")}
        Me.cmbPublicUserJob = New ComboBox With {.Name = "cmbPublicUserJob", .DropDownStyle = ComboBoxStyle.DropDownList}
        Me.lblAuthAndPrintAction_Acs = New Label With {.Name = "lblAuthAndPrintAction_Acs", .Text = CResource.GetResource("AuthAndPrint_AuthAndPrintAction")}
        Me.cmbAuthAndPrintAction = New ComboBox With {.Name = "cmbAuthAndPrintAction", .DropDownStyle = ComboBoxStyle.DropDownList}
        Me.chkForceToBasicDisplay_Acs = New CheckBox With {.Name = "chkForceToBasicDisplay_Acs", .Text = CResource.GetResource("AuthAndPrint_ForceToBasicDisplay")}
        Me.lblAuthDefaultAction_Acs = New Label With {.Name = "lblAuthDefaultAction_Acs", .Text = CResource.GetResource("AuthAndPrint_AuthDefaultAction")}
        Me.cmbAuthDefaultAction = New ComboBox With {.Name = "cmbAuthDefaultAction", .DropDownStyle = ComboBoxStyle.DropDownList}
        Me.lblDetail = New Label With {.Name = "lblDetail"}
        Me.SuspendLayout()
        Me.chkData_Acs.SetBounds(0, 0, 404, 24)
        Me.lblPublicUserJob_Acs.SetBounds(16, 30, 184, 20)
        Me.cmbPublicUserJob.SetBounds(204, 28, 200, 20)
        Me.lblAuthAndPrintAction_Acs.SetBounds(16, 56, 184, 20)
        Me.cmbAuthAndPrintAction.SetBounds(204, 54, 200, 20)
        Me.chkForceToBasicDisplay_Acs.SetBounds(16, 80, 388, 24)
        Me.lblAuthDefaultAction_Acs.SetBounds(16, 108, 184, 20)
        Me.cmbAuthDefaultAction.SetBounds(204, 106, 200, 20)
        Me.lblDetail.SetBounds(0, 134, 404, 20)
        Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblPublicUserJob_Acs, Me.cmbPublicUserJob, Me.lblAuthAndPrintAction_Acs, _
                                            Me.cmbAuthAndPrintAction, Me.chkForceToBasicDisplay_Acs, Me.lblAuthDefaultAction_Acs, Me.cmbAuthDefaultAction, Me.lblDetail})
        Me.Size = New Drawing.Size(404, 156)
        Me.ResumeLayout(False)
    End Sub

    Public Property TitleText() As String
        Get
            Return Me.chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkData_Acs.Text = Value
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

    ''' <summary>Whether the after-login action (and the basic-display choice) may be edited.</summary>
    Public Property AuthAndPrintActionEnable() As Boolean
        Get
            Return myAuthAndPrintActionEnable
        End Get
        Set(ByVal Value As Boolean)
            myAuthAndPrintActionEnable = Value
            ' Enabled states are reapplied at once, so this may be set before or after SetData.
            SetEnabled()
        End Set
    End Property

    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        ' Both check boxes get the shared setup from CCheckBox, with the host's tool tip.
        CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        CCheckBox.InitControl(Me.chkForceToBasicDisplay_Acs, objToolTip)
    End Sub

    ''' <summary>
    ''' Each list's items must expose DisplayMember and ValueMember properties, because BindCombo
    ''' names those as the combo members.
    ''' </summary>
    Public Sub InitCombo(ByVal aryPublicUserJob As ArrayList, ByVal aryAuthAndPrintAction As ArrayList, ByVal aryAuthDefaultAction As ArrayList)
        BindCombo(Me.cmbPublicUserJob, aryPublicUserJob)
        BindCombo(Me.cmbAuthAndPrintAction, aryAuthAndPrintAction)
        BindCombo(Me.cmbAuthDefaultAction, aryAuthDefaultAction)
    End Sub

    Public Sub SetData(ByVal blnAuthAndPrintEnable As Boolean, ByVal strPublicUserJob As String, ByVal strAuthAndPrintAction As String, _
                       ByVal blnForceToBasicDisplay As Boolean, ByVal strAuthDefaultAction As String, ByVal blnEnabled As Boolean)
        ' Disabling the control also disables its children. GetData and GetValue then report the
        ' originals rather than what is shown.
        Me.Enabled = blnEnabled
        myOriginalEnable = blnAuthAndPrintEnable
        ' Nothing becomes "", so the originals, the ComboValue fallbacks and the GetValue join
        ' always work with strings.
        myOriginalPublicUserJob = If(strPublicUserJob, "")
        myOriginalAuthAndPrintAction = If(strAuthAndPrintAction, "")
        myOriginalForceToBasicDisplay = blnForceToBasicDisplay
        myOriginalAuthDefaultAction = If(strAuthDefaultAction, "")
        Me.chkData_Acs.Checked = blnAuthAndPrintEnable
        Me.cmbPublicUserJob.SelectedValue = myOriginalPublicUserJob
        Me.cmbAuthAndPrintAction.SelectedValue = myOriginalAuthAndPrintAction
        Me.chkForceToBasicDisplay_Acs.Checked = blnForceToBasicDisplay
        Me.cmbAuthDefaultAction.SelectedValue = myOriginalAuthDefaultAction
        ' SetEnabled is called here because setting Checked raises CheckedChanged only when the
        ' value actually changes.
        SetEnabled()
    End Sub

    ''' <summary>While the control is disabled the values given to SetData are returned.</summary>
    Public Sub GetData(ByRef blnAuthAndPrintEnable As Boolean, ByRef strPublicUserJob As String, ByRef strAuthAndPrintAction As String, _
                       ByRef blnForceToBasicDisplay As Boolean, ByRef strAuthDefaultAction As String)
        ' Disabled branch: if the host loaded data with blnEnabled False, edits made earlier are
        ' ignored and the SetData values come back unchanged.
        If Me.Enabled Then
            blnAuthAndPrintEnable = Me.chkData_Acs.Checked
            strPublicUserJob = ComboValue(Me.cmbPublicUserJob, myOriginalPublicUserJob)
            strAuthAndPrintAction = ComboValue(Me.cmbAuthAndPrintAction, myOriginalAuthAndPrintAction)
            blnForceToBasicDisplay = Me.chkForceToBasicDisplay_Acs.Checked
            strAuthDefaultAction = ComboValue(Me.cmbAuthDefaultAction, myOriginalAuthDefaultAction)
        Else
            blnAuthAndPrintEnable = myOriginalEnable
            strPublicUserJob = myOriginalPublicUserJob
            strAuthAndPrintAction = myOriginalAuthAndPrintAction
            blnForceToBasicDisplay = myOriginalForceToBasicDisplay
            strAuthDefaultAction = myOriginalAuthDefaultAction
        End If
    End Sub

    ''' <summary>The values joined for comparison in the setting list.</summary>
    Public Function GetValue() As String
        Dim blnEnable As Boolean, strJob As String = "", strAction As String = "", blnForce As Boolean, strDefault As String = ""
        GetData(blnEnable, strJob, strAction, blnForce, strDefault)
        ' Example: use on, job "A", action "B", force off, default "C" gives "True,A,B,False,C".
        ' The order of the parts must stay fixed for comparisons to hold.
        Return String.Join(",", New String() {Convert.ToString(blnEnable), strJob, strAction, Convert.ToString(blnForce), strDefault})
    End Function

    ''' <summary>Display text: "use" or "do not use", followed by the chosen job and actions.</summary>
    Public Function GetText(ByVal strDoUse As String, ByVal strDoNotUse As String, ByVal strEnabled As String, ByVal strDisabled As String) As String
        ' GetText reads the controls directly instead of going through GetData, so it shows the
        ' current display text even while the control is disabled.
        If Not Me.chkData_Acs.Checked Then Return strDoNotUse
        Dim strText As String = strDoUse & " / " & Me.cmbPublicUserJob.Text
        If myAuthAndPrintActionEnable Then
            ' The action and basic-display parts are added only when the device allows the action.
            ' An example result is "use / job / action / enabled / default".
            strText &= " / " & Me.cmbAuthAndPrintAction.Text & " / " & If(Me.chkForceToBasicDisplay_Acs.Checked, strEnabled, strDisabled)
        End If
        Return strText & " / " & Me.cmbAuthDefaultAction.Text
    End Function

    Private Shared Sub BindCombo(ByVal cmb As ComboBox, ByVal aryItems As ArrayList)
        ' Assigning a DataSource can select the first item and raise SelectedIndexChanged, so
        ' DataChanged may fire during InitCombo.
        cmb.DataSource = aryItems
        cmb.DisplayMember = "DisplayMember"
        cmb.ValueMember = "ValueMember"
    End Sub

    Private Shared Function ComboValue(ByVal cmb As ComboBox, ByVal strOriginal As String) As String
        ' No selection, for example after SetData gave a value that is not in the list, returns
        ' the original value instead of an empty string.
        If cmb.SelectedValue Is Nothing Then Return strOriginal
        Return Convert.ToString(cmb.SelectedValue)
    End Function

    Private Sub SetEnabled()
        Dim blnOn As Boolean = Me.chkData_Acs.Checked
        Me.cmbPublicUserJob.Enabled = blnOn
        ' The action combo and the basic-display box need both the main check box and the device
        ' allowance. The job and default-action combos need only the main check box.
        Me.cmbAuthAndPrintAction.Enabled = blnOn AndAlso myAuthAndPrintActionEnable
        Me.chkForceToBasicDisplay_Acs.Enabled = blnOn AndAlso myAuthAndPrintActionEnable
        Me.cmbAuthDefaultAction.Enabled = blnOn
    End Sub

    Private Sub Data_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged, chkForceToBasicDisplay_Acs.CheckedChanged, _
            cmbPublicUserJob.SelectedIndexChanged, cmbAuthAndPrintAction.SelectedIndexChanged, cmbAuthDefaultAction.SelectedIndexChanged
        ' Enabled states are updated before the event, so handlers of DataChanged see the final
        ' enabled state.
        SetEnabled()
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
