' Fills a device's VLAN abbreviated-address list from one of two sources, an LDAP directory or an
' old device file, and reports the outcome as a message key. Both methods put the common settings
' and row limits on a request, run an import controller, and turn the returned start-row or
' select-row choice into a starting index. They then pass the imported entries, together with the
' device's own abbreviation collection, to Utility.CAbbr.AddressAbbr. The LDAP path builds its
' entries one by one and keeps only e-mail entries, while the old-file path converts the whole
' imported device data first. Both rely on setCommonSetting, myParameterInfo and myParentForm from
' the rest of the partial class.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity

Namespace GUI.Main.Controls
Partial Public Class CFileAccess


#Region "Member:File"

#Region "Constant"
    ' SMIME_MAX_SIZE, declared in CFileAccess.vb, is the inclusive upper bound for the certificate
    ' size an LDAP entry reports. A size of "8192" keeps the certificate, but "8193" drops it.
#End Region

#End Region

#Region "Method:file"
    ''' <summary>
    ''' Returns "" only when the status is OK and AddressAbbr returns more than zero. NONE gives
    ''' "Message_FailedDataLoad" and CANCEL gives "Message_CancelDataLoad". Any other status also
    ''' returns "", because strResultMessage starts empty.
    ''' </summary>
    Public Function LoadVLANAbbrFromLDAP(ByVal intListStartRowCount As Integer,
                                         ByVal intListSelectRowCount As Integer,
                                         ByRef objDeviceInfo As DataObjectV719.CDevice,
                                         ByVal intSelectRow As Integer) As String

        Dim request = New DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.CLDAPImportController
        Dim intAbbrCollect = 0
        Dim strResultMessage = ""

        ' The second argument is True only when the device's MarketArea equals "Japan".
        setCommonSetting(request.Request.CommonSetting, objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")
        ' LIMIT_NO is sent with the caller's start and select row counts. Which of the two the
        ' import used comes back in Result.LimitListSelect.
        request.Request.ImportLimitSetting.Limit = DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ELimit.LIMIT_NO
        request.Request.ImportLimitSetting.ListStartRowCount = intListStartRowCount
        request.Request.ImportLimitSetting.ListSelectRowCount = intListSelectRowCount

        request.Request.ImportItem = DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.EImportItem.ABBR
        ' E-mail send mode is requested only when myParameterInfo reports e-mail support for this
        ' device.
        request.Request.AbbrRequestItems.SendModeOptions.Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
        request.Request.AbbrRequestItems.AutoChange = False

        request.Execute()

        Select Case request.Result.Status

            Case DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.EStatus.OK
                'First row for address add option
                Select Case request.Result.LimitListSelect
                    ' START_ROW starts at index 0 and SELECT_ROW at the caller's row. For example,
                    ' intSelectRow = 5 with SELECT_ROW passes 5 to AddressAbbr. Any other value
                    ' leaves 0.
                    Case DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ELimitListSelect.START_ROW
                        intAbbrCollect = 0
                    Case DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ELimitListSelect.SELECT_ROW
                        intAbbrCollect = intSelectRow
                End Select

                Dim addressAbbrList = New DataObjectV719.Device.Address.CAbbrCollection
                Dim blnNameAvailable As Boolean = False

                ' An empty LDAP result leaves addressAbbrList empty, and it is still handed to
                ' AddressAbbr below.
                If request.Result.DeviceData.AbbrCollection.Count > 0 Then

                    ' Each LDAP entry is a Hashtable keyed by EAbbrKey. Convert.ToString turns a
                    ' missing key (Nothing) into an empty string instead of failing.
                    For Each objAbbr As Hashtable In request.Result.DeviceData.AbbrCollection
                        Dim abbrEmail = New DataObjectV719.Device.Address.CAbbr
                        abbrEmail.Name = Convert.ToString(objAbbr(EAbbrKey.AbbrName))
                        abbrEmail.SendConfiguration.AddressInfo.SendMode = Convert.ToString(objAbbr(EAbbrKey.SendMode))
                        abbrEmail.SearchKey = Convert.ToString(objAbbr(EAbbrKey.SerchKey))

                        ' Only entries whose send mode is exactly "Email" are added to the list.
                        ' Entries with any other send mode are dropped.
                        If abbrEmail.SendConfiguration.AddressInfo.SendMode = "Email" Then

                            abbrEmail.SendConfiguration.AddressInfo.EmailMode.ToInfo = Convert.ToString(objAbbr(EAbbrKey.EmailToInfo))

                            ' Smime Cert Import From LDAP
                            abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.CertData = CType(objAbbr(EAbbrKey.CertData), Byte())
                            ' The certificate size is read only when certificate bytes are
                            ' present. Otherwise the entry's CertSize, AddressType and SmimeData
                            ' keep the values the new CAbbr gave them.
                            If Not abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.CertData Is Nothing Then
                                abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.CertSize = Convert.ToString(objAbbr(EAbbrKey.CertSize))
                                If IsNumeric(abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.CertSize) AndAlso Convert.ToDouble(abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.CertSize) <= SMIME_MAX_SIZE Then
                                    abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.AddressType = Convert.ToString(objAbbr(EAbbrKey.CertAddressType))
                                    abbrEmail.SendConfiguration.AddressInfo.SmimeData = "Exist"
                                Else
                                    ' The bytes, the size and the "NoExist" flag are reset
                                    ' together, so the entry keeps its address but carries no
                                    ' certificate.
                                    abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.CertData = Nothing
                                    abbrEmail.SendConfiguration.AddressInfo.SmimeSetting.CertSize = "0"
                                    abbrEmail.SendConfiguration.AddressInfo.SmimeData = "NoExist"
                                End If
                            End If
                            addressAbbrList.Add(abbrEmail)
                        End If
                    Next
                End If


                ' The fax-option dialog opens only when the device's fax type is SIP fax and
                ' blnNameAvailable is True. Choosing NetworkFax converts the collected entries for
                ' the chosen target model. Any other choice leaves them as built.
                If objDeviceInfo.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeSipFax And blnNameAvailable Then
                    Dim fFaxForm As New FFaxOptionSetting(myParameterInfo)
                    If (fFaxForm.ShowDialog(myParentForm) = DialogResult.OK) Then
                        Dim eSelectedSendMode As DataObjectV719.Device.Common.CEnumDefine.SendModeType = fFaxForm.SendMode
                        Dim eSelectedTargetModel As DataObjectV719.Device.Common.CEnumDefine.TargetModelType = fFaxForm.DeviceType
                        If eSelectedSendMode = DataObjectV719.Device.Common.CEnumDefine.SendModeType.NetworkFax Then
                            Utility.CAbbr.ConvertSendMode(addressAbbrList, eSelectedSendMode, eSelectedTargetModel)
                        End If
                    Else
                        ' Cancelling sets the cancel key, and Exit Select then leaves the outer
                        ' status Select. As a result AddressAbbr is skipped.
                        strResultMessage = "Message_CancelDataLoad"
                        Exit Select
                    End If
                End If

                ' A positive return from AddressAbbr counts as success. Zero or a negative return
                ' gives the failure key.
                If Utility.CAbbr.AddressAbbr(addressAbbrList, objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection, intAbbrCollect, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo), objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting) > 0 Then
                    strResultMessage = ""
                Else
                    strResultMessage = "Message_FailedDataLoad"
                End If

            Case DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.EStatus.NONE
                strResultMessage = "Message_FailedDataLoad"
            Case DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.EStatus.CANCEL
                strResultMessage = "Message_CancelDataLoad"
        End Select

        Return strResultMessage
    End Function


    ''' <summary>
    ''' Same flow as LoadVLANAbbrFromLDAP, except the user first picks the source file through the
    ''' controller. The imported device data is then converted using oAppOption and the device's
    ''' mono flag before its abbreviations are passed on.
    ''' </summary>
    Public Function LoadVLANAbbrFromOldDeviceFile(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer,
                                              ByRef objDeviceInfo As DataObjectV719.CDevice, ByVal intSelectRow As Integer,
                                              ByVal oAppOption As CAppOption) As String

        Dim request = New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.CRequest
        Dim result = New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.CResult
        Dim controller = New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.COldDeviceFileImportController

        Dim intAbbrCollect = 0
        Dim strResultMessage = ""

        setCommonSetting(request.CommonSetting, objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")
        request.ImportLimitSetting.Limit = DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.ELimit.IgnoreLimit
        request.ImportLimitSetting.ListStartRowCount = intListStartRowCount
        request.ImportLimitSetting.ListSelectRowCount = intListSelectRowCount
        ' If setImportFile returns False, the method returns the cancel key before any import
        ' runs.
        If controller.setImportFile(myParentForm, request.ImportData) = False Then
            strResultMessage = "Message_CancelDataLoad"
            Return strResultMessage
        End If

        ' All items are imported. E-mail and SMB send modes are enabled only when the device
        ' supports them, and VersionKey carries the target device's Key.
        request.ImportItem = DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EImportItem.All
        request.AbbrRequestItems.SendModeOptions.Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
        request.AbbrRequestItems.SendModeOptions.SMB = myParameterInfo.IsSupportSmb(objDeviceInfo, "")
        request.AbbrRequestItems.AutoChange = False
        request.VersionKey = objDeviceInfo.Key

        ' Request and Result are set on the controller before Execute. Result is then read for
        ' Status, LimitListSelect and DataObject.
        controller.Request = request
        controller.Result = result
        controller.Execute()

        Select Case controller.Result.Status

            Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.Success
                'First row for address add option
                Select Case controller.Result.LimitListSelect
                    ' Off starts at index 0 and On starts at the caller's intSelectRow.
                    Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.ELimitListSelect.Off
                        intAbbrCollect = 0
                    Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.ELimitListSelect.On
                        intAbbrCollect = intSelectRow
                End Select

                ' The imported data is converted to the V719 model, copied, and wrapped in a new
                ' CDevice only to reach its Address.AbbrCollection, which becomes the source list.
                ' Nothing else of the converted device is kept.
                If Utility.CAbbr.AddressAbbr((New DataObjectV719.CDevice With {.DeviceDataVLAN = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719(controller.Result.DataObject.DeviceData, oAppOption, objDeviceInfo.IsMonoMachine).Copy()}).DeviceDataVLAN.Address.AbbrCollection, objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection, intAbbrCollect, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo), objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting) > 0 Then
                    strResultMessage = ""
                Else
                    strResultMessage = "Message_FailedDataLoad"
                End If

            ' Failure and Cancel map to the same keys as the LDAP path. Any other status returns
            ' an empty string.
            Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.Failure
                strResultMessage = "Message_FailedDataLoad"
            Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.Cancel
                strResultMessage = "Message_CancelDataLoad"
        End Select

        Return strResultMessage
    End Function

#End Region

End Class
End Namespace
