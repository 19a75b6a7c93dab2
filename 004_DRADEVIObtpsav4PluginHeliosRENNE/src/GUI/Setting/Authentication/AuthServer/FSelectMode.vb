' Lets the user choose the authentication server type with four radio buttons, each tied to one
' stored string. The caller sets AuthServerType, which checks the matching radio button, and then
' reads AuthServerType to turn the checked button back into a string. The serverType field is the
' only state that the property and the two mapping methods share. The constructor styles the form
' and sets up the buttons, and it leaves only Active Directory enabled when the device is in PKI
' mode.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Authentication.AuthServer
Public Class FSelectMode

    ''' <summary>
    ''' デバイス情報
    ''' </summary>
    ''' <remarks></remarks>
    Private devInfo As DataObjectV719.CDevice
    ''' <summary>
    ''' 親クラスから渡されるパラメータ情報
    ''' </summary>
    ''' <remarks></remarks>
    Private paramInfo As CParameterInfo
    ''' <summary>
    ''' メッセージボックス
    ''' </summary>
    ''' <remarks></remarks>
    Private msgBox As CMessageBox

    ''' <summary>
    ''' 画面のServerTypeを格納するフィールド
    ''' </summary>
    ''' <remarks></remarks>
    Private serverType As String

    ''' <summary>
    ''' InitializeComponent must come first, because myInit styles and reads the designer-created
    ''' controls.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)


        InitializeComponent()


        myInit(_ParameterInfo, _DeviceInfo)

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Setting DialogResult on a modal form closes it, and the dialog returns OK.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' (要件定義による) GUI部品と内部データの対応付け<br/>
    ''' 別部品内容を内部データに設定する場合は、必要に応じて本メソッドをオーバーライドする<br/>
    ''' (GUI→内部データ)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GUIToObject()
        ' The buttons are tested in order. If none is checked, serverType keeps its previous
        ' value, which is the string last set through the property or Nothing.
        If (rdoAD.Checked = True) Then
            serverType = "ActiveDirectory"
        ElseIf (rdoSmb.Checked = True) Then
            serverType = "Ntlm"
        ElseIf (rdoSmb2.Checked = True) Then
            serverType = "Ntlmv2"
        ElseIf (rdoLdap.Checked = True) Then
            serverType = "Ldap"
        End If
    End Sub

    ''' <summary>
    ''' (要件定義による) GUI部品と内部データの対応付け<br/>
    ''' 内部データを別部品へ表示する場合は、必要に応じて本メソッドをオーバーライドする<br/>
    ''' (内部データ→GUI)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        ' A string that matches none of the four cases changes no radio button, so the designer's
        ' default selection stays.
        Select Case serverType
            Case "ActiveDirectory"
                rdoAD.Checked = True

            Case "Ntlm"
                rdoSmb.Checked = True

            Case "Ntlmv2"
                rdoSmb2.Checked = True

            Case "Ldap"
                rdoLdap.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' ヘルプリンククリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Library.CFormUtility.DoShowHelp(Me, hlpServerType)


    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub initControl()
        CRadioButton.InitControl(rdoAD, ttpServerType)


        CRadioButton.InitControl(rdoSmb, ttpServerType)
        CRadioButton.InitControl(rdoSmb2, ttpServerType)
        CRadioButton.InitControl(rdoLdap, ttpServerType)

        ' Disabling a button does not clear its Checked state, so a non-AD value set through
        ' AuthServerType is still shown and read back.
        If devInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then
            rdoSmb.Enabled = False
            rdoSmb2.Enabled = False
            rdoLdap.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        paramInfo = _ParameterInfo
        devInfo = _DeviceInfo
        msgBox = New library.CMessageBox(paramInfo.MessageBoxTitle)
        library.CFormUtility.SetFormStyle(Me, library.CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ttpServerType, hlpServerType, paramInfo.HelpFolderPath, True, False, True)

        initControl()
    End Sub

#Region "Public Method"

    ''' <summary>
    ''' 内部データー(serverType)に対するGUIの値を設定するプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property AuthServerType() As String
        Get
            ' The getter reads the radio buttons on every call, so the result reflects the current
            ' selection rather than the value last set.
            GUIToObject()
            Return serverType
        End Get
        Set(ByVal value As String)
            serverType = value
            ' The setter stores the string first, because ObjectToGUI selects the button from the
            ' field.
            ObjectToGUI()
        End Set
    End Property

#End Region

    Private Sub FSelectMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Alt+F4 is routed through the Cancel button, so closing the window behaves like pressing
        ' Cancel.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

End Class
End Namespace
