' Counterpart of plugin 001's control of the same name, on V719 data.
Imports System
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Edits one FTP destination. InitControl must run first, because it builds the two password label
''' texts that ObjectToGUI and the anonymous handler assign.
''' </summary>
Public Class UCtlFtp
    Inherits System.Windows.Forms.UserControl

    '*****************************************************************************************************
    '* Description:	コンストラクタ
    '*
    '* Parameters:	
    '*				
    '*                          
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '*2008/02/13	   ---------------    create 
    '*****************************************************************************************************
    Public Sub New()
        MyBase.New()

        '(1.2)フォームデザインのコントロール初期化呼び出し
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        '(1.2)本画面コントロールの初期化処理
        'Add any initialization after the InitializeComponent() call
        myInit()

    End Sub

    '*****************************************************************************************************
    '* Description: (1.2)本画面コントロールの初期化処理
    '*
    '* Parameters:	
    '*				1．In．なし		
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '* 2008/04/11   --------------  Create 
    '*****************************************************************************************************
    Private Sub myInit()

    End Sub

    '*****************************************************************************************************
    '* Description: 処理オブジェクトを入力値としてGUI画面を初期化する処理
    '*
    '* Parameters:	
    '*				1．In		 	処理オブジェクト
    '* 
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '* 2008/02/13   ---------------    Create 
    '*****************************************************************************************************
    Public Sub ObjectToGUI(ByVal objFtpServerMode As CFtpServerMode)

        ' User is loaded before the anonymous box is checked. The CheckedChanged handler then
        ' fills in "anonymous" only when the saved user is blank.
        txtHost.Text = objFtpServerMode.Address
        txtFilePath.Text = objFtpServerMode.Folder
        txtUserID.Text = objFtpServerMode.User
        txtPassword.Text = objFtpServerMode.Password
        chkAnonymous_Acs.Checked = objFtpServerMode.IsAnonymous
        chkPassive_Acs.Checked = objFtpServerMode.IsPassive
        chkProxy_Acs.Checked = objFtpServerMode.IsProxy
        ' A blank or whitespace-only stored port shows as 21, the FTP default. The object itself
        ' is only changed when GUIToObject writes the text back.
        txtPortNo.Text = objFtpServerMode.PortNo
        If txtPortNo.Text.Trim = "" Then
            txtPortNo.Text = "21"
        End If

        ' The label is set here as well, because the handler runs only when Checked actually
        ' changes. Loading a non-anonymous entry into a fresh control raises no event.
        If chkAnonymous_Acs.Checked = True Then
            lblPassword_Acs.Text = mylblPasswordText
        Else
            lblPassword_Acs.Text = mylblPasswordNesText
        End If


    End Sub

    '*****************************************************************************************************
    '* Description: GUI画面を入力値として処理オブジェクトに設定する処理
    '*
    '* Parameters:	
    '*				1．In		 	処理オブジェクト
    '* 
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '* 2008/02/13   ---------------    Create 
    '*****************************************************************************************************
    Public Sub GUIToObject(ByRef objFtpServerMode As CFtpServerMode)

        ' Values are copied as typed. The port text is not trimmed or defaulted here, so a port
        ' cleared by the user is written back empty.
        objFtpServerMode.Address = txtHost.Text
        objFtpServerMode.Folder = txtFilePath.Text
        objFtpServerMode.User = txtUserID.Text
        objFtpServerMode.Password = txtPassword.Text
        objFtpServerMode.IsAnonymous = chkAnonymous_Acs.Checked
        objFtpServerMode.IsPassive = chkPassive_Acs.Checked
        objFtpServerMode.IsProxy = chkProxy_Acs.Checked
        objFtpServerMode.PortNo = txtPortNo.Text

    End Sub
    '*****************************************************************************************************
    '*Description chkAnonymous_Acsチェックが変更した場合の処理を行います。
    '*            
    '* Parameters:	
    '*				
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '*2008/01/04	   ---------------    create 
    '*****************************************************************************************************
    Private Sub chkAnonymous_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAnonymous_Acs.CheckedChanged
        ' Unchecking does not clear the user name. Checking fills it only when it is blank, so a
        ' typed name is kept.
        If chkAnonymous_Acs.Checked = True Then
            If txtUserID.Text.Trim = "" Then
                txtUserID.Text = "anonymous"
            End If
            ' With anonymous on, the password label has no "*", marking the password as optional.
            ' Otherwise the "*" marks it as required.
            lblPassword_Acs.Text = mylblPasswordText
        Else
            lblPassword_Acs.Text = mylblPasswordNesText
        End If

    End Sub

    ''' <summary>
    ''' Both texts are Nothing until InitControl has run.
    ''' </summary>
    Private mylblPasswordText As String
    Private mylblPasswordNesText As String

    '*****************************************************************************************************
    '*Description 起動時にコントロールの初期処理を行います。
    '*            サポートする機能によってコントロールの表示、非表示を設定します。
    '*
    '* Parameters:	
    '*				 0 objDefine   定義オブジェクト
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '*2008/01/04	   ---------------    create 
    '*****************************************************************************************************
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.Abbr.CFtpServerMode, _
                            ByRef objLabelNecessary As Label, _
                            ByRef objToolTip As ToolTip)
        'ＦＴＰサーバー設定
        Me.txtHost.InitControl(objDefine.Address, _
                                  PsaInputText.ControlType.AlphabetAndNumeric, _
                                  Me.lblHost_Acs, _
                                  objLabelNecessary, objToolTip)


        Me.txtFilePath.InitControl(objDefine.Folder, _
                                  PsaInputText.ControlType.AlphabetAndNumeric, _
                                  Me.lblFilePath_Acs, _
                                  objLabelNecessary, objToolTip)


        Me.txtUserID.InitControl(objDefine.User, _
                                  PsaInputText.ControlType.AlphabetAndNumeric, _
                                  Me.lblUserID_Acs, _
                                  objLabelNecessary, objToolTip)

        ' The captions are taken from the designer label text before txtPassword.InitControl,
        ' which is passed that label. For a label reading "X", the results are "X:" and "X*:".
        Me.mylblPasswordText = Me.lblPassword_Acs.Text() & ":"
        Me.mylblPasswordNesText = Me.lblPassword_Acs.Text() & "*:"
        Me.txtPassword.InitControl(objDefine.Password, _
                          PsaInputText.ControlType.AlphabetAndNumeric, _
                           Me.lblPassword_Acs, _
                          objLabelNecessary, objToolTip)

        ' The port box uses the port-number input type, unlike the other text boxes, which take
        ' alphanumeric text.
        Me.txtPortNo.InitControl(objDefine.PortNo, _
                                  PsaInputText.ControlType.PortNumber, _
                                  Me.lblPortNo_Acs, _
                                  objLabelNecessary, objToolTip)

        CCheckBox.InitControl(Me.chkAnonymous_Acs, objToolTip)
        CCheckBox.InitControl(Me.chkPassive_Acs, objToolTip)
        CCheckBox.InitControl(Me.chkProxy_Acs, objToolTip)

    End Sub

End Class
End Namespace
