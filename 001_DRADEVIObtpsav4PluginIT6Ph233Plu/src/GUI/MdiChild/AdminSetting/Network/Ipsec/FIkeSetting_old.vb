' Modal dialog for editing the encryption and authentication algorithms of one CIkeInfo object.
' The caller must set EditIkeInfo before the form loads, because the Load handler copies that
' object's two values into the combo boxes. On OK, the combo selections are written back into the
' same object, which is then flagged by comparing it with a newly constructed CIkeInfo and checked
' by CAdmin.IkeValidator. Only a passing check sets DialogResult to OK; a failure moves focus to
' the offending combo and shows an error. Cancel and Alt+F4 both close with DialogResult.Cancel.
Imports KM.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
Public Class FIkeSetting_old
    Inherits System.Windows.Forms.Form

    Private myParameterInfo As CParameterInfo
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Object being edited, shared by the property, ObjectToGUI and GUIToObject. If it is still
    ''' Nothing when Load runs, ObjectToGUI throws a NullReferenceException. GUIToObject writes into
    ''' it before validation, so its fields hold the combo values even when validation then fails.
    ''' </summary>
    Private myEditIkeInfo As CIkeInfo

    '----------------------------------------------------------
    '   機能：コンストラクタ
    '   引数：paramInfo CParameterInfo
    '   戻値：なし
    '----------------------------------------------------------
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)
        MyBase.New()


        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理
        myInit(_ParameterInfo)
    End Sub

    '----------------------------------------------------------
    '   機能：初期化処理
    '   引数：paramInfo CParameterInfo
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
        Me.myParameterInfo = _ParameterInfo

        ' The title is read from myParameterInfo, so the field assignment on the line above must
        ' come first.
        Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

        'フォーム共通設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, Me.btnOK, Me.btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        'コントロールの初期化
        InitControl()
    End Sub

    '----------------------------------------------------------
    '   機能：EditIkeInfo
    '   引数：なし
    '   戻値：なし
    '----------------------------------------------------------
    Public Property EditIkeInfo() As CIkeInfo
        Get
            Return Me.myEditIkeInfo
        End Get
        Set(ByVal Value As CIkeInfo)
            Me.myEditIkeInfo = Value
        End Set
    End Property

    '----------------------------------------------------------
    '   機能：ボタン［確定］イベントハンドラ
    '   引数：sender イベント通知元
    '       ：e イベントのデータ
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' The validator checks the object rather than the controls, so the combo values must be
        ' copied into it before validation.
        Me.GUIToObject()

        Dim sResource As String = ""

        ' On failure, sResource is passed on as the error resource for the message, and the dialog
        ' stays open.
        If Not CAdmin.IkeValidator(Me.myEditIkeInfo, sResource) Then
            SetFocusErrorControl(sResource)
            Return
        End If

        ' Setting DialogResult closes a modal form. The failure path returns before this line, so
        ' the dialog remains open for correction.
        Me.DialogResult = DialogResult.OK
    End Sub

    '----------------------------------------------------------
    '   機能：ボタン［キャンセル］イベントハンドラ
    '   引数：sender イベント通知元
    '       ：e イベントのデータ
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
    '----------------------------------------------------------
    '   機能：Help
    '   引数：sender イベント通知元
    '       ：e イベントのデータ
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

    '----------------------------------------------------------
    '   機能：フォーカスをセット
    '   引数：strErrorResource エラーリソース
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ' The control to focus is chosen from Validater.ErrorItem_TCPIP_GENERAL_IPSEC, not from
        ' strErrorResource. Any other item focuses nothing, but the message is still shown.
        Select Case Validater.ErrorItem_TCPIP_GENERAL_IPSEC
            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm '暗号化アルゴリズム
                cmbEncryptionAlgorithm.Focus()
            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm '認証アルゴリズム
                cmbAuthenticationAlgorithm.Focus()
        End Select

        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
    End Sub

    '----------------------------------------------------------
    '   機能：オブジェクトからGUI
    '   引数：なし
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub ObjectToGUI()
        ' Assigning SelectedValue selects the item whose value matches the stored algorithm in
        ' each combo box.
        Me.cmbEncryptionAlgorithm.SelectedValue = Me.myEditIkeInfo.EncryptionAlgorithm '暗号化アルゴリズム
        Me.cmbAuthenticationAlgorithm.SelectedValue = Me.myEditIkeInfo.AuthenticationAlgorithm '認証アルゴリズム
    End Sub

    '----------------------------------------------------------
    '   機能：GUIからオブジェクト
    '   引数：なし
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub GUIToObject()
        ' Convert.ToString turns a SelectedValue of Nothing into an empty string rather than
        ' throwing.
        Me.myEditIkeInfo.EncryptionAlgorithm = Convert.ToString(Me.cmbEncryptionAlgorithm.SelectedValue) '暗号化アルゴリズム
        Me.myEditIkeInfo.AuthenticationAlgorithm = Convert.ToString(Me.cmbAuthenticationAlgorithm.SelectedValue) '認証アルゴリズム

        ' IsEntry records whether either algorithm differs from what a new CIkeInfo holds. It is
        ' recomputed on every OK press.
        Me.myEditIkeInfo.IsEntry = Me.isEditedData(Me.myEditIkeInfo)

    End Sub

    '----------------------------------------------------------
    '   機能：isEditedData
    '   引数：objInfo objInfo
    '   戻値：Boolean()
    '----------------------------------------------------------
    Private Function isEditedData(ByVal objInfo As CIkeInfo) As Boolean
        ' A fresh instance provides the default values to compare against.
        Dim tmpCheckInfo As New CIkeInfo()

        ' Checks encryption first and returns True on the first mismatch. False is returned only
        ' when both values equal the defaults. For example, changing only the authentication
        ' algorithm passes this test and returns True at the next one.
        If Not tmpCheckInfo.EncryptionAlgorithm.Equals(objInfo.EncryptionAlgorithm) Then
            Return True

        ElseIf Not tmpCheckInfo.AuthenticationAlgorithm.Equals(objInfo.AuthenticationAlgorithm) Then
            Return True

        End If

        Return False
    End Function

    '----------------------------------------------------------
    '   機能：イベントハンドラ[フォーム LOAD]
    '   引数：sender イベント通知元
    '       ：e イベントのデータ
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Fills the controls from EditIkeInfo, which is why the property must be set before the
        ' form is shown.
        ObjectToGUI()
    End Sub

    '----------------------------------------------------------
    '   機能：イベントハンドラ[フォーム KeyDown]
    '   引数：sender イベント通知元
    '       ：e イベントのデータ
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Routes Alt+F4 through the Cancel button, so closing this way goes through the same
        ' handler as a click and sets DialogResult.Cancel.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    '----------------------------------------------------------
    '   機能：コントロールの初期化
    '   引数：なし
    '   戻値：なし
    '----------------------------------------------------------
    Private Sub InitControl()
    End Sub

#Region "内部クラス"
#End Region

End Class
End Namespace
