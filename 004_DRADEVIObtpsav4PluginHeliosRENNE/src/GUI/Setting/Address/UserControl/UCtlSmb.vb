' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.Setting.Address.UserControl
Public Class UCtlSmb
    Inherits System.Windows.Forms.UserControl

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

#End Region

#Region " object to GUI "
    Public Sub ObjectToGUI(ByVal objSmbMode As Device.Address.Parameter.CSmbMode)
        txtHost.Text = objSmbMode.Host
        txtFilePath.Text = objSmbMode.Folder
        txtUserID.Text = objSmbMode.User
        txtPassword.Text = objSmbMode.Password

    End Sub

#End Region

#Region " GUI to object "
    Public Sub GUIToObject(ByRef objSmbMode As Device.Address.Parameter.CSmbMode)
        objSmbMode.Host = txtHost.Text
        objSmbMode.Folder = txtFilePath.Text
        objSmbMode.User = txtUserID.Text
        objSmbMode.Password = txtPassword.Text

    End Sub
#End Region

#Region " 初期化 "
    Private Sub myInit()

    End Sub
    Public Sub InitControl(ByVal objDefine As Abbr.CSmbMode, ByRef objLabelNecessary As System.Windows.Forms.Label, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal IsPKIMode As Boolean)

        Me.txtHost.InitControl(objDefine.Host, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, Me.lblHost_Acs, objLabelNecessary, objToolTip)
        Me.txtFilePath.InitControl(objDefine.Folder, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, Me.lblFilePath_Acs, objLabelNecessary, objToolTip)
        Me.txtUserID.InitControl(objDefine.User, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, Me.lblUserID_Acs, objLabelNecessary, objToolTip)
        Me.txtPassword.InitControl(objDefine.Password, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, Me.lblPassword_Acs, objLabelNecessary, objToolTip)

        ' Hidden fields are only invisible. GUIToObject still copies their text into the object.
        If IsPKIMode = True Then
            Me.lblUserID_Acs.Visible = False
            Me.lblPassword_Acs.Visible = False
            Me.txtUserID.Visible = False
            Me.txtPassword.Visible = False
        End If

    End Sub
#End Region

#Region "参照イベント処理"
    ''' <summary>
    ''' 参照イベント処理（ファイル用）
    ''' </summary>
    ''' <param name="sender">イベント発行オブジェクト</param>
    ''' <param name="e">イベントハンドル</param>
    ''' <remarks>ファイルボタンが押された時に呼ばれる</remarks>
    Private Sub btnBrowse_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse_AcsD.Click
        NetworkBrowseProcess()
    End Sub

    ''' <summary>
    ''' 参照処理 
    ''' </summary>
    Private Sub NetworkBrowseProcess()
        ' Any exception ends the browse without a message, and fields already filled before it
        ' keep their new values.
        Try
            Dim strFolderPath As String = ""

            ' A False result means the dialog was cancelled or failed, so the host and path boxes
            ' stay as they were.
            If Common.CDialog.GetNetworkFolder(Library.CResource.GetResource("Message_SelectNetworkFolder", "", ""), _
                                            Me.Handle.ToInt32(), Common.CDialog.GET_NETWORK_FOLDER.NETWORK_FOLDER, strFolderPath) = False Then
                Exit Sub
            End If

            If strFolderPath = "" Then Exit Sub

            ' The sum is 0 only when the first backslash is at index 0, as -1 means none. The
            ' character at index 1 is then dropped, so "\\srv\dir" becomes "\srv\dir".
            If strFolderPath.IndexOf("\"c) + strFolderPath.IndexOf("\"c) = 0 Then
                strFolderPath = strFolderPath.Remove(1, 1)
            End If

            ' The host is the first non-empty part among the first three. For "\srv\dir" the parts
            ' are {"", "srv", "dir"}, so the host is "srv".
            Dim strArray() As String = strFolderPath.Split(New [Char]() {"\"c})
            'ホスト
            If strArray.GetUpperBound(0) >= 0 Then
                If strArray(0) <> "" Then
                    txtHost.Text = strArray(0)
                ElseIf strArray.GetUpperBound(0) >= 1 Then
                    If strArray(1) <> "" Then
                        txtHost.Text = strArray(1)
                    ElseIf strArray.GetUpperBound(0) >= 2 Then
                        If strArray(2) <> "" Then
                            txtHost.Text = strArray(2)
                        End If
                    End If
                End If
            End If

            'ファイルパス
            If (strFolderPath.IndexOf(txtHost.Text) = 0) Or _
                (strFolderPath.IndexOf(txtHost.Text) = 1) Then

                ' The path is what follows the host, so "\srv\dir" gives "\dir", and a bare "\srv"
                ' gives "\".
                txtFilePath.Text = strFolderPath.Remove(0, strFolderPath.IndexOf(txtHost.Text) + txtHost.Text.Length)
                If txtFilePath.Text = "" Then
                    txtFilePath.Text = System.Convert.ToString("\"c)
                End If

            End If
        Catch
        End Try

    End Sub
#End Region

End Class
End Namespace
