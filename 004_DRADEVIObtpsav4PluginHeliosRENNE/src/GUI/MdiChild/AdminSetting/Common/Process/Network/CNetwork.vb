' Provides shared helpers that let a common admin-setting screen work with three network setting
' panels. Each panel arrives as a plain WinForms Control, and the helpers pick a control or value
' by a CConst.TypeAdminSetting value. CFtpSetting covers nine proxy, FTP client and FTP server
' items. For each item it can read the stored value or the shown text, return the control itself,
' give the default from the device's original admin setting, make the control visible, and set the
' control up. Most methods first pass the control through a private GetControlType cast before
' looking at the type. CIPFilteringMain and CIPFilteringInfo have a similar set of methods, but
' they return empty strings or Nothing, and only GUIToObject of CIPFilteringMain hands work on to
' its panel.
Option Explicit On
Option Strict On

Imports DataObjectV719 = DRADEVIO.bt.psa.v4.DataObjectV719
Imports DefValidaterV719 = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DefObjectsDefinesParameter = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports UtilityAdmin = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAdmin
Imports UtilityPortProtocol = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CPortProtocol
Imports AdminSettingNetwork = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports GUIUserComponent = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network


    '-----------------------------------------------------------------------------
    'クラス名　：CFtpSetting
    '概　　要　：FTP設定クラス
    '備　　考　：

    '更 新 履 歴：
    '           ：2016/03/04 Create Program (FTPサーバ)
    '-----------------------------------------------------------------------------
    Public Class CFtpSetting

        '-----------------------------------------------------------------------------
        'メソッド名：GetControlType
        '機能　　　：共通項目のコントロールを取得する
        '戻り値　　：Control
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpFtpSetting
            ' DirectCast does no conversion. It succeeds only when objControl really is an
            ' MfpFtpSetting or derives from it, and it throws InvalidCastException otherwise. A
            ' Nothing control passes through as Nothing, and then the first member access in the
            ' calling method raises NullReferenceException.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpFtpSetting)
        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDisplayData
        '機能　　　：移送時の表示値を取得する
        '引数　　　：IN  objControl コントロール
        '          ：IN  enmType     型
        '戻り値　　：移送時の表示値
        'UPDATE    ：2016/03/01 Create Block
        '          ：新フィルタ項目追加 Update 2016/03/11
        '-----------------------------------------------------------------------------
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' The empty start value is what callers get for any enmType outside the nine FTP
            ' items, because the Select below has no Case Else.
            Dim strDispData As String = ""
            ' Each public method of this class except GetDefaultData begins with this cast. A
            ' panel from another settings page therefore fails here before enmType is looked at.
            Dim objPanel As AdminSettingNetwork.MfpFtpSetting = GetControlType(objControl)

            ' Each case reads GetValue, the stored value of the control. GetDisplayValue reads
            ' GetText from the same controls. Both methods list the same nine items, so a new
            ' setting type has to be added here and also in GetDisplayValue, GetControl,
            ' GetDefaultData, VisibleTargetPanel, InitControl and GetDefineItem.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlProxyServerAddress
                    '[プロキシサーバー]-[アドレス]
                    strDispData = objPanel.ctlProxyServerAddress.GetValue
                ' For example, with enmType = ctlProxyPortNo, this method returns
                ' ctlProxyPortNo.GetValue, GetDisplayValue returns its GetText, GetControl returns
                ' ctlProxyPortNo itself, and GetDefaultData returns FtpClient.Proxy.PortNo from
                ' the original device setting.
                Case CConst.TypeAdminSetting.ctlProxyPortNo
                    '[プロキシサーバー]-[ポート番号]
                    strDispData = objPanel.ctlProxyPortNo.GetValue
                Case CConst.TypeAdminSetting.ctlFtpSending
                    '[FTP]-[送信]
                    strDispData = objPanel.ctlFtpSending.GetValue
                Case CConst.TypeAdminSetting.ctlFtpPortNo
                    '[FTP]-[ポート番号]
                    strDispData = objPanel.ctlFtpPortNo.GetValue
                Case CConst.TypeAdminSetting.ctlFtpTimeOut
                    '[FTP]-[タイムアウト]
                    strDispData = objPanel.ctlFtpTimeOut.GetValue
                Case CConst.TypeAdminSetting.ctlFtpServer
                    '[FTPサーバー]-[使用する]
                    strDispData = objPanel.ctlFtpServer.GetValue
                ' The enum member is ctlFtpPrintPassword, but the panel control is
                ' ctlAdminFtpPrintPassword. Every method of this class uses that same pairing, so
                ' renaming either side means updating all of them.
                Case CConst.TypeAdminSetting.ctlFtpPrintPassword
                    '[FTPサーバー]-[印刷パスワード]
                    strDispData = objPanel.ctlAdminFtpPrintPassword.GetValue
                Case CConst.TypeAdminSetting.ctlPortCommandSecurity
                    '[FTPサーバー]-[PORTコマンドのセキュリティ]
                    strDispData = objPanel.ctlPortCommandSecurity.GetValue
                Case CConst.TypeAdminSetting.ctlCommandProhibition
                    '[FTPサーバー]-[コマンド禁止]
                    strDispData = objPanel.ctlCommandProhibition.GetValue
            End Select
            ' Returns the value of the matched control, or the empty string set at the start when
            ' no case matched.
            Return strDispData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDisplayValue
        '機能　　　：画面の表示値を取得する
        '引数　　　：IN  objControl コントロール
        '          ：IN  enmType     型
        '戻り値　　：画面の表示値
        'UPDATE    ：2016/03/01 Create Block
        '          ：新フィルタ項目追加 Update 2016/03/11
        '-----------------------------------------------------------------------------
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' The empty string again covers any enmType that none of the cases below handles.
            Dim strDispData As String = ""
            Dim objPanel As AdminSettingNetwork.MfpFtpSetting = GetControlType(objControl)

            ' Uses GetText, the text the control shows on screen. GetDisplayData uses GetValue
            ' instead, so the two results can differ for the same control.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlProxyServerAddress
                    '[プロキシサーバー]-[アドレス]
                    strDispData = objPanel.ctlProxyServerAddress.GetText
                Case CConst.TypeAdminSetting.ctlProxyPortNo
                    '[プロキシサーバー]-[ポート番号]
                    strDispData = objPanel.ctlProxyPortNo.GetText
                Case CConst.TypeAdminSetting.ctlFtpSending
                    '[FTP]-[送信]
                    strDispData = objPanel.ctlFtpSending.GetText
                Case CConst.TypeAdminSetting.ctlFtpPortNo
                    '[FTP]-[ポート番号]
                    strDispData = objPanel.ctlFtpPortNo.GetText
                Case CConst.TypeAdminSetting.ctlFtpTimeOut
                    '[FTP]-[タイムアウト]
                    strDispData = objPanel.ctlFtpTimeOut.GetText
                Case CConst.TypeAdminSetting.ctlFtpServer
                    '[FTPサーバー]-[使用する]
                    strDispData = objPanel.ctlFtpServer.GetText
                Case CConst.TypeAdminSetting.ctlFtpPrintPassword
                    '[FTPサーバー]-[印刷パスワード]
                    strDispData = objPanel.ctlAdminFtpPrintPassword.GetText
                Case CConst.TypeAdminSetting.ctlPortCommandSecurity
                    '[FTPサーバー]-[PORTコマンドのセキュリティ]
                    strDispData = objPanel.ctlPortCommandSecurity.GetText
                Case CConst.TypeAdminSetting.ctlCommandProhibition
                    '[FTPサーバー]-[コマンド禁止]
                    strDispData = objPanel.ctlCommandProhibition.GetText
            End Select
            ' Returns the shown text of the matched control, or the empty string when enmType
            ' matched no case.
            Return strDispData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetControl
        '機能　　　：コントロールを取得する
        '戻り値　　：型に該当するコントロール
        'UPDATE    ：2016/03/01 Create Block
        '          ：新フィルタ項目追加 Update 2016/03/11
        '-----------------------------------------------------------------------------
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            ' The Select assigns this on every path, Case Else included, so it is always set
            ' before the Return.
            Dim objReturnControl As System.Windows.Forms.Control

            ' The cast rejects any control that is not the FTP settings panel before a control is
            ' picked.
            Dim objPanel As AdminSettingNetwork.MfpFtpSetting = GetControlType(objControl)

            '型を元に取得するコントロールを決定する
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlProxyServerAddress
                    '[プロキシサーバー]-[アドレス]
                    objReturnControl = objPanel.ctlProxyServerAddress
                Case CConst.TypeAdminSetting.ctlProxyPortNo
                    '[プロキシサーバー]-[ポート番号]
                    objReturnControl = objPanel.ctlProxyPortNo
                Case CConst.TypeAdminSetting.ctlFtpSending
                    '[FTP]-[送信]
                    objReturnControl = objPanel.ctlFtpSending
                Case CConst.TypeAdminSetting.ctlFtpPortNo
                    '[FTP]-[ポート番号]
                    objReturnControl = objPanel.ctlFtpPortNo
                Case CConst.TypeAdminSetting.ctlFtpTimeOut
                    '[FTP]-[タイムアウト]
                    objReturnControl = objPanel.ctlFtpTimeOut
                Case CConst.TypeAdminSetting.ctlFtpServer
                    '[FTPサーバー]-[使用する]
                    objReturnControl = objPanel.ctlFtpServer
                Case CConst.TypeAdminSetting.ctlFtpPrintPassword
                    '[FTPサーバー]-[印刷パスワード]
                    objReturnControl = objPanel.ctlAdminFtpPrintPassword
                Case CConst.TypeAdminSetting.ctlPortCommandSecurity
                    '[FTPサーバー]-[PORTコマンドのセキュリティ]
                    objReturnControl = objPanel.ctlPortCommandSecurity
                Case CConst.TypeAdminSetting.ctlCommandProhibition
                    '[FTPサーバー]-[コマンド禁止]
                    objReturnControl = objPanel.ctlCommandProhibition
                ' An unknown type yields Nothing here, while the value readers above fall back to
                ' an empty string. Callers must check for Nothing before using the result as a
                ' control.
                Case Else
                    objReturnControl = Nothing
            End Select

            '型に該当するコントロールを返す
            Return objReturnControl

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDefaultData
        '機能　　　：対象のコントロールへ適用するデフォルトデータを取得する
        '戻り値　　：コントロールに適用するデフォルトデータ
        'UPDATE    ：2016/03/01 Create Block
        '          ：avoid QA#29045 Update 2016/04/04
        '-----------------------------------------------------------------------------
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                      ByVal enmType As CConst.TypeAdminSetting, _
                                      ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo) As String

            ' The empty string is returned for any enmType outside the nine cases below.
            Dim strDefaultData As String = ""

            ' Proxy and FTP sending values come from NetworkSetting.FtpClient, and the server
            ' values come from NetworkSetting.Ftpd. Both must be present on the object passed in,
            ' because a Nothing setting or sub-object raises NullReferenceException when its
            ' member is read.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlProxyServerAddress
                    '[プロキシサーバー]-[アドレス]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.FtpClient.Proxy.ServerAddress
                Case CConst.TypeAdminSetting.ctlProxyPortNo
                    '[プロキシサーバー]-[ポート番号]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.FtpClient.Proxy.PortNo
                ' IsEnable goes through ToString. The address, port, timeout and
                ' command-prohibition members are assigned directly, which Option Strict On allows
                ' only when they already widen to String.
                Case CConst.TypeAdminSetting.ctlFtpSending
                    '[FTP]-[送信]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.FtpClient.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlFtpPortNo
                    '[FTP]-[ポート番号]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.FtpClient.PortNo
                Case CConst.TypeAdminSetting.ctlFtpTimeOut
                    '[FTP]-[タイムアウト]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.FtpClient.TimeOut
                Case CConst.TypeAdminSetting.ctlFtpServer
                    '[FTPサーバー]-[使用する]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.Ftpd.IsEnable.ToString
                ' The password default does not come from the device setting. It is the
                ' NotChangedMessage text, the same text InitControl gives the password control for
                ' its not-changed state.
                Case CConst.TypeAdminSetting.ctlFtpPrintPassword
                    '[FTPサーバー]-[印刷パスワード]
                    strDefaultData = objParameterInfo.NotChangedMessage
                Case CConst.TypeAdminSetting.ctlPortCommandSecurity
                    '[FTPサーバー]-[PORTコマンドのセキュリティ]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.Ftpd.IsPortCommandSecurity.ToString
                Case CConst.TypeAdminSetting.ctlCommandProhibition
                    '[FTPサーバー]-[コマンド禁止]
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.Ftpd.CommandProhibition
            End Select

            ' Returns the default string, or the empty string when no case matched.
            Return strDefaultData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：VisibleTargetPanel
        '機能　　　：該当項目のパネルを表示する
        '戻り値　　：なし
        'UPDATE    ：2016/03/01 Create Block
        '          ：新フィルタ項目追加 Update 2016/03/11
        '-----------------------------------------------------------------------------
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only sets Visible to True on the matching control and hides nothing. Controls shown
            ' by earlier calls stay visible, and an unknown type leaves the panel unchanged.
            Dim objPanel As AdminSettingNetwork.MfpFtpSetting = GetControlType(objControl)

            '型に該当するコントロールに表示状態を適用する
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlProxyServerAddress
                    '[プロキシサーバー]-[アドレス]
                    objPanel.ctlProxyServerAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlProxyPortNo
                    '[プロキシサーバー]-[ポート番号]
                    objPanel.ctlProxyPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlFtpSending
                    '[FTP]-[送信]
                    objPanel.ctlFtpSending.Visible = True
                Case CConst.TypeAdminSetting.ctlFtpPortNo
                    '[FTP]-[ポート番号]
                    objPanel.ctlFtpPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlFtpTimeOut
                    '[FTP]-[タイムアウト]
                    objPanel.ctlFtpTimeOut.Visible = True
                Case CConst.TypeAdminSetting.ctlFtpServer
                    '[FTPサーバー]-[使用する]
                    objPanel.ctlFtpServer.Visible = True
                Case CConst.TypeAdminSetting.ctlFtpPrintPassword
                    '[FTPサーバー]-[印刷パスワード]
                    objPanel.ctlAdminFtpPrintPassword.Visible = True
                Case CConst.TypeAdminSetting.ctlPortCommandSecurity
                    '[FTPサーバー]-[PORTコマンドのセキュリティ]
                    objPanel.ctlPortCommandSecurity.Visible = True
                Case CConst.TypeAdminSetting.ctlCommandProhibition
                    '[FTPサーバー]-[コマンド禁止]
                    objPanel.ctlCommandProhibition.Visible = True
            End Select

        End Sub

        '--------------------------------------------------------------------------------
        'メソッド名：GUIToObject
        '機能　　　：GUIの情報をオブジェクトに反映する
        '戻り値　　：なし
        'UPDATE    ：2016/03/03 Create Block
        '--------------------------------------------------------------------------------
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' After the type check, the panel's own GUIToObject copies its control contents into
            ' the setting object.
            Dim objPanel As AdminSettingNetwork.MfpFtpSetting = GetControlType(objControl)
            ' objDeviceAdminSetting is handed over as received, so the panel method writes into
            ' the caller's setting object rather than into a new one.
            Call objPanel.GUIToObject(objDeviceAdminSetting)
        End Sub


        '--------------------------------------------------------------------------------
        'メソッド名：InitControl
        '機能　　　：初期化処理
        '戻り値　　：なし
        'UPDATE    ：2016/03/04 Create Block
        '--------------------------------------------------------------------------------
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)

            ' Every control below shares objPanel.ToolTip1 and objParameterInfo. The text inputs
            ' get a define item from GetDefineItem, an input kind (Yomigana for the proxy address,
            ' PortNumber for both port numbers, ValueArea for the timeout) and
            ' CConst.IsReadOnly.No. The three on/off controls get OnMessage and OffMessage. The
            ' password control gets Nothing plus the changed, not-changed and init texts. The
            ' command-prohibition control gets GetDefineItem's result, which is Nothing for that
            ' type, together with the item list from
            ' UtilityAdmin.GetFtpCommandProhibitionItemList.
            Dim objPanel As AdminSettingNetwork.MfpFtpSetting = GetControlType(objControl)

            'GUIコントロール初期化
            '[プロキシサーバー]-[アドレス]
            objPanel.ctlProxyServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlProxyServerAddress), _
                                                        GUIUserComponent.PsaInputText.ControlType.Yomigana, _
                                                        objPanel.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            '[プロキシサーバー]-[ポート番号]
            objPanel.ctlProxyPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlProxyPortNo), _
                                                        GUIUserComponent.PsaInputText.ControlType.PortNumber, _
                                                        objPanel.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            '[FTP]-[送信]
            objPanel.ctlFtpSending.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

            '[FTP]-[ポート番号]
            objPanel.ctlFtpPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFtpPortNo), _
                                                        GUIUserComponent.PsaInputText.ControlType.PortNumber, _
                                                        objPanel.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            '[FTP]-[タイムアウト]
            objPanel.ctlFtpTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFtpTimeOut), _
                                                        GUIUserComponent.PsaInputText.ControlType.ValueArea, _
                                                        objPanel.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            '[FTPサーバー]-[使用する]
            objPanel.ctlFtpServer.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '[FTPサーバー]-[印刷パスワード]
            objPanel.ctlAdminFtpPrintPassword.InitControl(Nothing, _
                                                          objPanel.ToolTip1, _
                                                          objParameterInfo, _
                                                          objParameterInfo.ChangedMessage, _
                                                          objParameterInfo.NotChangedMessage, _
                                                          objParameterInfo.InitMessage)

            '[FTPサーバー]-[PORTコマンドのセキュリティ]
            objPanel.ctlPortCommandSecurity.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '[FTPサーバー]-[コマンド禁止]
            objPanel.ctlCommandProhibition.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlCommandProhibition), _
                                                        UtilityAdmin.GetFtpCommandProhibitionItemList, _
                                                        objPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)


        End Sub

        '-----------------------------------------------------------------------------
        'メソッド名：GetDefineItem
        '機能　　　：定義値を取得する
        '戻り値　　：定義値
        'UPDATE    ：2016/03/01 Create Block
        '-----------------------------------------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As DefObjectsDefinesParameter.CDefineItem

            ' Maps a type to its validator define item. Only the five proxy and FTP client types
            ' have one. The four server types return Nothing explicitly, and any other type also
            ' yields Nothing, because the function then reaches End Function without a Return.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlProxyServerAddress
                    Return DefValidaterV719.DefDeviceInfoDetail_FtpClient.Proxy.ServerAddress
                Case CConst.TypeAdminSetting.ctlProxyPortNo
                    Return DefValidaterV719.DefDeviceInfoDetail_FtpClient.Proxy.PortNo
                Case CConst.TypeAdminSetting.ctlFtpSending
                    ' InitControl does not call this method for ctlFtpSending; it sets up that
                    ' on/off control with the on and off message texts instead.
                    Return DefValidaterV719.DefDeviceInfoDetail_FtpClient.Enable
                Case CConst.TypeAdminSetting.ctlFtpPortNo
                    Return DefValidaterV719.DefDeviceInfoDetail_FtpClient.PortNo
                Case CConst.TypeAdminSetting.ctlFtpTimeOut
                    Return DefValidaterV719.DefDeviceInfoDetail_FtpClient.TimeOut
                Case CConst.TypeAdminSetting.ctlFtpServer
                    ' Of the types that return Nothing here, InitControl asks only for
                    ' ctlCommandProhibition, so that control is initialised with Nothing as its
                    ' define item.
                    Return Nothing
                Case CConst.TypeAdminSetting.ctlFtpPrintPassword
                    Return Nothing
                Case CConst.TypeAdminSetting.ctlPortCommandSecurity
                    Return Nothing
                Case CConst.TypeAdminSetting.ctlCommandProhibition
                    Return Nothing
            End Select

        End Function

    End Class

    '-----------------------------------------------------------------------------
    'クラス名　：CIPFilteringMain
    '概　　要　：IPフィルタリング メイン 設定クラス
    '備　　考　：

    '更 新 履 歴：
    '           ：2016/03/04 Create Program (IPフィルタリング メイン)
    '-----------------------------------------------------------------------------
    Public Class CIPFilteringMain

        '-----------------------------------------------------------------------------
        'メソッド名：GetControlType
        '機能　　　：IPフィルタリング メイン項目のコントロールを取得する
        '戻り値　　：Control
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIPFilteringMain
            ' The same cast as in CFtpSetting, here to MfpIPFilteringMain. Any other control type
            ' raises InvalidCastException.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIPFilteringMain)
        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDisplayData
        '機能　　　：移送時の表示値を取得する
        '引数　　　：IN  objControl コントロール
        '          ：IN  enmType     型
        '戻り値　　：移送時の表示値
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' The empty string is the result for every enmType, because no case selection follows.
            Dim strDispData As String = ""
            ' The cast still rejects a control that is not an MfpIPFilteringMain before the empty
            ' result is returned.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringMain = GetControlType(objControl)

            ' Callers get the same empty string whatever enmType is.
            Return strDispData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDisplayValue
        '機能　　　：画面の表示値を取得する
        '引数　　　：IN  objControl コントロール
        '          ：IN  enmType     型
        '戻り値　　：画面の表示値
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' The on-screen text is likewise the empty string for every enmType.
            Dim strDispData As String = ""
            ' The panel type is checked here just as in GetDisplayData.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringMain = GetControlType(objControl)

            ' The empty string is returned without reading any control.
            Return strDispData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetControl
        '機能　　　：コントロールを取得する
        '戻り値　　：型に該当するコントロール
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            ' Starts as Nothing and is returned unchanged, so this page gives no control for any
            ' enmType. Callers must handle Nothing, as they must for the Case Else path in
            ' CFtpSetting.
            Dim objReturnControl As System.Windows.Forms.Control = Nothing
            ' Only the type check runs before Nothing is returned.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringMain = GetControlType(objControl)

            '型に該当するコントロールを返す
            Return objReturnControl

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDefaultData
        '機能　　　：対象のコントロールへ適用するデフォルトデータを取得する
        '戻り値　　：コントロールに適用するデフォルトデータ
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                      ByVal enmType As CConst.TypeAdminSetting, _
                                      ByVal objControl As System.Windows.Forms.Control) As String

            ' The empty string is returned for every type. This overload takes no CParameterInfo,
            ' unlike the CFtpSetting version, so one call form cannot serve both classes.
            Dim strDefaultData As String = ""

            ' No value is read from objOriginalDeviceAdminSetting, so a Nothing setting does not
            ' fail here.
            Return strDefaultData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：VisibleTargetPanel
        '機能　　　：該当項目のパネルを表示する
        '戻り値　　：なし
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only the cast runs, so visibility does not change. A control of another type still
            ' raises InvalidCastException.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringMain = GetControlType(objControl)

        End Sub

        '--------------------------------------------------------------------------------
        'メソッド名：GUIToObject
        '機能　　　：GUIの情報をオブジェクトに反映する
        '戻り値　　：なし
        'UPDATE    ：2016/03/04 Create Block
        '--------------------------------------------------------------------------------
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Takes the same route as CFtpSetting: type check, then the panel's own GUIToObject
            ' does all the copying into objDeviceAdminSetting.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringMain = GetControlType(objControl)
            ' The setting object is handed on as received, so the panel writes into the caller's
            ' object.
            Call objPanel.GUIToObject(objDeviceAdminSetting)
        End Sub

        '--------------------------------------------------------------------------------
        'メソッド名：InitControl
        '機能　　　：初期化処理
        '戻り値　　：なし
        'UPDATE    ：2016/03/04 Create Block
        '          ：データロジック標準化対応 Update 2016/11/14
        '--------------------------------------------------------------------------------
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)

            ' Only the type check runs, and this method initialises none of the panel's controls.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringMain = GetControlType(objControl)

        End Sub

        '-----------------------------------------------------------------------------
        'メソッド名：GetDefineItem
        '機能　　　：定義値を取得する
        '戻り値　　：定義値
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As DefObjectsDefinesParameter.CDefineItem

            ' Returns Nothing for every enmType, so this page gives no validator define items.
            Return Nothing

        End Function

    End Class


    '-----------------------------------------------------------------------------
    'クラス名　：CIPFilteringInfo
    '概　　要　：IPフィルタリング 設定クラス
    '備　　考　：

    '更 新 履 歴：
    '           ：2016/03/04 Create Program (IPフィルタリング)
    '-----------------------------------------------------------------------------
    Public Class CIPFilteringInfo

        '-----------------------------------------------------------------------------
        'メソッド名：GetControlType
        '機能　　　：IPフィルタリング 項目のコントロールを取得する
        '戻り値　　：Control
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIPFilteringInfo
            ' Casts to MfpIPFilteringInfo and raises InvalidCastException for a control of any
            ' other type.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIPFilteringInfo)
        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDisplayData
        '機能　　　：移送時の表示値を取得する
        '引数　　　：IN  objControl コントロール
        '          ：IN  enmType     型
        '戻り値　　：移送時の表示値
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Empty for every enmType, as no case selection follows.
            Dim strDispData As String = ""
            ' The panel type is still checked before the empty result is returned.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringInfo = GetControlType(objControl)

            ' The same empty string is returned whatever enmType is.
            Return strDispData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDisplayValue
        '機能　　　：画面の表示値を取得する
        '引数　　　：IN  objControl コントロール
        '          ：IN  enmType     型
        '戻り値　　：画面の表示値
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' The on-screen text is also the empty string for every enmType.
            Dim strDispData As String = ""
            ' A wrong panel type fails here with InvalidCastException.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringInfo = GetControlType(objControl)

            ' Returns the empty string without reading any control.
            Return strDispData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetControl
        '機能　　　：コントロールを取得する
        '戻り値　　：型に該当するコントロール
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            ' Stays Nothing and is returned unchanged, so callers must expect Nothing for every
            ' type.
            Dim objReturnControl As System.Windows.Forms.Control = Nothing
            ' Only the type check runs before Nothing is returned.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringInfo = GetControlType(objControl)

            '型に該当するコントロールを返す
            Return objReturnControl

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：GetDefaultData
        '機能　　　：対象のコントロールへ適用するデフォルトデータを取得する
        '戻り値　　：コントロールに適用するデフォルトデータ
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                      ByVal enmType As CConst.TypeAdminSetting, _
                                      ByVal objControl As System.Windows.Forms.Control) As String

            ' The empty string is returned for every type. As in CIPFilteringMain, this overload
            ' takes no CParameterInfo.
            Dim strDefaultData As String = ""

            ' Nothing is read from the device setting, so a Nothing argument causes no failure.
            Return strDefaultData

        End Function

        '-----------------------------------------------------------------------------
        'メソッド名：VisibleTargetPanel
        '機能　　　：該当項目のパネルを表示する
        '戻り値　　：なし
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only the cast runs, and no control's visibility is changed.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringInfo = GetControlType(objControl)

        End Sub


        ''' <summary>
        ''' Unlike GUIToObject in the two classes above, this one neither casts objControl nor calls
        ''' into a panel. It accepts a control of any type and leaves objDeviceAdminSetting as it
        ''' was.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        End Sub

        '--------------------------------------------------------------------------------
        'メソッド名：InitControl
        '機能　　　：初期化処理
        '戻り値　　：なし
        'UPDATE    ：2016/03/04 Create Block
        '          ：データロジック標準化対応 Update 2016/11/14
        '--------------------------------------------------------------------------------
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)

            ' Only the type check runs, and no control on this panel is initialised.
            Dim objPanel As AdminSettingNetwork.MfpIPFilteringInfo = GetControlType(objControl)

        End Sub

        '-----------------------------------------------------------------------------
        'メソッド名：GetDefineItem
        '機能　　　：定義値を取得する
        '戻り値　　：定義値
        'UPDATE    ：2016/03/04 Create Block
        '-----------------------------------------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As DefObjectsDefinesParameter.CDefineItem

            ' Returns Nothing for every enmType, like GetDefineItem in CIPFilteringMain.
            Return Nothing

        End Function

    End Class

End Namespace
