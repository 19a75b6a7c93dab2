' Counterpart of plugin 004's GUI.MdiChild.AdminSetting.Fax.FLineSetting, on V751: the fax line dialog
' UCtlAdminVoIPSetting opens to edit one line.
Imports ENUMS = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports [LIB] = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports CONST_FAX = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant.Fixed.FAX


Namespace GUI.MdiChild.AdminSetting.Fax

    ''' <summary>
    ''' Dialog that edits one fax line's settings object. The caller sets EditLine, the load handler
    ''' copies its check boxes and speeds into the controls, and the OK handler writes them back and
    ''' runs the line validator before closing with OK. EditLine is the caller's object, edited in
    ''' place rather than copied, so values written back before a failed validation stay in it even
    ''' if the dialog is then cancelled. The combo boxes take their items from Utility.CAdmin and
    ''' their setup from a line definitions object.
    ''' </summary>
    Public Class FLineSetting
        ''' <summary>
        ''' Definitions of the line items. The constructor stores its argument here, but InitControl
        ''' replaces it with a new instance, and that instance is the one the combo boxes are set up
        ''' from.
        ''' </summary>
        Dim objDefineItems As ENUMS.Objects.DevicePermanentSetting.Parameter.Fax.CLine
        Private myParameterInfo As CParameterInfo
        Private myMessageBox As [LIB].CMessageBox
        'データ
        Private myEditLine As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                ByVal _DefineItems As ENUMS.Objects.DevicePermanentSetting.Parameter.Fax.CLine)
            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            objDefineItems = _DefineItems

            ' Runs after InitializeComponent because myInit styles and fills the designer's
            ' controls, so they must already exist.
            Call Me.myInit(_ParameterInfo)
        End Sub

        ''' ----------------------------------------------------------------------
        '''  <summary>編集対象のアプリデータ</summary>
        ''' ----------------------------------------------------------------------
        Public Property EditLine() _
            As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine
            Get
                Return myEditLine
            End Get
            Set(ByVal Value As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine)
                myEditLine = Value
            End Set
        End Property

        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

            myParameterInfo = _ParameterInfo
            ' The message box takes its title from the parameter info. The form style call is
            ' given the OK and Cancel buttons, the tooltip, the help provider and the parameter
            ' info's help folder path.
            myMessageBox = New [LIB].CMessageBox(_ParameterInfo.MessageBoxTitle)
            [LIB].CFormUtility.SetFormStyle( _
                                Me, _
                                [LIB].CFormUtility.FormSizeType.Size_480_360, _
                                Me.btnOK, Me.btnCancel, Nothing, _
                                Me.ToolTip1, Me.HelpProvider1, _
                                _ParameterInfo.HelpFolderPath, True, False, True)

            Call Me.InitControl()
        End Sub

        ''' ----------------------------------------------------------------------
        '''  <summary>コントロールの初期化操作</summary>
        ''' ----------------------------------------------------------------------
        Private Sub InitControl()

            'CheckBoxの初期化
            GUI.UserComponent.CCheckBox.InitControl(Me.chkV8V34Protocol_Acs, Me.ToolTip1)
            GUI.UserComponent.CCheckBox.InitControl(Me.chkV8V34ProtocolTx_Acs, Me.ToolTip1)
            GUI.UserComponent.CCheckBox.InitControl(Me.chkECM_Acs, Me.ToolTip1)

            ' Because a fresh definitions instance is made right here, the Nothing check below
            ' always passes, and the constructor's definitions are not used for the combo box
            ' setup.
            objDefineItems = New ENUMS.Objects.DevicePermanentSetting.Parameter.Fax.CLine

            If objDefineItems Is Nothing = False Then
                '@Fax回線設定-共通-V17受信最大速度
                GUI.UserComponent.CComboBox.InitControl(objDefineItems.V17RxMaxSpeed, Me.cmbV17RxMaxSpeed, Me.lblV17RxMaxSpeed_Acs, Me.ToolTip1)
                '@Fax回線設定-共通-V17送信最大速度
                GUI.UserComponent.CComboBox.InitControl(objDefineItems.V17TxMaxSpeed, Me.cmbV17TxMaxSpeed, Me.lblV17TxMaxSpeed_Acs, Me.ToolTip1)
                '@Fax回線設定-共通-符号化方式能力
                GUI.UserComponent.CComboBox.InitControl(objDefineItems.CordingAbility, Me.cmbCordingAbility, Me.lblCordingAbility_Acs, Me.ToolTip1)
            End If

            'Fax回線設定-共通-V17受信最大速度
            [LIB].CFormUtility.SetComboBoxItem(Me.cmbV17RxMaxSpeed, _
                          Utility.CAdmin.GetV17RxMaxSpeed())
            'Fax回線設定-共通-V17送信最大速度
            [LIB].CFormUtility.SetComboBoxItem(Me.cmbV17TxMaxSpeed, _
                    Utility.CAdmin.GetV17TxMaxSpeed())
            'Fax回線設定-共通-符号化方式能力
            [LIB].CFormUtility.SetComboBoxItem(Me.cmbCordingAbility, _
                     Utility.CAdmin.GetCordingAbility())

        End Sub

        ''' ----------------------------------------------------------------------
        '''  <summary>オブジェクト → GUI</summary>
        ''' ----------------------------------------------------------------------
        Private Sub ObjectToGUI()
            ' With no EditLine set, the controls keep the state InitControl gave them. The combo
            ' boxes are matched by SelectedValue against the line's stored strings.
            If myEditLine Is Nothing = False Then

                Me.chkV8V34ProtocolTx_Acs.Checked = myEditLine.IsV8V34ProtocolTx
                Me.chkV8V34Protocol_Acs.Checked = myEditLine.IsV8V34Protocol
                Me.cmbV17TxMaxSpeed.SelectedValue = myEditLine.V17TxMaxSpeed
                Me.cmbV17RxMaxSpeed.SelectedValue = myEditLine.V17RxMaxSpeed
                Me.cmbCordingAbility.SelectedValue = myEditLine.CordingAbility
                Me.chkECM_Acs.Checked = myEditLine.IsECM
            End If
        End Sub

        ''' ----------------------------------------------------------------------
        '''  <summary>GUI → オブジェクト</summary>
        ''' ----------------------------------------------------------------------
        Private Sub GUIToObject()

            ' With no EditLine, nothing is written, and the OK handler then passes Nothing to the
            ' validator.
            If myEditLine Is Nothing = False Then
                ' IsEntry is set to True on every write-back, whichever values changed, so a line
                ' that has passed through this dialog is always marked as entered.
                myEditLine.IsEntry = True
                myEditLine.IsV8V34Protocol = Me.chkV8V34Protocol_Acs.Checked
                myEditLine.IsV8V34ProtocolTx = Me.chkV8V34ProtocolTx_Acs.Checked
                ' A combo box with no selection is stored as an empty string instead of Nothing.
                ' For example, with no V17 transmit speed chosen, V17TxMaxSpeed becomes "".
                If Me.cmbV17TxMaxSpeed.SelectedValue Is Nothing Then
                    myEditLine.V17TxMaxSpeed = ""
                Else
                    myEditLine.V17TxMaxSpeed = Convert.ToString(Me.cmbV17TxMaxSpeed.SelectedValue.ToString())
                End If

                If Me.cmbV17RxMaxSpeed.SelectedValue Is Nothing Then
                    myEditLine.V17RxMaxSpeed = ""
                Else
                    myEditLine.V17RxMaxSpeed = Convert.ToString(Me.cmbV17RxMaxSpeed.SelectedValue.ToString())
                End If

                If Me.cmbCordingAbility.SelectedValue Is Nothing Then
                    myEditLine.CordingAbility = ""
                Else
                    myEditLine.CordingAbility = Convert.ToString(Me.cmbCordingAbility.SelectedValue.ToString())
                End If

                myEditLine.IsECM = Me.chkECM_Acs.Checked

            End If
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.DialogResult = DialogResult.Cancel
        End Sub


        ''' <summary>
        ''' The controls are written into EditLine first because LineValidator checks the object,
        ''' not the controls. On failure, the dialog stays open with DialogResult unset and the
        ''' written values left in EditLine.
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.GUIToObject()

            Dim strErrorResource As String = ""

            ' The error resource string starts empty and is handed to the validator, then passed
            ' on to SetFocusErrorControl.
            If Utility.CAdmin.LineValidator(Me.myEditLine, strErrorResource) = False Then
                Me.SetFocusErrorControl(strErrorResource)
                Return
            End If

            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
            [LIB].CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
        End Sub

        ''' ----------------------------------------------------------------------
        '''  <summary>FOCUS設定（ValidatorにてエラーFOCUS制御）</summary>
        ''' ----------------------------------------------------------------------
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

            ' The control to focus is chosen from the value of ENUMS.Validater.ErrorItem_FAX
            ' compared with the line item constants in CONST_FAX; strErrorResource is not read. A
            ' value that matches no case moves focus nowhere.
            Select Case ENUMS.Validater.ErrorItem_FAX
                Case CONST_FAX.VoIPSetting_Line_V8V34ProtocolTx
                    Me.chkV8V34ProtocolTx_Acs.Focus()

                Case CONST_FAX.VoIPSetting_Line_V8V34Protocol
                    Me.chkV8V34Protocol_Acs.Focus()

                Case CONST_FAX.VoIPSetting_Line_V17TxMaxSpeed
                    Me.cmbV17TxMaxSpeed.Focus()

                Case CONST_FAX.VoIPSetting_Line_V17RxMaxSpeed
                    Me.cmbV17RxMaxSpeed.Focus()

                Case CONST_FAX.VoIPSetting_Line_CordingAbility
                    Me.cmbCordingAbility.Focus()

                Case CONST_FAX.VoIPSetting_Line_ECM
                    Me.chkECM_Acs.Focus()

            End Select

        End Sub

        ''' <summary>
        ''' Because the controls are filled on Load, EditLine must be assigned before the dialog is
        ''' shown; assigning it afterwards does not update the controls.
        ''' </summary>
        Private Sub FLineSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
            Me.ObjectToGUI()
        End Sub
    End Class
End Namespace
