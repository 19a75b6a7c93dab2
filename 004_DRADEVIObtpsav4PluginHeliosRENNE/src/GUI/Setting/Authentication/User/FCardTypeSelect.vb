' Provides a modal dialog for choosing one card type from a list of enabled card types. Before
' showing it, the caller sets CardTypeList and CardType and calls SetAuthDeviceController, because
' the Load handler reads all three. Load fills the combo with value/display pairs, mapping names
' through SetDispCardType, and preselects the current CardType or the first item. OK copies the
' selected value back into CardType and closes with DialogResult.OK; Cancel and Esc close with
' Cancel. SetDispCardType can change the controller's SelectedPluginID, which affects the plugin
' check made for later items in the same Load loop.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.NumberFormat
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace GUI.Setting.Authentication.User
    Public Class FCardTypeSelect

#Region "変数定義"
        Private myMessageBox As CMessageBox                         '--- メッセージボックス
        ''' <summary>
        ''' The controller's SelectedPluginID and selected plugin are used both when the list is
        ''' built and when extra card types are translated to display names.
        ''' </summary>
        Private m_AuthDeviceController As CAuthDeviceController
#End Region

#Region "関数の定義"
        ''' <summary>コンストラクタ</summary>
        ''' <param name="_HelpFolderPath"></param>
        ''' <param name="_ParameterInfo"></param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _HelpFolderPath As String, ByVal _ParameterInfo As CParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_HelpFolderPath, _ParameterInfo)
        End Sub
        ''' <summary>
        ''' AuthDeviceControllerをセット
        ''' </summary>
        ''' <param name="controller"></param>
        ''' <remarks></remarks>
        Public Sub SetAuthDeviceController(ByVal controller As CAuthDeviceController)
            m_AuthDeviceController = controller
        End Sub
#End Region

#Region "プロパティの定義"
        ''' <summary>
        ''' Serves both as input, choosing the preselected item on Load, and as output, set by OK.
        ''' Load reads its Length, so it must be non-Nothing; an empty string selects the first
        ''' item.
        ''' </summary>
        Private myCardType As String
        Public Property CardType() As String
            Get
                Return myCardType
            End Get
            Set(ByVal Value As String)
                myCardType = Value
            End Set
        End Property
        Private myCardTypeList As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList
        ''' <summary>
        ''' 使用可能なカードタイプ一覧
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CardTypeList() As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList
            Get
                Return myCardTypeList
            End Get
            Set(ByVal Value As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList)
                myCardTypeList = Value
            End Set
        End Property
#End Region

#Region "関数の定義"
        ''' <summary>各コントロールの初期化</summary>
        ''' <remarks></remarks>
        Private Sub myInit(ByVal strHelpFolderPath As String, _
                           ByVal oParameterInfo As CParameterInfo)

            ' フォームのスタイル指定
            CFormUtility.SetFormStyle(Me _
                                       , CFormUtility.FormSizeType.Size_400_180 _
                                       , btnOK _
                                       , Nothing _
                                       , Nothing _
                                       , ToolTip1 _
                                       , HelpProvider1 _
                                       , strHelpFolderPath _
                                       , True _
                                       , False _
                                       , True)

            ' MessageBox用オブジェクトの初期化
            myMessageBox = New CMessageBox(oParameterInfo.MessageBoxTitle)

            ' Assigning CancelButton makes Esc trigger btnCancel, which closes the dialog with a
            ' Cancel result.
            Me.CancelButton = btnCancel

        End Sub
#End Region

#Region "閉じるボタン"

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

            ' Setting DialogResult on a modally shown form closes it and returns this value to the
            ' caller.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        End Sub

#End Region

#Region "OKボタン"

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

            '選択されたカードタイプを保持
            If cmbCardType.SelectedValue IsNot Nothing Then
                ' With nothing selected, CardType keeps the value it had on entry, yet the dialog
                ' still returns OK.
                Me.CardType = cmbCardType.SelectedValue.ToString()
            End If

            '完了
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        End Sub

#End Region

        Private Sub FCardIdInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            ' The initial instance is replaced by the loop variable on the first iteration; only
            ' the items from myCardTypeList are read.
            Dim item As Permanent.Parameter.CEnableCardType = New Permanent.Parameter.CEnableCardType()
            Dim aryItemList As ArrayList = New ArrayList

            For Each item In myCardTypeList
                ' For this plugin, entries named ExtraCardType_143 are stored under the value
                ' "Multiple", so confirming such an entry sets CardType to "Multiple" rather than
                ' the original name.
                If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) Then
                    If item.CardType = "ExtraCardType_143" Then
                        '-- マルチカード
                        aryItemList.Add(New CComboBoxListItem("Multiple", SetDispCardType("Multiple")))
                    Else
                        '-- それ以外
                        aryItemList.Add(New CComboBoxListItem(item.CardType, SetDispCardType(item.CardType)))
                    End If
                Else
                    '-- それ以外
                    aryItemList.Add(New CComboBoxListItem(item.CardType, SetDispCardType(item.CardType)))
                End If
            Next
            ' コンボボックスに項目設定
            CFormUtility.SetComboBoxItem(cmbCardType, aryItemList)

            ' An empty list leaves the combo disabled and CardType unchanged; otherwise the stored
            ' CardType, or the first entry, is preselected.
            If cmbCardType.Items.Count > 0 Then
                If CardType.Length > 0 Then
                    '-- ユーザー情報のカードタイプが存在する場合
                    cmbCardType.SelectedValue = CardType
                Else
                    '-- ユーザー情報のカードタイプが存在しない場合
                    cmbCardType.SelectedIndex = 0
                End If
                ' A single choice is shown but cannot be changed.
                If cmbCardType.Items.Count = 1 Then cmbCardType.Enabled = False Else cmbCardType.Enabled = True '1つのみなら選択不可
            Else
                cmbCardType.Enabled = False
            End If
        End Sub

        Private Sub cmbCardType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCardType.SelectedIndexChanged

        End Sub
        ''' <summary>
        ''' カードタイプ名を表示用の値に変換して返却する
        ''' </summary>
        ''' <param name="sCardType"></param>
        ''' <remarks></remarks>
        Private Function SetDispCardType(ByVal sCardType As String) As String
            ' Fixed names map directly to resource strings. Names starting with "ExtraCardType"
            ' are parsed as ECardType and resolved through the selected plugin. Anything else, or
            ' any exception during that lookup, returns the raw name unchanged.
            Select Case sCardType
                Case "Felica"                   'FELICA
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
                Case "Mifare"                   'Mifare
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
                Case "FcfGeneral"               'FeliCaお客様コード領域(一般向け)
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
                Case "FcfCampus"                'FeliCaお客様コード領域(キャンパス向け)
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
                Case "FelicaPrivate"             'Suica 
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
                Case "Ssfc"                     'FeliCaセキュリティサービス
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
                Case "MifarePid"             'Mifareプログラム用
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
                Case "Multiple"
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                Case "Android"
                    Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
                Case Else
                    Try
                        If sCardType IsNot Nothing AndAlso sCardType.StartsWith("ExtraCardType") Then
                            Dim eCardType As CCardTypeInfo.ECardType = Nothing
                            eCardType = CType([Enum].Parse(GetType(CCardTypeInfo.ECardType), sCardType), CCardTypeInfo.ECardType)
                            ' This rewrites the controller's SelectedPluginID as a side effect, so
                            ' later items in the Load loop and any later lookups see
                            ' "KeyBoardEmulation" as the plugin.
                            If eCardType = CCardTypeInfo.ECardType.LeastRecentlyUsed Then
                                '-- KeyBoardEmulationの場合、最終利用したカードの種別が文字列で返却されるため
                                '-- 「KeyBoardEmulation」に書き換える
                                m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                            End If
                            '-- OMNIKEY 5427CK (AU-205H)の場合、マルチカードの種別が「ExtraCardType_143」で返却されるため
                            '-- 「Multiple」で統一する
                            If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) AndAlso eCardType = CCardTypeInfo.ECardType.ExtraCardType_143 Then
                                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                            End If
                            ' The display name comes from the selected plugin's card info for this
                            ' enum value; a Nothing or empty name falls back to the raw card type
                            ' string.
                            Dim strDispCardName As String = m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(eCardType).CardTypeInfo.DisplayCardName
                            If strDispCardName IsNot Nothing AndAlso strDispCardName.Length > 0 Then
                                Return strDispCardName
                            Else
                                Return sCardType
                            End If
                        Else
                            Return sCardType
                        End If
                    Catch
                        ' Failures such as a name that isn't an ECardType member, which makes
                        ' Enum.Parse throw, end here and return the raw card type.
                        Return sCardType
                    End Try
            End Select
        End Function

    End Class
End Namespace
