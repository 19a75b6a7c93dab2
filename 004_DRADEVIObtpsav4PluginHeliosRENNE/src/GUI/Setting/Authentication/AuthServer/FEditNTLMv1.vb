' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility


Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' Dialog for the NTLM domain of one authentication server, built like the Active Directory
    ''' dialog. The caller sets EditAuthenticationServerInfo, and Load shows the domain and fills
    ''' the title's placeholder with the two-digit server index. OK writes the domain back,
    ''' validates it against the device's server list, converts it to upper case and closes with OK.
    ''' </summary>
    Public Class FEditNTLMv1

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_ParameterInfo">プラグインパラメータ</param>
        ''' <param name="_DeviceInfo">デバイス情報</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_ParameterInfo, _DeviceInfo)

        End Sub
#Region "【定数・変数定義】"

        '自分自身のパラメタ
        Private myParameterInfo As CParameterInfo

        'デバイス情報
        Private myDeviceInfo As DataObjectV719.CDevice

        '選択した個別設定オブジェクト
        Private myEditAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo

        '選択した元の個別設定オブジェクト
        Private myOriginalAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo

        'MessageBox
        Private myMessageBox As CMessageBox

#End Region

#Region "【プロパティ】"

        ''' <summary>
        ''' (2)Readプロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EditAuthenticationServerInfo() As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo
            Get
                ' Returns the edited instance itself; after OK its NtlmDomain holds the validated,
                ' upper-cased text.
                Return Me.myEditAuthenticationServerInfo
            End Get
            Set(ByVal value As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
                ' Must be set before ShowDialog, because Load reads it and OK writes into this
                ' same object.
                Me.myEditAuthenticationServerInfo = value
            End Set
        End Property

        Public WriteOnly Property OriginalAuthenticationServerInfo() As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo
            Set(ByVal value As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
                Me.myOriginalAuthenticationServerInfo = value
            End Set
        End Property

#End Region

#Region "【初期処理】"
        ''' <summary>
        ''' フォーム初期化処理
        ''' </summary>
        ''' <param name="_ParameterInfo">プラグインパラメータ</param>
        ''' <param name="_DeviceInfo">デバイス情報</param>
        ''' <remarks></remarks>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                           ByVal _DeviceInfo As DataObjectV719.CDevice)

            'パラメータ情報を保持
            Me.myParameterInfo = _ParameterInfo

            '✿デバイスデータをクラス内に保持する
            Me.myDeviceInfo = _DeviceInfo

            ' Needs myParameterInfo to be assigned first, since the box title comes from it.
            Me.myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            'フォームコントロールを設定
            CFormUtility.SetFormStyle(Me, _
                                      CFormUtility.FormSizeType.Size_480_360, _
                                      Me.btnOK, _
                                      Me.btnCancel, Nothing, _
                                      Me.ttlToolTip, _
                                      Me.hlpHelp, _
                                      myParameterInfo.HelpFolderPath, _
                                      True, _
                                      False, _
                                      True)


            'コントール初期化
            InitControl()

        End Sub

        ''' <summary>
        ''' コントール初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitControl()

            ' テキストフィールドの初期化処理
            Me.txtDomain.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.NtlmInfo.NtlmDomain, _
                                     GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                     lblDomain_Acs, _
                                     lblNecessary, _
                                     ttlToolTip)


        End Sub

        ''' <summary>
        ''' Objectの内容をGUIに表示
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            'サーバーインデックス数１単独表示
            Me.Text = String.Format(Me.Text, Me.myEditAuthenticationServerInfo.Index.PadLeft(2, "0"c))

            'ドメイン
            Me.txtDomain.Text = Me.myEditAuthenticationServerInfo.NtlmInfo.NtlmDomain

        End Sub

        ''' <summary>
        ''' GUIに表示されている内容をオブジェクトに反映する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub GUIToObject(ByVal objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)

            'ドメイン
            objAuthenticationServerInfo.NtlmInfo.NtlmDomain = Me.txtDomain.Text

        End Sub

#End Region

#Region "【イベント】"

        ''' <summary>
        ''' Runs ObjectToGUI once when the form is shown, so the edited object must already be set
        ''' by then.
        ''' </summary>
        Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

            'Objectの内容をGUIに表示
            ObjectToGUI()

        End Sub

        ''' <summary>
        ''' The domain is validated as typed and upper-cased only after it passes, so "corp" is
        ''' checked as "corp" and stored as "CORP".
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

            'GUI上で設定された内容をオブジェクトに反映する
            Dim strErrorResource As String = ""
            ' Written before validation, so a rejected OK still leaves the typed domain in the
            ' edited object.
            GUIToObject(myEditAuthenticationServerInfo)
            ' Index is a one-based numeric string, so "2" becomes position 1 in
            ' AuthenticationServerInfoList, and a non-numeric Index makes Convert.ToInt32 throw.
            If Not CAuthServerSetting.Validator(Me.myEditAuthenticationServerInfo, _
                                                Convert.ToInt32(Me.myEditAuthenticationServerInfo.Index) - 1, _
                                                Me.myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList, _
                                                strErrorResource) Then
                '▼前回のフォーカス設定がグループ全体で現在のフォーカス設定が個別設定なため追加
                SetFocusErrorControl(strErrorResource)

                ' DialogResult stays unset, so the dialog remains open for another try.
                Exit Sub
            Else
                'ドメインを大文字化する
                myEditAuthenticationServerInfo.NtlmInfo.NtlmDomain = myEditAuthenticationServerInfo.NtlmInfo.NtlmDomain.ToUpper()

                'OKで戻る
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End If

        End Sub

        ''' <summary>
        ''' Closes a modal dialog without copying the controls; values from an earlier rejected OK
        ''' remain in the object.
        ''' </summary>
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            'キャンセルで戻る
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub

        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

            ' Alt+F4 goes through the Cancel button so the result is Cancel.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If

        End Sub

        ''' <summary>
        ''' フォーカスをエラーコントロールに設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            ' Focus is chosen from the error item recorded in Define.Validater. The domain is the
            ' only field here, so any other item lands on OK.
            If Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NtlmInfo_NtlmDomain Then
                Me.txtDomain.Focus()
            Else
                Me.btnOK.Focus()
            End If
            ' Shown after focus has moved, using the resource ID from validation and the
            ' validator's format pattern.
            Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' hlpHelp was passed with the help folder path to SetFormStyle in myInit.
            CFormUtility.DoShowHelp(Me, Me.hlpHelp)
        End Sub

        Private Sub FEditNTLMv1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End Sub

#End Region

    End Class
End Namespace
