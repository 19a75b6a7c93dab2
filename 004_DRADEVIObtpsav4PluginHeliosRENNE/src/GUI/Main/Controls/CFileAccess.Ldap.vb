' Imports abbreviated addresses (Email, Fax and Ifax entries), users and tracks from an LDAP
' directory into a device's data object. Each public Load method fills a CLDAPImportController
' request (common setting with a Japan flag taken from the market area, a row limit, the import
' item and item-specific options), calls Execute, and on an OK status turns each returned
' Hashtable into a data object before merging the new collection into the device's matching
' collection. Users and abbreviations may pause for a dialog first: an auth server choice or a SIP
' fax option. Each method returns a message resource key, or an empty string when data was merged.
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.ExternalServer
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports System.IO
Imports DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40
Imports DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess

#Region "Local Member"
#End Region

#Region "File Import Method"

        ''' <summary>
        ''' Returns True only for EFILECLASS_DEVICE_BIN; every other file class gives False.
        ''' </summary>
        Private Function IsLoadedBinFile(ByVal enmFileClass As EFileClass) As Boolean

            If (enmFileClass = EFileClass.EFILECLASS_DEVICE_BIN) Then
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Imports the abbreviations the user picked from an LDAP list into
        ''' objDeviceInfo.DeviceData.Address.AbbrCollection. The start and select row counts go to
        ''' the importer as a LIST_SELECT limit. intSelectRow is used as the start position only
        ''' when the importer reports SELECT_ROW. Returns "" when at least one abbreviation was
        ''' added, "Message_FailedDataLoad" on no result or no additions, and
        ''' "Message_CancelDataLoad" on any cancel, including the SIP fax dialog.
        ''' </summary>
        Public Function LoadAbbrFromLDAP(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer, ByRef objDeviceInfo As DataObjectV719.CDevice, ByVal intSelectRow As Integer) As String

            Dim objAbbrImporter As CLDAPImportController
            Dim objAbbrCollectionFromFile As CAbbrCollection

            ' Start position passed to Utility.CAbbr.AddressAbbr; it stays 0 unless the result
            ' reports SELECT_ROW.
            Dim intStartSelectAbbr As Integer = 0
            objAbbrImporter = New CLDAPImportController()

            ' An empty string means success, and it is also what comes back for a status that
            ' matches none of the three cases below.
            Dim strErrorMessage As String = ""

            'SetSetting
            setCommonSetting(objAbbrImporter.Request.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            'Limiting Setting
            objAbbrImporter.Request.ImportLimitSetting.Limit = Constant.Fixed.ELimit.LIST_SELECT
            ' The importer receives these two counts as given; they are not checked here.
            objAbbrImporter.Request.ImportLimitSetting.ListStartRowCount = intListStartRowCount
            objAbbrImporter.Request.ImportLimitSetting.ListSelectRowCount = intListSelectRowCount

            objAbbrImporter.Request.ImportItem = Constant.Fixed.EImportItem.ABBR

            ' Only the send modes the device supports are requested, so entries of other modes are
            ' either not returned or end up in the Case Else below.
            objAbbrImporter.Request.AbbrRequestItems.SendModeOptions.Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
            objAbbrImporter.Request.AbbrRequestItems.SendModeOptions.IFax = myParameterInfo.IsSupportIfax(objDeviceInfo)
            objAbbrImporter.Request.AbbrRequestItems.SendModeOptions.Fax = myParameterInfo.IsSupportFax(objDeviceInfo, "")
            objAbbrImporter.Request.AbbrRequestItems.AutoChange = False

            objAbbrImporter.Execute()
            Dim bolFaxFlag As Boolean
            ' Status decides the message: OK converts and merges, NONE means failure, CANCEL means
            ' the user stopped the import.
            Select Case objAbbrImporter.Result.Status
                Case Constant.Fixed.EStatus.OK
                    ' Example: a SELECT_ROW result with intSelectRow = 5 passes 5 to AddressAbbr,
                    ' while a START_ROW result passes 0.
                    Select Case objAbbrImporter.Result.LimitListSelect
                        Case Constant.Fixed.ELimitListSelect.START_ROW
                            intStartSelectAbbr = 0
                        Case Constant.Fixed.ELimitListSelect.SELECT_ROW
                            intStartSelectAbbr = intSelectRow
                    End Select

                    objAbbrCollectionFromFile = New CAbbrCollection
                    ' Set only when at least one Fax entry is read; together with a SIP fax line
                    ' it triggers the fax option dialog below.
                    bolFaxFlag = False
                    If objAbbrImporter.Result.DeviceData.AbbrCollection.Count > 0 Then

                        Dim objAbbr As CAbbr
                        ' Each entry is a Hashtable keyed by EAbbrKey; Convert.ToString turns a
                        ' missing key (Nothing) into an empty string instead of throwing.
                        For Each objAbbrImportDic As Hashtable In objAbbrImporter.Result.DeviceData.AbbrCollection

                            objAbbr = New CAbbr
                            objAbbr.Name = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.AbbrName))
                            objAbbr.SendConfiguration.AddressInfo.SendMode = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.SendMode))
                            objAbbr.SearchKey = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.SerchKey))
                            ' Entries whose send mode is not exactly "Email", "Fax" or "Ifax" hit
                            ' Case Else and are dropped without being added.
                            Select Case objAbbr.SendConfiguration.AddressInfo.SendMode
                                Case "Email"
                                    objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.EmailToInfo))
                                    ' The certificate bytes are cast directly; a missing value
                                    ' leaves CertData as Nothing, and then no size, type or
                                    ' SmimeData is set.
                                    objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertData = CType(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.CertData), Byte())
                                    If objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertData Is Nothing Then
                                        'Nothing
                                    Else
                                        objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertSize = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.CertSize))
                                        ' AndAlso keeps CDbl from running on a non-numeric size. A
                                        ' size of "abc", or one above SMIME_MAX_SIZE, drops the
                                        ' certificate: data cleared, size "0", SmimeData
                                        ' "NoExist".
                                        If IsNumeric(objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertSize) AndAlso CDbl(objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertSize) <= SMIME_MAX_SIZE Then
                                            objAbbr.SendConfiguration.AddressInfo.SmimeSetting.AddressType = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.CertAddressType))
                                            objAbbr.SendConfiguration.AddressInfo.SmimeData = "Exist"
                                        Else
                                            objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertData = Nothing
                                            objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertSize = "0"
                                            objAbbr.SendConfiguration.AddressInfo.SmimeData = "NoExist"
                                        End If
                                    End If
                                Case "Fax"
                                    bolFaxFlag = True
                                    objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.FaxPhoneNumber))
                                    objAbbrCollectionFromFile.Add(objAbbr)
                                    ' Fax entries are added inside this case, so Continue For
                                    ' skips the shared Add below; without it each fax entry would
                                    ' be added twice.
                                    Continue For

                                Case "Ifax"
                                    objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo = Convert.ToString(objAbbrImportDic.Item(Constant.Fixed.EAbbrKey.IFaxToInfo))
                                Case Else
                                    Continue For
                            End Select
                            objAbbrCollectionFromFile.Add(objAbbr)
                        Next
                    End If
                    ' Runs only for a SIP fax device that has at least one imported fax entry. The
                    ' dialog opens modal to myParentForm. On OK, entries are converted only when
                    ' the chosen mode is SENDMODE_TYP_FAX; any other mode leaves them unchanged.
                    ' On cancel, Exit Select skips AddressAbbr so nothing is merged, and Using
                    ' still disposes the form.
                    If objDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeSipFax = True And bolFaxFlag = True Then
                        Using frmOptionSetting As New FFaxOptionSetting(myParameterInfo)

                        If frmOptionSetting.ShowDialog(myParentForm) = DialogResult.OK Then
                            Dim enumSendMode As CEnumDefine.SendModeType = frmOptionSetting.SendMode
                            Dim enumTarget As CEnumDefine.TargetModelType = frmOptionSetting.DeviceType
                            If enumSendMode = CEnumDefine.SendModeType.SENDMODE_TYP_FAX Then
                                Utility.CAbbr.ConvertSendMode(objAbbrCollectionFromFile, enumSendMode, enumTarget)
                            End If
                        Else
                            strErrorMessage = "Message_CancelDataLoad"
                            Exit Select
                        End If
                        End Using
                    End If
                    ' Merges the imported entries into the device's abbreviation collection,
                    ' starting at intStartSelectAbbr and taking prefix/suffix support, supported
                    ' functions and fax line settings into account. A positive count counts as
                    ' success.
                    If Utility.CAbbr.AddressAbbr(objAbbrCollectionFromFile, objDeviceInfo.DeviceData.Address.AbbrCollection, intStartSelectAbbr, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo), objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting) > 0 Then
                        strErrorMessage = ""
                    Else
                        strErrorMessage = "Message_FailedDataLoad"
                    End If
                Case Constant.Fixed.EStatus.NONE
                    strErrorMessage = "Message_FailedDataLoad"
                Case Constant.Fixed.EStatus.CANCEL
                    strErrorMessage = "Message_CancelDataLoad"
            End Select

            Return strErrorMessage

        End Function
        ''' <summary>
        ''' Imports LDAP users into objDeviceInfo.DeviceData.Authentication.UserCollection. With
        ''' server authentication, it first decides which registered auth server name the new users
        ''' get. Returns "" when at least one user was merged, otherwise a failed or cancel message
        ''' key.
        ''' </summary>
        Public Function LoadUserFromLDAP(ByRef objDeviceInfo As DataObjectV719.CDevice, ByVal oAppOption As CAppOption) As String
            Dim objUserImporter As CLDAPImportController
            objUserImporter = New CLDAPImportController()
            Dim strErrorMessage As String = ""

            'SetSetting
            setCommonSetting(objUserImporter.Request.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            'Limiting Setting
            objUserImporter.Request.ImportLimitSetting.Limit = Constant.Fixed.ELimit.LIMIT_YES
            ' Caps the import at the count returned by Utility.CUser.GetEmptyCount for the
            ' device's authentication data.
            objUserImporter.Request.ImportLimitSetting.LimitMaxRowCount = Utility.CUser.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)

            objUserImporter.Request.ImportItem = Constant.Fixed.EImportItem.USER

            objUserImporter.Request.UserRequestItems.AuthTypeServer = myParameterInfo.IsAuthTypeServer(objDeviceInfo, False)
            objUserImporter.Request.UserRequestItems.TrackOnWith = myParameterInfo.IsTrackOnWith(objDeviceInfo)

            ' Sends the names of existing users that are named and not deleted as KeyList, so the
            ' importer receives the names already on the device.
            For Each ObjUserInfo As CUserInfo In objDeviceInfo.DeviceData.Authentication.UserCollection
                If ObjUserInfo.AuthUserSetting.UserName <> "" And Not ObjUserInfo.IsDeleted Then
                    objUserImporter.Request.UserRequestItems.KeyList.Add(ObjUserInfo.AuthUserSetting.UserName)
                End If
            Next

            objUserImporter.Execute()

            Select Case objUserImporter.Result.Status
                Case Constant.Fixed.EStatus.OK
                    ' Address of the LDAP server that answered; it is resolved below to match it
                    ' against the device's auth servers.
                    Dim strServerAddress As String = objUserImporter.Result.ServerAddress
                    Dim strSelectServerName As String = ""
                    Dim bolIsRegistedServer As Boolean = False
                    Dim intRgistedServerCount As Integer = 0
                    ' Counts the entries marked IsEntry; strSelectServerName ends up holding the
                    ' name of the last such entry. With zero entries bolIsRegistedServer stays
                    ' False, and no server name is assigned later.
                    If myParameterInfo.IsAuthTypeServer(objDeviceInfo, False) Then
                        For i As Integer = 0 To CType(objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1, Integer)
                            If objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).IsEntry Then
                                strSelectServerName = objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).ServerName
                                intRgistedServerCount += 1
                            End If
                        Next
                        ' With more than one registered server, the user picks one in
                        ' FAuthServerSelect, seeded with the first resolved address. A dialog
                        ' cancel, a DNS failure or an empty address array (caught when indexing 0)
                        ' returns the cancel key before anything is merged. Finally disposes the
                        ' form on every path, including those Returns.
                        If intRgistedServerCount > 1 Then
                            Dim currentIP As Net.IPAddress
                            Dim frmAuthServerSelect As New FAuthServerSelect(myParameterInfo)
                            Try
                                Dim nextIP As Net.IPAddress() = System.Net.Dns.GetHostAddresses(strServerAddress)
                                currentIP = DirectCast(nextIP, Net.IPAddress())(0)
                                frmAuthServerSelect.TargerIp = currentIP
                                frmAuthServerSelect.AuthServerList = objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                                If frmAuthServerSelect.ShowDialog() = DialogResult.OK Then
                                    bolIsRegistedServer = True
                                    strSelectServerName = frmAuthServerSelect.SelectedAuthServerName
                                Else
                                    strErrorMessage = "Message_CancelDataLoad"
                                    Return strErrorMessage
                                End If
                            Catch
                                strErrorMessage = "Message_CancelDataLoad"
                                Return strErrorMessage
                            Finally
                                frmAuthServerSelect.Dispose()
                                frmAuthServerSelect = Nothing
                            End Try
                        ElseIf intRgistedServerCount = 1 Then
                            Try
                                Dim addrCollection As Net.IPAddress() = System.Net.Dns.GetHostAddresses(strServerAddress)
                                bolIsRegistedServer = IsRegistedServer(addrCollection(0), objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList, strSelectServerName)
                            Catch
                                bolIsRegistedServer = False
                            End Try
                            If bolIsRegistedServer = False Then
                                ' On a mismatch the warning box decides: OK aborts with the cancel
                                ' key, while Cancel continues and forces bolIsRegistedServer True,
                                ' so users still get the single server's name.
                                If MessageBox.Show(CResource.GetResource("Message_Warning_DifAuthServer", "", ""), myParameterInfo.MessageBoxTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
                                    strErrorMessage = "Message_CancelDataLoad"
                                    Return strErrorMessage
                                End If
                                bolIsRegistedServer = True
                            End If
                        End If
                    End If
                    ' Users are built from Hashtables keyed by EUserKey; missing values become
                    ' empty strings through Convert.ToString.
                    Dim objUserInfoCollectionFromFile As CUserInfoCollection = New CUserInfoCollection()
                    If objUserImporter.Result.DeviceData.UserCollection.Count > 0 Then

                        Dim objUsrInfo As CUserInfo
                        For Each objUserImportDic As Hashtable In objUserImporter.Result.DeviceData.UserCollection
                            objUsrInfo = New CUserInfo()
                            objUsrInfo.AuthUserSetting.UserName = Convert.ToString(objUserImportDic.Item(Constant.Fixed.EUserKey.UserName))
                            objUsrInfo.AuthUserSetting.Password = Convert.ToString(objUserImportDic.Item(Constant.Fixed.EUserKey.Password))
                            objUsrInfo.AuthUserSetting.Address = Convert.ToString(objUserImportDic.Item(Constant.Fixed.EUserKey.Address))
                            objUsrInfo.AuthUserSetting.TrackName = Convert.ToString(objUserImportDic.Item(Constant.Fixed.EUserKey.TrackName))
                            ' ServerName is set only with server authentication and a confirmed or
                            ' selected server; otherwise it keeps the CUserInfo default.
                            If myParameterInfo.IsAuthTypeServer(objDeviceInfo, False) And bolIsRegistedServer Then
                                objUsrInfo.AuthUserSetting.ServerName = strSelectServerName
                            End If

                            objUserInfoCollectionFromFile.Add(objUsrInfo)
                        Next
                    End If

                    ' SelectUser runs on the imported collection before the merge, with the
                    ' device, parameters and app option.
                    CTemplateAccess.SelectUser(objUserInfoCollectionFromFile, objDeviceInfo, myParameterInfo, oAppOption)

                    Dim objUserCollection As CUserInfoCollection = objDeviceInfo.DeviceData.Authentication.UserCollection

                    ' AuthUser merges the imported users into the device's collection and returns
                    ' the count used to pick the message. ImportDataValidator then runs on the
                    ' merged collection whatever that count is.
                    Dim intResultCount As Integer = Utility.CUser.AuthUser(objUserInfoCollectionFromFile, objUserCollection, False, objDeviceInfo)

                    Utility.CUser.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.UserCollection, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objDeviceInfo.DeviceData.Authentication.AuthSetting, objDeviceInfo.DeviceData.Authentication.TrackCollection, Utility.CUser.IsVisibleTrackSetting(objDeviceInfo), objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, objDeviceInfo.IsMonoMachine)

                    If intResultCount > 0 Then
                        strErrorMessage = ""
                    Else
                        strErrorMessage = "Message_FailedDataLoad"
                    End If
                Case Constant.Fixed.EStatus.NONE
                    strErrorMessage = "Message_FailedDataLoad"
                Case Constant.Fixed.EStatus.CANCEL
                    strErrorMessage = "Message_CancelDataLoad"
            End Select

            Return strErrorMessage

        End Function

        ''' <summary>
        ''' Imports LDAP tracks into objDeviceInfo.DeviceData.Authentication.TrackCollection. It
        ''' follows the user import, but with no server selection and no dialogs here, and returns
        ''' the same message keys.
        ''' </summary>
        Public Function LoadTrackFromLDAP(ByRef objDeviceInfo As DataObjectV719.CDevice) As String
            Dim objTrackImporter As CLDAPImportController
            objTrackImporter = New CLDAPImportController()
            Dim strErrorMessage As String = ""

            'SetSetting
            setCommonSetting(objTrackImporter.Request.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            'Limiting Setting
            objTrackImporter.Request.ImportLimitSetting.Limit = Constant.Fixed.ELimit.LIMIT_YES
            ' Caps the import at the count returned by Utility.CTrack.GetEmptyCount, as the user
            ' import does.
            objTrackImporter.Request.ImportLimitSetting.LimitMaxRowCount = Utility.CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)

            objTrackImporter.Request.ImportItem = Constant.Fixed.EImportItem.TRACK

            objTrackImporter.Request.TrackRequestItems.TrackTypePassword = myParameterInfo.IsTrackTypePassword(objDeviceInfo)

            ' Tracks with a name and no EDIT_FLAG_DELETE flag go into KeyList; tracks marked for
            ' deletion are not sent.
            For Each objTrackInfo As CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                If objTrackInfo.TrackSetting.TrackName <> "" And objTrackInfo.EditFlag <> CEnumDefine.EEditFlag.EDIT_FLAG_DELETE Then
                    objTrackImporter.Request.TrackRequestItems.KeyList.Add(objTrackInfo.TrackSetting.TrackName)
                End If
            Next

            objTrackImporter.Execute()

            Select Case objTrackImporter.Result.Status
                Case Constant.Fixed.EStatus.OK
                    ' Tracks are built from Hashtables keyed by ETrackKey; missing values become
                    ' empty strings.
                    Dim objTrackInfoCollectionFromFile As CTrackInfoCollection = New CTrackInfoCollection
                    If objTrackImporter.Result.DeviceData.TrackCollection.Count > 0 Then

                        Dim objTrkInfo As CTrackInfo
                        For Each objTrackImportDic As Hashtable In objTrackImporter.Result.DeviceData.TrackCollection

                            objTrkInfo = New CTrackInfo()
                            objTrkInfo.TrackSetting.TrackName = Convert.ToString(objTrackImportDic.Item(Constant.Fixed.ETrackKey.TrackName))
                            objTrkInfo.TrackSetting.TrackPassword = Convert.ToString(objTrackImportDic.Item(Constant.Fixed.ETrackKey.TrackPassword))
                            objTrkInfo.TrackSetting.TrackInfo = Convert.ToString(objTrackImportDic.Item(Constant.Fixed.ETrackKey.TrackInfo))

                            objTrackInfoCollectionFromFile.Add(objTrkInfo)
                        Next
                    End If

                    ' SelectTrack runs on the imported tracks before AuthTrack merges them.
                    CTemplateAccess.SelectTrack(objTrackInfoCollectionFromFile, objDeviceInfo, myParameterInfo)

                    Dim intResultCount As Integer = Utility.CTrack.AuthTrack(objTrackInfoCollectionFromFile, objDeviceInfo.DeviceData.Authentication.TrackCollection, False)
                    ' Validation runs on the merged device collection after AuthTrack, whether or
                    ' not any track was added.
                    Utility.CTrack.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.AuthSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objDeviceInfo.DeviceData.Authentication.TrackCollection, objDeviceInfo.IsMonoMachine)

                    ' A positive merge count means success; zero gives the failed message even
                    ' though the import itself returned OK.
                    If intResultCount > 0 Then
                        strErrorMessage = ""
                    Else
                        strErrorMessage = "Message_FailedDataLoad"
                    End If
                Case Constant.Fixed.EStatus.NONE
                    strErrorMessage = "Message_FailedDataLoad"
                Case Constant.Fixed.EStatus.CANCEL
                    strErrorMessage = "Message_CancelDataLoad"
            End Select

            Return strErrorMessage

        End Function

#End Region

    End Class
End Namespace
