' Counterpart of plugin 004's FInputCryptoKey.vb.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Main.FileIO
''' <summary>
''' Asks for a backup file's crypto key; the caller reads Key after OK. When EnableConfirm is on, OK
''' closes the dialog only if both boxes hold the same text.
''' </summary>
Public Class FInputCryptoKey

#Region " 変数 "
    ''' <summary>
    ''' Chooses the help page behind the help link; only DoBackUp also replaces the designer's
    ''' window title with a resource text.
    ''' </summary>
    Public Enum OpenMode
        DoBackUp = 0
        DoRestore = 1
        DoAuthRestore = 2
    End Enum
#End Region

#Region " コンストラクタ "
    Public Sub New(ByVal _HelpFolderPath As String, ByVal _OpenMode As OpenMode)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_HelpFolderPath, _OpenMode)
    End Sub
#End Region

#Region " Windows フォーム デザイナで生成されたコード "
#End Region

#Region " 初期化処理 "
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _HelpFolderPath As String, ByVal _OpenMode As OpenMode)
        'フォームスタイルセット
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_180, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _HelpFolderPath, True, False, True)

        ' A value outside the three modes leaves both the help keyword and the designer's title
        ' unset.
        Select Case _OpenMode
            Case OpenMode.DoBackUp
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceBackup.html#password")
                '仕様変更なし。 コンバート時に書いた”IDS_InputCryptoKey_BackUp”を復活。
                Me.Text = CResource.GetResource("InputCryptoKey_BackUp", "", "")

            Case OpenMode.DoRestore
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceRestore.html#cryptKey")
            Case OpenMode.DoAuthRestore
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAuthRestore.html#cryptKey")
        End Select
    End Sub

#End Region

#Region " プロパティ "
    ''' <summary>
    ''' The text is returned as typed, without trimming, and btnOK_Click never rejects an empty key:
    ''' two empty boxes compare equal.
    ''' </summary>
    Public Property Key() As String
        Get
            Return Me.txtPassword.Text
        End Get
        Set(ByVal value As String)
            Me.txtPassword.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The confirm box and its label are shown or hidden together; btnOK_Click compares the two
    ''' boxes only while the confirm box is visible, so with it hidden any entry closes with OK.
    ''' </summary>
    Public Property EnableConfirm() As Boolean
        Get
            Return Me.txtPasswordConfirm.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.txtPasswordConfirm.Visible = value
            Me.lblPasswordConfirm_Acs.Visible = value
        End Set
    End Property

#End Region


    Private Sub FInputCryptoKey_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    End Sub

    Private Sub FInputCryptoKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Opens the help page chosen in myInit for the open mode.
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        'ヘルプ表示処理
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    ''' <summary>
    ''' ＯＫボタンの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' EXC002 パスワード入力項目を追加
        If txtPasswordConfirm.Visible = True Then
            ' パスワードとパスワード(確認)の値を比較
            If Not (txtPassword.Text.Equals(txtPasswordConfirm.Text)) Then
                '異なる場合 エラーメッセージを表示して処理を中断する。
                Dim showMsg As CMessageBox = New CMessageBox(Application.ProductName)
                ' The error text is looked up by its resource key; both boxes keep what was typed,
                ' so the user can correct either one.
                showMsg.ShowErrorMsg( _
                      "GUI.Main.FileIO.FInputCryptoKey.PasswordError" _
                      , "")
                ' btnOK carries no DialogResult of its own (under Mono a button's OK closed the dialog
                ' even when the handler set None); None keeps it open for another try.
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            Else
                ' 一致する場合、OKで終了
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Else
            ' パスワード(確認)を使っていないダイアログの場合
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
End Namespace
