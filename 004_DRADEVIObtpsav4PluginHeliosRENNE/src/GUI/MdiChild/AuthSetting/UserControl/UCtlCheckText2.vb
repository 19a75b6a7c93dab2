' Lays out a checkbox, two input texts with their captions and a help label by hand, and keeps a
' copy of the values last passed to SetData. Every checkbox or text change goes through
' Data_Changed. That handler reruns SetEnabled, which ties both texts' Enabled to the checkbox,
' and then raises DataChanged. GetData chooses between the live screen and the stored copy, and
' GetValue and GetText build strings from it for saving and for list display.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' An on/off value (chkData_Acs) with two texts that count only while it is on, such as an
''' account name (txtItem1) and its password (txtItem2), as UCtlCheckText does for one text.
''' The values are compared as "True,&lt;text1&gt;,&lt;text2&gt;" or "False"; a disabled panel
''' reports the values given to SetData.
''' </summary>
Public Class UCtlCheckText2
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised by Data_Changed, so it also fires for programmatic changes made in SetData, not only
    ''' for user edits.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents chkData_Acs As CheckBox
    Friend lblTitleName1_Acs As Label
    Friend WithEvents txtItem1 As PsaInputText
    Friend lblTitleName2_Acs As Label
    Friend WithEvents txtItem2 As PsaInputText
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    Private myOriginalCheck As Boolean
    Private myOriginalText1 As String = ""
    Private myOriginalText2 As String = ""

    Public Sub New()
        MyBase.New()
        Me.chkData_Acs = New CheckBox With {.Name = "chkData_Acs", .Text = CResource.GetResource("StrengthenAuth_ActiveDirectoryAdminUser_Check")}
        Me.lblTitleName1_Acs = New Label With {.Name = "lblTitleName1_Acs", .Text = CResource.GetResource("StrengthenAuth_ActiveDirectoryAdminAccount")}
        Me.txtItem1 = New PsaInputText With {.Name = "txtItem1"}
        Me.lblTitleName2_Acs = New Label With {.Name = "lblTitleName2_Acs", .Text = CResource.GetResource("StrengthenAuth_ActiveDirectoryAdminPassword")}
        Me.txtItem2 = New PsaInputText With {.Name = "txtItem2"}
        Me.lblDetail = New Label With {.Name = "lblDetail"}
        ' Bounds are set between SuspendLayout and ResumeLayout(False) so the six controls are
        ' placed without a layout pass per control.
        Me.SuspendLayout()
        Me.chkData_Acs.SetBounds(0, 0, 400, 24)
        Me.lblTitleName1_Acs.SetBounds(20, 30, 160, 20)
        Me.txtItem1.SetBounds(184, 28, 216, 24)
        Me.lblTitleName2_Acs.SetBounds(20, 58, 160, 20)
        Me.txtItem2.SetBounds(184, 56, 216, 24)
        Me.lblDetail.SetBounds(0, 86, 400, 28)
        Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblTitleName1_Acs, Me.txtItem1, Me.lblTitleName2_Acs, Me.txtItem2, Me.lblDetail})
        Me.Size = New Drawing.Size(404, 118)
        Me.ResumeLayout(False)
    End Sub

    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

    ''' <summary>Whether the option is on (the texts then count).</summary>
    Public ReadOnly Property CheckValue() As Boolean
        Get
            ' Reads the live checkbox only while the whole panel is enabled, and falls back to the
            ' value stored by SetData otherwise.
            If Me.Enabled Then Return Me.chkData_Acs.Checked
            Return myOriginalCheck
        End Get
    End Property

    Public Sub InitControl(ByVal objDefineItem1 As Define.Objects.Defines.Parameter.CDefineItem, ByVal objDefineItem2 As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal enmControlType1 As PsaInputText.ControlType, ByVal enmControlType2 As PsaInputText.ControlType, _
                           ByVal objLabelNecessary As Label, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        Me.txtItem1.InitControl(objDefineItem1, enmControlType1, Me.lblTitleName1_Acs, objLabelNecessary, objToolTip)
        Me.txtItem2.InitControl(objDefineItem2, enmControlType2, Me.lblTitleName2_Acs, objLabelNecessary, objToolTip)
    End Sub

    Public Sub SetData(ByVal blnChecked As Boolean, ByVal strText1 As String, ByVal strText2 As String, ByVal blnEnabled As Boolean)
        ' The assignments below can raise CheckedChanged and TextChanged, so one SetData call may
        ' raise DataChanged up to three times.
        Me.Enabled = blnEnabled
        myOriginalCheck = blnChecked
        ' Nothing becomes "", so a disabled panel never reports Nothing for either text.
        myOriginalText1 = If(strText1, "")
        myOriginalText2 = If(strText2, "")
        Me.chkData_Acs.Checked = blnChecked
        Me.txtItem1.Text = myOriginalText1
        Me.txtItem2.Text = myOriginalText2
        ' Called explicitly because CheckedChanged does not fire when the checkbox already held
        ' blnChecked, and the texts' Enabled state would then be stale.
        SetEnabled()
    End Sub

    ''' <summary>While the control is disabled the values given to SetData are returned.</summary>
    Public Sub GetData(ByRef blnChecked As Boolean, ByRef strText1 As String, ByRef strText2 As String)
        ' CheckValue already applies the enabled/original choice for the flag; the texts follow
        ' the same rule below.
        blnChecked = Me.CheckValue
        If Me.Enabled Then
            strText1 = Me.txtItem1.Text
            strText2 = Me.txtItem2.Text
        Else
            strText1 = myOriginalText1
            strText2 = myOriginalText2
        End If
    End Sub

    Public Function GetValue() As String
        Dim blnChecked As Boolean, strText1 As String = "", strText2 As String = ""
        GetData(blnChecked, strText1, strText2)
        ' Fields are joined with no quoting. For example, checked with "admin" and "pw" gives
        ' "True,admin,pw", and a comma inside either text adds a field.
        If blnChecked Then Return Convert.ToString(True) & "," & strText1 & "," & strText2
        ' When unchecked, both texts are dropped from the value, even if the boxes still hold
        ' text.
        Return Convert.ToString(False)
    End Function

    Public Function GetText(ByVal strSetting As String, ByVal strNoSetting As String) As String
        ' Reads the checkbox directly rather than CheckValue, and shows only the first text. For
        ' example, ("On", "Off") with "admin" gives "On (admin)".
        If Me.chkData_Acs.Checked Then Return strSetting & " (" & Me.txtItem1.Text & ")"
        Return strNoSetting
    End Function

    Private Sub SetEnabled()
        ' Unchecking only disables the texts and keeps their contents, so rechecking brings the
        ' old entries back.
        Me.txtItem1.Enabled = Me.chkData_Acs.Checked
        Me.txtItem2.Enabled = Me.chkData_Acs.Checked
    End Sub

    Private Sub Data_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged, txtItem1.TextChanged, txtItem2.TextChanged
        SetEnabled()
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
