' Links the WebDAV client panel (an MfpWebDavSetting control) to the WebDav part of the device
' admin-setting object. That part covers the enable flag, proxy host, port and user/password,
' timeout, character set, certificate checks, chunked sending and HTTP version. Each public method
' casts the passed Control through GetControlType and branches on a TypeAdminSetting value to one
' of nine child controls or to fields under NetworkSetting.WebDav. Two of those controls are
' composites: the user control carries a user name, a password flag and a password, and the
' certificate control carries five verification flags, so GetDefaultData builds their strings with
' the controls' own CreateValueList. GetDefineItem also knows setting types for those sub-parts,
' and only InitControl asks for them.
Option Explicit On
Option Strict On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' The class holds no state: every member is Shared and works only on the panel and settings
    ''' passed in.
    ''' </summary>
    Public Class CWebDavSetting
#Region "Private Method"
        ''' <summary>
        ''' 指定されたコントロール型に変換
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <returns>変換済みコントロールクラス</returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As AdminSetting.Network.MfpWebDavSetting
            ' DirectCast throws InvalidCastException when the control is of any other type. A
            ' Nothing argument comes back as Nothing, so the failure then happens at the first
            ' member access.
            Return DirectCast(objControl, AdminSetting.Network.MfpWebDavSetting)
        End Function
#End Region

#Region "Publicメソッド"
        ''' <summary>
        ''' 画面表示用データを返す
        ''' </summary>
        ''' <param name="objControl">介在するコントロールクラス</param>
        ''' <param name="enmType">GUI表示名</param>
        ''' <returns>表示する文字列</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""

            ' The cast happens once, before the branch, so a wrong control type throws whatever
            ' setting type is asked for.
            Dim MfpWebDavSetting As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

            ' Each child's GetValue is returned as is; unlike the enable value in
            ' CWebDavServerSetting, nothing is lowercased. Sub-part types such as
            ' ctlWebDavPassword or ctlWebDavCN, and any other unlisted type, give the empty
            ' string.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavEnable
                    strRet = MfpWebDavSetting.ctlWebDavEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavHost
                    strRet = MfpWebDavSetting.ctlWebDavHost.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavPort
                    strRet = MfpWebDavSetting.ctlWebDavPort.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavUser
                    ' The user and certificate controls each return a single string for a setting
                    ' made of several fields. GetDefaultData builds its string for the same
                    ' settings through those controls' CreateValueList.
                    strRet = MfpWebDavSetting.ctlWebDavUser.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavTimeout
                    strRet = MfpWebDavSetting.ctlWebDavTimeout.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavCharSet
                    strRet = MfpWebDavSetting.ctlWebDavCharSet.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                    strRet = MfpWebDavSetting.ctlWebDavCheckCertificate.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                    strRet = MfpWebDavSetting.ctlWebDavChunkSend.GetValue()
                Case CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting
                    strRet = MfpWebDavSetting.ctlWebDavHTTPVersionSetting.GetValue()

            End Select

            Return strRet

        End Function
        ''' <summary>
        ''' データ取得 set:添字①, add:添字②
        ''' </summary>
        ''' <param name="objControl">介在するコントロールクラス</param>
        ''' <param name="enmType">GUI表示名</param>
        ''' <returns>表示する文字列</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""

            Dim MfpWebDavSetting As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

            ' Returns each child's GetText, the shown text rather than the value; unlisted types
            ' give the empty string.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavEnable
                    strRet = MfpWebDavSetting.ctlWebDavEnable.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavHost
                    strRet = MfpWebDavSetting.ctlWebDavHost.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavPort
                    strRet = MfpWebDavSetting.ctlWebDavPort.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavUser
                    strRet = MfpWebDavSetting.ctlWebDavUser.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavTimeout
                    strRet = MfpWebDavSetting.ctlWebDavTimeout.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavCharSet
                    strRet = MfpWebDavSetting.ctlWebDavCharSet.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                    strRet = MfpWebDavSetting.ctlWebDavCheckCertificate.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                    strRet = MfpWebDavSetting.ctlWebDavChunkSend.GetText()
                Case CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting
                    strRet = MfpWebDavSetting.ctlWebDavHTTPVersionSetting.GetText()

            End Select

            Return strRet

        End Function

        ''' <summary>
        ''' 各コントロールの実体を指定されたコントロール型にキャストし返す
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="enmType">GUI表示名</param>
        ''' <returns>変換済みコントロールクラス</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            Dim MfpWebDavSetting As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

            ' Sub-part types such as ctlWebDavPassword or ctlWebDavChain have no control of their
            ' own here, so, like any unlisted type, they return Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavEnable
                    Return MfpWebDavSetting.ctlWebDavEnable
                Case CConst.TypeAdminSetting.ctlWebDavHost
                    Return MfpWebDavSetting.ctlWebDavHost
                Case CConst.TypeAdminSetting.ctlWebDavPort
                    Return MfpWebDavSetting.ctlWebDavPort
                Case CConst.TypeAdminSetting.ctlWebDavUser
                    Return MfpWebDavSetting.ctlWebDavUser
                Case CConst.TypeAdminSetting.ctlWebDavTimeout
                    Return MfpWebDavSetting.ctlWebDavTimeout
                Case CConst.TypeAdminSetting.ctlWebDavCharSet
                    Return MfpWebDavSetting.ctlWebDavCharSet
                Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                    Return MfpWebDavSetting.ctlWebDavCheckCertificate
                Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                    Return MfpWebDavSetting.ctlWebDavChunkSend
                Case CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting
                    Return MfpWebDavSetting.ctlWebDavHTTPVersionSetting
                Case Else
                    Return Nothing
            End Select

        End Function

        ''' <summary>
        ''' デフォルトデータを返す
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">デバイス管理情報</param>
        ''' <param name="enmType">GUI表示名</param>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <returns>表示する文字列</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting _
                                               , ByVal enmType As CConst.TypeAdminSetting _
                                               , ByVal objControl As System.Windows.Forms.Control) As String
            Dim strRet As String = ""

            ' Values come from the original device settings. Only the user and certificate
            ' branches also use the panel, to format several fields into one string.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavEnable
                    ' Convert.ToString on the Boolean gives "True" or "False". It is not
                    ' lowercased here, matching GetDisplayData, which returns GetValue unchanged.
                    strRet = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebDav.IsEnable)
                Case CConst.TypeAdminSetting.ctlWebDavHost
                    ' Host and port come from the Proxy block of the WebDav settings and are
                    ' copied into the result without formatting.
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebDav.Proxy.ServerAddress
                Case CConst.TypeAdminSetting.ctlWebDavPort
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebDav.Proxy.PortNo
                Case CConst.TypeAdminSetting.ctlWebDavUser
                    ' The user name, the password-enable flag and the password are joined by the
                    ' user control's CreateValueList, so the panel passed in must be the same
                    ' MfpWebDavSetting type.
                    strRet = GetControlType(objControl).ctlWebDavUser.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.WebDav.Proxy.UserName _
                                                                                      , objOriginalDeviceAdminSetting.NetworkSetting.WebDav.Proxy.IsPasswordEnable _
                                                                                      , objOriginalDeviceAdminSetting.NetworkSetting.WebDav.Proxy.Password)
                Case CConst.TypeAdminSetting.ctlWebDavTimeout
                    ' Timeout, character set and HTTP version are copied straight from the WebDav
                    ' settings.
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebDav.TimeOut
                Case CConst.TypeAdminSetting.ctlWebDavCharSet
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebDav.CertificationCharSet
                Case CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebDav.HTTPVersionSetting
                Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                    ' The five VerificationStrength flags (expiration date, CN, key directions,
                    ' chain, lapse confirmation) are passed to CreateValueList in this order.
                    ' InitControl passes their definitions to the same control in the same order.
                    strRet = GetControlType(objControl).ctlWebDavCheckCertificate.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsExpirationDate _
                                                                                                  , objOriginalDeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsCN _
                                                                                                  , objOriginalDeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsKeyDirections _
                                                                                                  , objOriginalDeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsChain _
                                                                                                  , objOriginalDeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsLapseConfirmation)

                Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                    ' Chunked sending also becomes "True" or "False" through Convert.ToString.
                    strRet = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebDav.IsChunkSendEnable)

            End Select

            Return strRet

        End Function

        ''' <summary>
        ''' 指定されたtableLayoutPanel(メニュ毎コントロール)のコントロールを表示する
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="enmType">GUI表示名</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim MfpWebDavSetting As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

            ' Only sets the chosen child visible. It never hides a control, and unlisted types
            ' change nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavEnable
                    MfpWebDavSetting.ctlWebDavEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavHost
                    MfpWebDavSetting.ctlWebDavHost.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavPort
                    MfpWebDavSetting.ctlWebDavPort.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavUser
                    MfpWebDavSetting.ctlWebDavUser.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavTimeout
                    MfpWebDavSetting.ctlWebDavTimeout.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavCharSet
                    MfpWebDavSetting.ctlWebDavCharSet.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                    MfpWebDavSetting.ctlWebDavCheckCertificate.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                    MfpWebDavSetting.ctlWebDavChunkSend.Visible = True
                Case CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting
                    MfpWebDavSetting.ctlWebDavHTTPVersionSetting.Visible = True
            End Select

        End Sub

        ''' <summary>
        ''' GUI⇒オブジェクト変換
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="objDeviceAdminSetting">デバイス管理情報クラス</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' The panel control's own GUIToObject does all the field mapping; the settings object
            ' is handed straight on to it.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' コントロール初期化①
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="objParameterInfo">パラメータクラス</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
            Dim MfpWebDavSetting As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

            ' Enable is an on/off control built from the parameter's on and off messages rather
            ' than a definition item. Every control here shares the panel's ToolTip1 and gets
            ' DoDispValueOnSpread.Yes.
            MfpWebDavSetting.ctlWebDavEnable.InitControl(objParameterInfo.OnMessage _
                                                , objParameterInfo.OffMessage _
                                                , MfpWebDavSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.DoDispValueOnSpread.Yes)

            ' Timeout, host and port are value-area text inputs, each with its own definition and
            ' each editable (IsReadOnly.No).
            MfpWebDavSetting.ctlWebDavTimeout.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavTimeout) _
                                                , Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText.ControlType.ValueArea _
                                                , MfpWebDavSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.IsReadOnly.No _
                                                , CConst.DoDispValueOnSpread.Yes)

            MfpWebDavSetting.ctlWebDavHost.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavHost) _
                                                , Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText.ControlType.ValueArea _
                                                , MfpWebDavSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.IsReadOnly.No _
                                                , CConst.DoDispValueOnSpread.Yes)

            MfpWebDavSetting.ctlWebDavPort.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavPort) _
                                                , Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText.ControlType.ValueArea _
                                                , MfpWebDavSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.IsReadOnly.No _
                                                , CConst.DoDispValueOnSpread.Yes)

            ' The user control takes two definitions, one for the user name and one for the
            ' password, plus the ListColumn_UserName resource text. This is the only place the
            ' ctlWebDavPassword type is used.
            MfpWebDavSetting.ctlWebDavUser.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavUser) _
                                               , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavPassword) _
                                               , MfpWebDavSetting.ToolTip1 _
                                               , objParameterInfo _
                                               , CResource.GetResource("ListColumn_UserName") _
                                               , CConst.DoDispValueOnSpread.Yes)

            ' Character set and HTTP version are list choices, each given its definition and an
            ' item list from CAdmin.
            MfpWebDavSetting.ctlWebDavCharSet.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavCharSet) _
                                                       , Utility.CAdmin.GetCertificationCharSetItemList() _
                                                       , MfpWebDavSetting.ToolTip1 _
                                                       , objParameterInfo _
                                                       , CConst.DoDispValueOnSpread.Yes)

            MfpWebDavSetting.ctlWebDavHTTPVersionSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting) _
                                                       , Utility.CAdmin.GetHTTPVersionSettingItemList() _
                                                       , MfpWebDavSetting.ToolTip1 _
                                                       , objParameterInfo _
                                                       , CConst.DoDispValueOnSpread.Yes)

            ' The certificate control gets one definition per verification flag. The order must
            ' stay in step with the flag order GetDefaultData passes to CreateValueList.
            MfpWebDavSetting.ctlWebDavCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavExpirationDate) _
                                                       , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavCN) _
                                                       , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavKeyDirections) _
                                                       , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavChain) _
                                                       , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavLapseConfirmation) _
                                                       , MfpWebDavSetting.ToolTip1 _
                                                       , objParameterInfo _
                                                       , CConst.DoDispValueOnSpread.Yes)

            ' Chunk send is built like the enable control, from the same on and off messages.
            MfpWebDavSetting.ctlWebDavChunkSend.InitControl(objParameterInfo.OnMessage _
                                                , objParameterInfo.OffMessage _
                                                , MfpWebDavSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.DoDispValueOnSpread.Yes)

        End Sub

        ''' <summary>
        ''' Maps a setting type to its validation definition under DefDeviceInfoDetail_WebDav,
        ''' including the sub-part types for the password and the five certificate flags. Types not
        ''' listed, such as ctlWebDavChunkSend, give Nothing.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavEnable
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.Enable
                Case CConst.TypeAdminSetting.ctlWebDavTimeout
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.TimeOut
                Case CConst.TypeAdminSetting.ctlWebDavHost
                    ' The host, port, user and password definitions sit under Proxy, the same
                    ' block GetDefaultData reads those values from.
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.Proxy.ServerAddress
                Case CConst.TypeAdminSetting.ctlWebDavPort
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.Proxy.PortNo
                Case CConst.TypeAdminSetting.ctlWebDavUser
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.Proxy.UserName
                Case CConst.TypeAdminSetting.ctlWebDavPassword
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.Proxy.Password
                Case CConst.TypeAdminSetting.ctlWebDavCharSet
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.CertificationCharSet
                Case CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.HTTPVersionSetting
                Case CConst.TypeAdminSetting.ctlWebDavExpirationDate
                    ' The certificate flag definitions sit under VerificationStrength, the same
                    ' block GetDefaultData reads the five flags from.
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.VerificationStrength.ExpirationDate
                Case CConst.TypeAdminSetting.ctlWebDavCN
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.VerificationStrength.CN
                Case CConst.TypeAdminSetting.ctlWebDavKeyDirections
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.VerificationStrength.KeyDirections
                Case CConst.TypeAdminSetting.ctlWebDavChain
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.VerificationStrength.Chain
                Case CConst.TypeAdminSetting.ctlWebDavLapseConfirmation
                    Return Define.Validater.DefDeviceInfoDetail_WebDav.VerificationStrength.LapseConfirmation
                Case Else
                    Return Nothing
            End Select
        End Function

#End Region

    End Class
End Namespace
