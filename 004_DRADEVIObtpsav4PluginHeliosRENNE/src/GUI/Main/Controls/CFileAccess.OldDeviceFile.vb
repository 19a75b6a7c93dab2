' Imports address-book (abbreviation) and track data from device export files into a device
' object, and prepares device data for a newer import library. Each public import method fills a
' request with the common settings, asks the user for a file, and adds options drawn from the
' device. It then runs the old-file controller and turns the result status into a message key,
' where an empty string means success. Imported data is converted to the V719 model and merged
' into the caller's device through the Utility classes. The private helpers copy abbreviations,
' tracks and users from DeviceDataB02 into hashtable rows, match an IP address against the
' configured authentication servers by DNS lookup, and test numeric text.
Imports DRADEVIO.bt.psa.v4.PluginAction.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.Forms

Imports DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport
Imports OldFile = DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport
Imports FileImport = DRADEVIO.bt.psa.v3.Library.FileImportLibV40

Namespace GUI.Main.Controls

    Partial Public Class CFileAccess

        '学校マルチ対応 box・webdav 20110726-->
        '学校マルチ対応 box・webdav 20110726<--

#Region "旧ファイルデータインポート(V2.1のSRMXファイル)"
        ''' <summary>
        ''' 旧ファイルインポート (Ｂ０５データ)
        ''' </summary>
        ''' <param name="objDeviceInfo">対象デバイス</param>
        ''' <returns>通常は空文字 キャンセルの場合「Message_CancelDataLoad」 失敗の場合「Message_FailedDataLoad」</returns>
        ''' <remarks>
        ''' webdav対応 20110927
        ''' </remarks>
        Public Function LoadTrackFromOldDeviceFile(ByRef objDeviceInfo As DataObjectV719.CDevice) As String
            ' Request, result and controller are new for each call, so no import state carries
            ' over between calls.
            Dim oRequest As New OldFile.Data.CRequest
            Dim oResult As New OldFile.Data.CResult
            Dim oController As New OldFile.COldDeviceFileImportController
            Dim sReturnString As String = ""

            ' IsJapan is True only when the device's MarketArea equals "Japan"; any other value,
            ' including an empty one, gives False.
            Me.setCommonSetting(oRequest.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            '20110412 上限カウントの変更
            oRequest.ImportLimitSetting.Limit = 0
            ' The row cap for the import comes from Utility.CTrack.GetEmptyCount over the device's
            ' authentication data, so it reflects the device's current tracks at call time.
            oRequest.ImportLimitSetting.LimitMaxRowCount = Utility.CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)
            ' The file is chosen before any other request field is set; if selection returns
            ' False, the method returns the cancel key at once and the device is not touched.
            If Not oController.setImportFile(myParentForm, oRequest.ImportData) Then
                sReturnString = "Message_CancelDataLoad"
                Return sReturnString
            End If

            oRequest.ImportItem = OldFile.Constant.Fixed.EImportItem.Track
            ' The track-type flag comes from the parameter info for this device, so the controller
            ' knows how the device uses track passwords.
            oRequest.TrackRequestItems.TrackTypePassword = myParameterInfo.IsTrackTypePassword(objDeviceInfo)

            ' Only tracks with a non-empty name and not flagged Common_Delete are added to
            ' KeyList, so tracks pending deletion do not count as existing names. Both conditions
            ' are always evaluated because the test uses And.
            For Each oTrack As DataObjectV719.Device.UserAuth.CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                If oTrack.TrackSetting.TrackName <> "" And oTrack.EditFlag <> DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Common_Delete Then
                    oRequest.TrackRequestItems.KeyList.Add(oTrack.TrackSetting.TrackName)
                End If
            Next

            ' Request and result must both be assigned before Execute, which reads the request and
            ' reports through the result.
            oController.Request = oRequest
            oController.Result = oResult

            oController.Execute()
            ' A status other than the three handled here leaves sReturnString at "", which the
            ' caller reads as success.
            Select Case oController.Result.Status
                Case OldFile.Constant.Fixed.EStatus.Success

                    '20130904-->
                    Dim authSetToV719 As DataObjectV719.Device.UserAuth.CTrackInfoCollection = DataConvertV719.UnityToUnity.V20toV719.UserAuth.CTrack.CreateCollection(oController.Result.DataObject.DeviceData.Authentication.TrackCollection)
                    ' AuthTrack merges the converted tracks into the device's own TrackCollection,
                    ' which is changed in place. A return above zero is success; zero or less
                    ' gives the failure key.
                    Dim iRetVal As Integer = Utility.CTrack.AuthTrack(authSetToV719, objDeviceInfo.DeviceData.Authentication.TrackCollection, True)
                    ' The validator runs on the merged collection whatever AuthTrack returned, so
                    ' the device's tracks are checked even when the failure key is returned.
                    Utility.CTrack.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.AuthSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objDeviceInfo.DeviceData.Authentication.TrackCollection, objDeviceInfo.IsMonoMachine)
                    If iRetVal > 0 Then
                        sReturnString = ""
                    Else
                        sReturnString = "Message_FailedDataLoad"
                    End If
                    '20130904<--

                Case OldFile.Constant.Fixed.EStatus.Failed
                    sReturnString = "Message_FailedDataLoad"
                Case OldFile.Constant.Fixed.EStatus.Cancel
                    sReturnString = "Message_CancelDataLoad"
            End Select

            Return sReturnString
        End Function

        ''' <summary>
        ''' 旧ファイルインポート (Ｂ０２データ)
        ''' </summary>
        ''' <param name="intListStartRowCount">一覧開始位置</param>
        ''' <param name="intListSelectRowCount">一覧選択数</param>
        ''' <param name="objDeviceInfo">対象デバイス</param>
        ''' <param name="intSelectRow">一覧選択位置</param>
        ''' <param name="oAppOption">AppOption</param>
        ''' <returns>通常は空文字 キャンセルの場合「Message_CancelDataLoad」 失敗の場合「Message_FailedDataLoad」</returns>
        ''' <remarks>
        ''' webdav対応 20110927
        ''' </remarks>
        Public Function LoadAbbrFromOldDeviceFile(ByVal intListStartRowCount As Integer, _
                                                  ByVal intListSelectRowCount As Integer, _
                                                  ByRef objDeviceInfo As DataObjectV719.CDevice, _
                                                  ByVal intSelectRow As Integer, _
                                                  ByVal oAppOption As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption) As String
            ' Follows the same request, file selection, Execute and status flow as the track
            ' import, but for abbreviations, and merges at a chosen list position.
            Dim oRequest As New OldFile.Data.CRequest
            Dim oResult As New OldFile.Data.CResult
            Dim oController As New OldFile.COldDeviceFileImportController
            ' Stays 0 unless the controller reports that the user chose to start at the selected
            ' row.
            Dim intStartRow As Integer = 0
            Dim sReturnString As String = ""

            Me.setCommonSetting(oRequest.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            '20110412 上限カウントの変更
            oRequest.ImportLimitSetting.Limit = 0
            ' The list start and selected-row count go to the controller's limit handling together
            ' with the cap of 0 set above.
            oRequest.ImportLimitSetting.ListStartRowCount = intListStartRowCount
            oRequest.ImportLimitSetting.ListSelectRowCount = intListSelectRowCount
            ' Cancelling file selection returns the cancel key before the device is read further
            ' or changed.
            If Not oController.setImportFile(myParentForm, oRequest.ImportData) Then
                sReturnString = "Message_CancelDataLoad"
                Return sReturnString
            End If

            oRequest.ImportItem = OldFile.Constant.Fixed.EImportItem.Abbreviation
            ' Each send mode is enabled only if this device supports it. The empty second argument
            ' is passed unchanged to the parameter-info checks.
            oRequest.AbbrRequestItems.SendModeOptions.Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
            oRequest.AbbrRequestItems.SendModeOptions.IFax = myParameterInfo.IsSupportIfax(objDeviceInfo)
            oRequest.AbbrRequestItems.SendModeOptions.Fax = myParameterInfo.IsSupportFax(objDeviceInfo, "")
            oRequest.AbbrRequestItems.SendModeOptions.FTP = myParameterInfo.IsSupportFtp(objDeviceInfo, "")
            oRequest.AbbrRequestItems.SendModeOptions.SMB = myParameterInfo.IsSupportSmb(objDeviceInfo, "")
            oRequest.AbbrRequestItems.AutoChange = False
            ' The device key is passed so the controller can tell which model version the data is
            ' for.
            oRequest.VersionKey = objDeviceInfo.Key

            oController.Request = oRequest
            oController.Result = oResult

            oController.Execute()
            Select Case oController.Result.Status
                Case OldFile.Constant.Fixed.EStatus.Success
                    ' Head starts the merge at row 0; Select starts it at intSelectRow. For
                    ' example, Select with intSelectRow 5 gives a start row of 5. Any other value
                    ' keeps the start row at 0.
                    Select Case oController.Result.LimitListSelect
                        Case OldFile.Constant.Fixed.ELimitListSelect.Head
                            intStartRow = 0
                        Case OldFile.Constant.Fixed.ELimitListSelect.Select
                            intStartRow = intSelectRow
                    End Select
                    Dim convTemp As DataObjectV719.CDevice
                    convTemp = New DataObjectV719.CDevice()
                    ' The imported V20 data is converted to V719 with the app options and mono
                    ' flag. The Copy is held in a new CDevice used only as the merge source, so
                    ' the caller's device is written only by AddressAbbr.
                    convTemp.DeviceData = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719(oController.Result.DataObject.DeviceData, oAppOption, objDeviceInfo.IsMonoMachine).Copy
                    ' AddressAbbr writes the converted abbreviations into the caller's
                    ' AbbrCollection from the start row, using prefix/suffix support, the device's
                    ' supported functions and its fax line settings. A result above zero counts as
                    ' success.
                    If Utility.CAbbr.AddressAbbr(convTemp.DeviceData.Address.AbbrCollection, objDeviceInfo.DeviceData.Address.AbbrCollection, intStartRow, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo), objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting) > 0 Then
                        sReturnString = ""
                    Else
                        sReturnString = "Message_FailedDataLoad"
                    End If
                Case OldFile.Constant.Fixed.EStatus.Failed
                    sReturnString = "Message_FailedDataLoad"
                Case OldFile.Constant.Fixed.EStatus.Cancel
                    sReturnString = "Message_CancelDataLoad"
            End Select

            Return sReturnString
        End Function

        ''' <summary>
        ''' 旧ファイルインポート用設定関連
        ''' </summary>
        ''' <param name="objCommonSetting">旧ファイルインポートライブラリの共通設定</param>
        ''' <param name="blnZenkaku">日本かどうか</param>
        ''' <remarks>
        ''' </remarks>
        Private Overloads Sub setCommonSetting(ByVal objCommonSetting As OldFile.Data.Info.Parameter.CCommonSetting, _
                                     ByVal blnZenkaku As Boolean)
            ' Every old-file import shares these settings, so dialogs shown by the library use the
            ' same parent form, title and help file.
            objCommonSetting.ParentForm = myParentForm
            objCommonSetting.MessageBoxTitle = myParameterInfo.MessageBoxTitle
            ' The help file name is appended to the folder with one backslash; a folder "C:\Help"
            ' gives "C:\Help\AdminToolHelp.chm".
            objCommonSetting.HelpPath = myParameterInfo.HelpFolderPath & "\" & "AdminToolHelp.chm"
            objCommonSetting.IsJapan = blnZenkaku
        End Sub


#End Region
#Region "V3.0以降 SRM ファイルインポート"
        ''' <summary>
        ''' V3.0以降 SRM形式のAddressデータをHashTableに格納する
        ''' </summary>
        ''' <param name="oTargetDevice">インポートファイル格納先Device</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function MakeAbbrHash(ByVal oTargetDevice As DataObjectV719.CDevice) As FileImport.Data.Info.Parameter.CDeviceData
            ' The request is created only as a holder; its ImportData.DeviceData collects one
            ' hashtable per abbreviation and is returned, and the request itself is then dropped.
            Dim oRequest As New FileImport.Data.CRequest
            For Each oAbbrInfo As DataObjectV719.Device.Address.CAbbr In oTargetDevice.DeviceDataB02.Address.AbbrCollection
                Dim oAbbrHash As New Hashtable

                ' SendMode is upper-cased so the match ignores case: "eMail" maps to Email. Any
                ' unknown or empty mode maps to None, so every row has a SendMode key.
                Select Case oAbbrInfo.SendConfiguration.AddressInfo.SendMode.ToUpper
                    Case "EMAIL"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.Email)
                    Case "FAX"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.Fax)
                    Case "IFAX"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.IFax)
                    Case "SMB"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.Smb)
                    Case "FTP"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.Ftp)
                    Case "IPADDRESSFAX"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.IpAddressFax)
                    Case "BOX"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.Box)
                    Case "WEBDAV"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.WebDav)
                    Case "IPFAXT38"
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.IPFaxT38)
                    Case Else
                        oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SendMode, FileImport.Constant.Fixed.ESendMode.None)
                End Select
                ' Hashtable.Add throws on a repeated key. Each key is added once per row, so no
                ' key may be added twice when editing this list.
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.No, oAbbrInfo.AbbrNo)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.Name, oAbbrInfo.Name)
                ' Fields for every send mode are stored whatever the row's own mode is, so each
                ' row has the same set of keys.
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.EmailAddress, oAbbrInfo.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.FaxNumber, oAbbrInfo.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IFaxAddress, oAbbrInfo.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SmbServerName, oAbbrInfo.SendConfiguration.AddressInfo.SmbMode.Host)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SmbFolder, oAbbrInfo.SendConfiguration.AddressInfo.SmbMode.Folder)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SmbUserName, oAbbrInfo.SendConfiguration.AddressInfo.SmbMode.User)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SmbPassword, oAbbrInfo.SendConfiguration.AddressInfo.SmbMode.Password)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.FTPServerName, oAbbrInfo.SendConfiguration.AddressInfo.FtpServerMode.Address)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.FTPFolder, oAbbrInfo.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.FTPUserName, oAbbrInfo.SendConfiguration.AddressInfo.FtpServerMode.User)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.FTPPassword, oAbbrInfo.SendConfiguration.AddressInfo.FtpServerMode.Password)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IpAddressNumber, oAbbrInfo.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)

                '20110725-->
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.WebDavServerName, oAbbrInfo.SendConfiguration.AddressInfo.WebDavMode.Address)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.WebDavFolder, oAbbrInfo.SendConfiguration.AddressInfo.WebDavMode.Folder)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.WebDavUsername, oAbbrInfo.SendConfiguration.AddressInfo.WebDavMode.User)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.WebDavPassword, oAbbrInfo.SendConfiguration.AddressInfo.WebDavMode.Password)

                '20110808-->
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IPFaxT38LineSetting, oAbbrInfo.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IPFaxT38TransmissionMethod, oAbbrInfo.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IPFaxT38DirectMethodIPAddressURI, oAbbrInfo.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IPFaxT38DirectMethodPortNumber, oAbbrInfo.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IPFaxT38SipServerMethodSipUserName, oAbbrInfo.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.IPFaxT38ConnectionMode, oAbbrInfo.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)
                '20110808<--

                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.EditFlag, oAbbrInfo.EditFlag)
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.SearchKey, oAbbrInfo.SearchKey)
                ' The source abbreviation object itself is stored with the copied fields, so later
                ' steps can reach the original record.
                oAbbrHash.Add(FileImport.Constant.Fixed.EAbbrKey.objAbbr, oAbbrInfo)
                oRequest.ImportData.DeviceData.AbbrCollection.Add(oAbbrHash)

            Next
            Return oRequest.ImportData.DeviceData
        End Function

        ''' <summary>
        ''' V3.0以降 track形式のシステムパスワードは、対応するする暗証番号リストと関連づける必要がある
        ''' </summary>
        ''' <param name="oTargetDevice">インポートファイル格納先Origin</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function MakeTrackHash(ByVal oTargetDevice As DataObjectV719.CDevice) As FileImport.Data.Info.Parameter.CDeviceData
            Dim oRequest As New FileImport.Data.CRequest
            ' One hashtable per track is added in collection order, including tracks flagged for
            ' deletion, since their EditFlag is carried in the row.
            For Each oTrackInfo As DataObjectV719.Device.UserAuth.CTrackInfo In oTargetDevice.DeviceDataB02.Authentication.TrackCollection
                Dim oTrackHash As New Hashtable
                oTrackHash.Add(FileImport.Constant.Fixed.ETrackKey.TrackName, oTrackInfo.TrackSetting.TrackName)
                oTrackHash.Add(FileImport.Constant.Fixed.ETrackKey.TrackPassword, oTrackInfo.TrackSetting.TrackPassword)
                oTrackHash.Add(FileImport.Constant.Fixed.ETrackKey.TrackInfo, oTrackInfo.TrackSetting.TrackInfo)
                oTrackHash.Add(FileImport.Constant.Fixed.ETrackKey.EditFlag, oTrackInfo.EditFlag)
                oTrackHash.Add(FileImport.Constant.Fixed.ETrackKey.Track, oTrackInfo)
                oRequest.ImportData.DeviceData.TrackCollection.Add(oTrackHash)
            Next
            ' The track type is matched on exact strings. There is no Case Else, so an unlisted
            ' value leaves TrackType at the default that CDeviceData gives it.
            Select Case oTargetDevice.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType
                Case "None"
                    oRequest.ImportData.DeviceData.TrackType = FileImport.Constant.Fixed.ETrackType.[Nothing]
                Case "OnWithUserAuthentication"
                    oRequest.ImportData.DeviceData.TrackType = FileImport.Constant.Fixed.ETrackType.UserName_Password
                Case "AccountPassword"
                    oRequest.ImportData.DeviceData.TrackType = FileImport.Constant.Fixed.ETrackType.Track_Password
                Case "Password"
                    oRequest.ImportData.DeviceData.TrackType = FileImport.Constant.Fixed.ETrackType.Password

            End Select
            Return oRequest.ImportData.DeviceData
        End Function

        ''' <summary>
        ''' V3.0以降 user形式のユーザ認証データをHashTableを格納する
        ''' </summary>
        ''' <param name="oTargetDevice">インポートファイル格納先Origin</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function MakeUserHash(ByVal oTargetDevice As DataObjectV719.CDevice, ByVal IsCard As Boolean) As FileImport.Data.Info.Parameter.CDeviceData
            ' Like the track rows, the user rows and the auth type come from DeviceDataB02 and are
            ' returned in a holder request's device data.
            Dim oRequest As New FileImport.Data.CRequest
            For Each oUserInfo As DataObjectV719.Device.UserAuth.CUserInfo In oTargetDevice.DeviceDataB02.Authentication.UserCollection
                Dim oUserHash As New Hashtable
                oUserHash.Add(FileImport.Constant.Fixed.EUserKey.UserName, oUserInfo.AuthUserSetting.UserName)
                oUserHash.Add(FileImport.Constant.Fixed.EUserKey.UserPassword, oUserInfo.AuthUserSetting.Password)
                oUserHash.Add(FileImport.Constant.Fixed.EUserKey.UserMailAddress, oUserInfo.AuthUserSetting.Address)
                oUserHash.Add(FileImport.Constant.Fixed.EUserKey.TrackName, oUserInfo.AuthUserSetting.TrackName)
                oUserHash.Add(FileImport.Constant.Fixed.EUserKey.EditFlag, oUserInfo.EditFlag)
                oUserHash.Add(FileImport.Constant.Fixed.EUserKey.User, oUserInfo)
                ' Card data is added only when IsCard is True. Otherwise the row has no CardInfo
                ' key, and the source user's AuthData is cleared. Since the device object is
                ' shared with the caller, that clearing is seen outside this method.
                If IsCard Then
                    oUserHash.Add(FileImport.Constant.Fixed.EUserKey.CardInfo, oUserInfo.UserAuthData.AuthData)
                Else
                    oUserInfo.UserAuthData.AuthData = ""
                End If
                oRequest.ImportData.DeviceData.UserCollection.Add(oUserHash)
            Next
            ' Only "Device", "Server" and "DeviceAndServer" map to an auth type; any other string,
            ' including an empty one, maps to NoUse.
            Select Case oTargetDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
                Case "Device"
                    oRequest.ImportData.DeviceData.AuthType = FileImport.Constant.Fixed.EAuthType.Device
                Case "Server"
                    oRequest.ImportData.DeviceData.AuthType = FileImport.Constant.Fixed.EAuthType.Server
                Case "DeviceAndServer"
                    oRequest.ImportData.DeviceData.AuthType = FileImport.Constant.Fixed.EAuthType.DeviceAndServer
                Case Else
                    oRequest.ImportData.DeviceData.AuthType = FileImport.Constant.Fixed.EAuthType.NoUse
            End Select
            Return oRequest.ImportData.DeviceData
        End Function
        ''' <summary>
        ''' サーバリストの中に該当するIPAddressがあるかどうかを調べるメソッド
        ''' </summary>
        ''' <param name="oIpInfo">調べたいIPAddress情報</param>
        ''' <param name="oServerList">サーバリスト</param>
        ''' <param name="sServerName">一致したサーバ名</param>
        ''' <returns>True:一致するサーバ名が見つかった False:一致しなかったか、見つからなかった</returns>
        ''' <remarks></remarks>
        Private Function IsRegistedServer(ByVal oIpInfo As System.Net.IPAddress, ByVal oServerList As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList, ByRef sServerName As String) As Boolean
            ' A missing or empty server list returns False at once and leaves sServerName as the
            ' caller passed it.
            If oServerList Is Nothing OrElse oServerList.Count = 0 Then Return False


            '個々にtryしていると遅いので、先にまとめてドメインだけ抜き出す
            Dim hetemp As System.Net.IPHostEntry = Nothing
            Dim sServerNameTemp As String = ""
            For intLoopCount As Integer = 0 To oServerList.Count - 1
                ' Entries whose IsEntry is False are skipped without any DNS lookup.
                If oServerList(intLoopCount).IsEntry Then
                    ' The configured server name, not the resolved host name, is what is handed
                    ' back on a match.
                    sServerNameTemp = oServerList(intLoopCount).ServerName
                    Try
                    ' The server type decides which setting is resolved: the Active Directory
                    ' domain, the NTLM domain for both NTLM types, or the LDAP server address.
                    ' Other types are skipped.
                    Select Case oServerList(intLoopCount).ServerType
                        Case "ActiveDirectory"
                            ' Dns.GetHostEntry blocks while it resolves the name and throws if the
                            ' name cannot be resolved. Such an entry is skipped and the search
                            ' goes on with the remaining servers.
                            hetemp = System.Net.Dns.GetHostEntry(oServerList(intLoopCount).ActiveDirectoryInfo.ActiveDirectoryDomain)
                        Case "Ntlm", "Ntlmv2"
                            hetemp = System.Net.Dns.GetHostEntry(oServerList(intLoopCount).NtlmInfo.NtlmDomain)
                        Case "Ldap"
                            hetemp = System.Net.Dns.GetHostEntry(oServerList(intLoopCount).LdapServerInfo.ServerAddress)
                        Case Else
                            Continue For
                    End Select
                    Catch ex As System.Net.Sockets.SocketException
                        ' Only SocketException is caught here; other exceptions from the lookup
                        ' leave the method.
                        hetemp = Nothing
                    End Try
                    ' An empty address list is treated like a failed lookup, and the search goes
                    ' on to the next server.
                    If hetemp Is Nothing OrElse hetemp.AddressList.Length = 0 Then
                        Continue For
                    Else
                        For intGetAddressLoopCount As Integer = 0 To hetemp.AddressList.Length - 1
                            ' IPAddress.Equals compares address values, so the first listed server
                            ' whose resolved addresses include oIpInfo wins, and later servers are
                            ' not looked up.
                            If hetemp.AddressList(intGetAddressLoopCount).Equals(oIpInfo) Then
                                sServerName = sServerNameTemp
                                Return True
                            End If
                        Next
                    End If
                End If
            Next
            ' When no server matches, sServerName is left unchanged.
            Return False
        End Function
        ''' <summary>
        ''' 数値チェックメソッド
        ''' </summary>
        ''' <param name="sCheck">チェック文字列</param>
        ''' <returns>True：数値OK False：数値NG</returns>
        ''' <remarks></remarks>
        Private Function IsNumeric(ByVal sCheck As String) As Boolean
            ' Double.TryParse uses the current culture with float and thousands styles. Under an
            ' English culture "12.5" and "1,000" give True, while "" and "abc" give False. Inside
            ' this class the method is used in place of Visual Basic's built-in IsNumeric.
            Dim dValue As Double = 0
            Return Double.TryParse(sCheck, dValue)
        End Function
#End Region
    End Class

End Namespace
