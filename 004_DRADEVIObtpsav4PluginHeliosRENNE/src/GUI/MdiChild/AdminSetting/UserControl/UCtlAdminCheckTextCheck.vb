' Combines a main check box, a text value and a second check box into one setting, stored as a
' value string (GetValue) and shown as a list text (GetText). InitControl stores the messages for
' both check boxes and the enable mode, replaces the label and the second caption when they are
' given, and sets up the three inputs; SetData then loads them and keeps a copy. GetData reads the
' live controls while the user control is enabled and that copy while it is disabled, and both
' outputs go through it. The text and the second check box count only while the main check box is
' on, and every change of the three inputs raises DataChanged.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' An on/off setting with a value and a second on/off that belong to it (e.g. searchable PDF
    ''' file names: create them, their length, confirm the name): check box chkData_Acs, txtItem
    ''' with its label and chkSubData_Acs, the last two enabled with the first when asked. While
    ''' disabled it reports the values last given to SetData.
    ''' </summary>
    Public Class UCtlAdminCheckTextCheck
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        Friend WithEvents txtItem As PsaInputText
        ''' <summary>
        ''' Second on/off, stored and shown only while chkData_Acs is checked.
        ''' </summary>
        Friend WithEvents chkSubData_Acs As CheckBox
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        ''' <summary>
        ''' mySubOnMessage and mySubOffMessage are the texts GetText shows for the second check box
        ''' being on or off.
        ''' </summary>
        Private mySubOnMessage As String = ""
        Private mySubOffMessage As String = ""
        ''' <summary>
        ''' The default No leaves the enabled state of the label, text and second check box
        ''' unchanged when the main check box changes.
        ''' </summary>
        Private myControlEnable As Common.CConst.DoControlEnable = Common.CConst.DoControlEnable.No
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' Last SetData values, which GetData returns while the control is disabled.
        ''' </summary>
        Private myCheckInit As Boolean
        Private myTextInit As String = ""
        Private mySubCheckInit As Boolean

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblTitleName_Acs = New Label()
            Me.txtItem = New PsaInputText()
            Me.chkSubData_Acs = New CheckBox()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.SetBounds(0, 0, 400, 24)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(20, 32, 160, 20)
            Me.txtItem.Name = "txtItem"
            Me.txtItem.Location = New Drawing.Point(184, 28)
            Me.chkSubData_Acs.Name = "chkSubData_Acs"
            Me.chkSubData_Acs.SetBounds(20, 56, 380, 24)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 84, 400, 28)
            Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblTitleName_Acs, Me.txtItem, Me.chkSubData_Acs, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 116)
            Me.ResumeLayout(False)
        End Sub

#Region "外部で使用するプロパティ"
        Public Property CheckText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        Public Property CheckSubText() As String
            Get
                Return Me.chkSubData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkSubData_Acs.Text = Value
            End Set
        End Property

        Public Property LabelText() As String
            Get
                Return Me.lblTitleName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTitleName_Acs.Text = Value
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

        Public Property PasswordChar() As Char
            Get
                Return Me.txtItem.PasswordChar
            End Get
            Set(ByVal Value As Char)
                ' Passed straight to txtItem's PasswordChar.
                Me.txtItem.PasswordChar = Value
            End Set
        End Property
#End Region

#Region "データセット・ゲット"
        Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String, ByVal _SubChecked As Boolean)
            myCheckInit = _Checked
            ' The copies are stored before the controls change; Nothing becomes an empty string.
            myTextInit = If(_Value, "")
            mySubCheckInit = _SubChecked
            ' Each assignment raises its change event, and so DataChanged, when the value differs;
            ' CheckedChanged of the main box also reapplies the enabled state.
            Me.chkData_Acs.Checked = _Checked
            Me.txtItem.Text = myTextInit
            Me.chkSubData_Acs.Checked = _SubChecked
            ' Called again in case the main check state did not change.
            SetControlEnabled()
        End Sub

        Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String, ByRef _SubChecked As Boolean)
            ' Me.Enabled is the user control's own state; controls that SetControlEnabled switched
            ' off still have their values read.
            If Me.Enabled Then
                _Checked = Me.chkData_Acs.Checked
                _Value = Me.txtItem.Text
                _SubChecked = Me.chkSubData_Acs.Checked
            Else
                _Checked = myCheckInit
                _Value = myTextInit
                _SubChecked = mySubCheckInit
            End If
        End Sub

        Public Function GetValue() As String
            Dim blnChecked As Boolean
            Dim strValue As String = ""
            Dim blnSub As Boolean
            GetData(blnChecked, strValue, blnSub)
            ' Example: checked, "20" and the second box off give "True", "20" and "False" joined
            ' by DATA_SEPARATER; unchecked gives only "False", dropping the text and the second
            ' box.
            If blnChecked Then Return String.Join(GUI.Common.CConst.DATA_SEPARATER, New String() {Convert.ToString(blnChecked), strValue, Convert.ToString(blnSub)})
            Return Convert.ToString(blnChecked)
        End Function

        Public Function GetText() As String
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnChecked As Boolean
                Dim strValue As String = ""
                Dim blnSub As Boolean
                GetData(blnChecked, strValue, blnSub)
                ' Example: the on message, the value and the second box's on or off text, joined
                ' by DISP_SEPARATER.
                If blnChecked Then Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & strValue & GUI.Common.CConst.DISP_SEPARATER & If(blnSub, mySubOnMessage, mySubOffMessage)
                ' An unchecked setting shows only the off message; this control has no disable
                ' value.
                Return myOffMessage
            End If
            ' Disabled with display off: the no-setting message, or an empty string when there is
            ' no parameter info.
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        Private Sub SetControlEnabled()
            ' The three dependent controls are tied to the main check box only when the mode is
            ' on; otherwise nothing is assigned.
            If Common.CConst.GetDoControlEnable(myControlEnable) Then
                Me.lblTitleName_Acs.Enabled = Me.chkData_Acs.Checked
                Me.txtItem.Enabled = Me.chkData_Acs.Checked
                Me.chkSubData_Acs.Enabled = Me.chkData_Acs.Checked
            End If
        End Sub

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            SetControlEnabled()
            ' Raised after the enabled state is updated, so listeners see it in step with the main
            ' check box.
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' One handler serves the text and the second check box; neither changes the enabled state,
        ''' so only DataChanged is raised.
        ''' </summary>
        Private Sub Value_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged, chkSubData_Acs.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>The texts of the first check box, those of the second, the value's label and the second check box's caption.</summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal enmControlType As PsaInputText.ControlType, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strSubOnMessage As String, _
                               ByVal strSubOffMessage As String, _
                               ByVal strTitle As String, _
                               ByVal strSubCheckText As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               ByVal enmReadOnly As Common.CConst.IsReadOnly, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            mySubOnMessage = strSubOnMessage
            mySubOffMessage = strSubOffMessage
            myControlEnable = enmControlEnable
            myDispSpread = enmDispSpread
            ' An empty title or caption keeps the texts set through LabelText and CheckSubText.
            If strTitle <> "" Then Me.lblTitleName_Acs.Text = strTitle
            If strSubCheckText <> "" Then Me.chkSubData_Acs.Text = strSubCheckText
            ' Read-only applies to the text only, not to either check box.
            Me.txtItem.TextReadOnly = Common.CConst.GetReadOnly(enmReadOnly)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            ' Both check boxes are set up through CCheckBox with the same ToolTip.
            CCheckBox.InitControl(Me.chkSubData_Acs, objToolTip)
            ' The text gets lblTitleName_Acs as its label.
            Me.txtItem.InitControl(objDefineItem, enmControlType, Me.lblTitleName_Acs, Nothing, objToolTip)
            ' Applies the enable mode to the current main check state before SetData runs.
            SetControlEnabled()
        End Sub
#End Region

    End Class

End Namespace
