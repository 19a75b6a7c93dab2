' Cross-field checks for a device's administration settings, plus builders for localized combo box
' item lists. Three checks cover the three SNMP user names (Discovery, ReadOnly, ReadWrite), which
' must not repeat; the six raw port numbers, which must be distinct once leading zeros are
' ignored; and DNS host name plus domain name, which must fit in 253 characters. Each dis* check
' first clears the shared Define.Validater.ErrorLists and adds one ErrorListItem per failing
' field. It returns True only when nothing failed, so a caller must read the error list before
' running another check, because the next check clears it. The set* helpers fill an item's
' ErrorDuplicateItem with the controls whose values clash with it, and port values are compared
' through getPortNoValue.
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace Utility
    Partial Public Class CAdmin

        ''' <summary>
        ''' Checks that no two non-empty SNMP user names are equal. Emptying ErrorLists first means
        ''' the list afterwards holds only this check's results. Worked example: Discovery "admin",
        ''' ReadOnly "admin", ReadWrite "" adds two items. The Discovery item names
        ''' ctlSnmpReadUserName as its duplicate, the ReadOnly item names ctlSnmpDiscoveryUserName,
        ''' the empty ReadWrite name is skipped, and the function returns False.
        ''' </summary>
        Private Shared Function disCombinationSnmpDup(ByVal objNetworkSetting As v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting, ByVal objDeviceInfo As v4.DataObjectV719.CDevice) As Boolean
            'クリア
            Define.Validater.ErrorLists.Clear()
            ' Becomes True as soon as any user name clashes; the return inverts it, so True means
            ' valid.
            Dim ret As Boolean = False
            'User_UserName
            If objNetworkSetting.Snmp.UserList.GetItemByAccessType("Discovery").UserName <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.SNMP
                ErrItem.ErrorItem_SNMP = Define.Constant.Fixed.SNMP.UserList_User_UserName
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ' Records where the Discovery entry sits in UserList; the ReadOnly and ReadWrite
                ' blocks below store their own entry's position the same way.
                ErrItem.ErrorArrayPoint = objNetworkSetting.Snmp.UserList.GetIndexByAccessTypeIndex("Discovery")
                '重複チェック
                If setDuplicateItemSnmp(objNetworkSetting.Snmp.UserList.GetItemByAccessType("Discovery").UserName _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    ' The item is added only when a clash was found. Otherwise the ErrItem built
                    ' above is dropped, even though setDuplicateItemSnmp may already have touched
                    ' it.
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Same check for the ReadOnly user name, which passes its own control type so it is
            ' not compared against itself.
            If objNetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").UserName <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.SNMP
                ErrItem.ErrorItem_SNMP = Define.Constant.Fixed.SNMP.UserList_User_UserName
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ErrItem.ErrorArrayPoint = objNetworkSetting.Snmp.UserList.GetIndexByAccessTypeIndex("ReadOnly")
                '重複チェック
                If setDuplicateItemSnmp(objNetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").UserName _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpReadUserName _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Same check for the ReadWrite user name.
            If objNetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").UserName <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.SNMP
                ErrItem.ErrorItem_SNMP = Define.Constant.Fixed.SNMP.UserList_User_UserName
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ErrItem.ErrorArrayPoint = objNetworkSetting.Snmp.UserList.GetIndexByAccessTypeIndex("ReadWrite")
                '重複チェック
                If setDuplicateItemSnmp(objNetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").UserName _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Inverted result: True when no SNMP user name was duplicated.
            Return Not ret
        End Function

        '引数で渡された項目がSNMPユーザーの他の項目と重複したデータかチェックする
        Private Shared Function setDuplicateItemSnmp(ByVal strUserName As String _
                                                , ByVal enuTypeAdminSetting As GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting _
                                                , ByVal objNetworkSetting As v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting _
                                                , ByVal objErrorListItem As Define.ErrorListItem _
                                                , ByVal objDeviceInfo As v4.DataObjectV719.CDevice) As Boolean
            ' Compares strUserName with each of the three SNMP user names. Any match is reported
            ' except the slot named by enuTypeAdminSetting, which is the caller's own field. Each
            ' clashing control type is appended to objErrorListItem.ErrorDuplicateItem, so the
            ' caller's item comes back listing every other field with the same value. Callers pass
            ' only non-empty names, so blank slots never count as matches.
            Dim ret As Boolean = False
            ' Skips the Discovery slot when it is the field being checked, so a name is never
            ' flagged against itself.
            If strUserName = objNetworkSetting.Snmp.UserList.GetItemByAccessType("Discovery").UserName And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName Then
                ' Appends to the caller's item, not a copy; more than one append per call is
                ' possible when all three names are equal.
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName)
                ret = True
            End If
            If strUserName = objNetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").UserName And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpReadUserName Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpReadUserName)
                ret = True
            End If
            If strUserName = objNetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").UserName And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName)
                ret = True
            End If
            ' True when at least one other slot holds the same name.
            Return ret
        End Function


        ''' <summary>
        ''' Checks the six raw port numbers for duplicates. Slots 0 to 5 of PortSettingList map in
        ''' order to ctlRawPort1 through ctlRawPort6, so the list is expected to hold at least six
        ''' entries. As with the SNMP check, ErrorLists is cleared first, and one item is added per
        ''' port whose number clashes with another port.
        ''' </summary>
        Private Shared Function disCombinationPortNoDup(ByVal objNetworkSetting As v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting, ByVal objDeviceInfo As v4.DataObjectV719.CDevice) As Boolean
            'クリア
            Define.Validater.ErrorLists.Clear()
            Dim ret As Boolean = False
            'PortSetting_PortNo
            If objNetworkSetting.RawPort.PortSettingList(0).PortNo <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                ErrItem.ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ' Stores the fixed zero-based slot number, matching the PortSettingList index used
                ' in this block; the later blocks use 1 through 5.
                ErrItem.ErrorArrayPoint = 0

                '重複チェック
                If setDuplicateItem(objNetworkSetting.RawPort.PortSettingList(0).PortNo _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort1 _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    ' Added only when setDuplicateItem found another slot with an equal normalized
                    ' port number.
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Same check for slot 1, reported through ctlRawPort2.
            If objNetworkSetting.RawPort.PortSettingList(1).PortNo <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                ErrItem.ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ErrItem.ErrorArrayPoint = 1

                '重複チェック
                If setDuplicateItem(objNetworkSetting.RawPort.PortSettingList(1).PortNo _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort2 _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Same check for slot 2, reported through ctlRawPort3.
            If objNetworkSetting.RawPort.PortSettingList(2).PortNo <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                ErrItem.ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ErrItem.ErrorArrayPoint = 2

                '重複チェック
                If setDuplicateItem(objNetworkSetting.RawPort.PortSettingList(2).PortNo _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort3 _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Same check for slot 3, reported through ctlRawPort4.
            If objNetworkSetting.RawPort.PortSettingList(3).PortNo <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                ErrItem.ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ErrItem.ErrorArrayPoint = 3

                '重複チェック
                If setDuplicateItem(objNetworkSetting.RawPort.PortSettingList(3).PortNo _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort4 _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Same check for slot 4, reported through ctlRawPort5.
            If objNetworkSetting.RawPort.PortSettingList(4).PortNo <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                ErrItem.ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ErrItem.ErrorArrayPoint = 4

                '重複チェック
                If setDuplicateItem(objNetworkSetting.RawPort.PortSettingList(4).PortNo _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort5 _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' Same check for slot 5, reported through ctlRawPort6.
            If objNetworkSetting.RawPort.PortSettingList(5).PortNo <> "" Then
                Dim ErrItem As New Define.ErrorListItem
                ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                ErrItem.ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                ErrItem.ErrorArrayPoint = 5

                '重複チェック
                If setDuplicateItem(objNetworkSetting.RawPort.PortSettingList(5).PortNo _
                                   , GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort6 _
                                   , objNetworkSetting _
                                   , ErrItem _
                                   , objDeviceInfo _
                                  ) Then
                    Define.Validater.ErrorLists.Add(ErrItem)
                    ret = True
                End If
            End If
            ' True only when none of the six ports shares a number with another.
            Return Not ret
        End Function

        '引数で渡された項目がロー・ポートの他の項目と重複したデータかチェックする
        Private Shared Function setDuplicateItem(ByVal strTargetPortNo As String _
                                                , ByVal enuTypeAdminSetting As GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting _
                                                , ByVal objNetworkSetting As v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting _
                                                , ByVal objErrorListItem As Define.ErrorListItem _
                                                , ByVal objDeviceInfo As v4.DataObjectV719.CDevice) As Boolean
            ' Normalizes the target once, then normalizes each slot as it is compared. Values that
            ' differ only by leading zeros therefore count as equal. Example: slot 0 "9100" and
            ' slot 2 "09100" both become "9100". The slot 0 item then lists ctlRawPort3 and the
            ' slot 2 item lists ctlRawPort1. The slot matching enuTypeAdminSetting is skipped, so
            ' a port never clashes with itself.
            Dim ret As Boolean = False
            ''比較値を取得
            strTargetPortNo = getPortNoValue(strTargetPortNo)
            ' The And here is not short-circuiting, so getPortNoValue runs on slot 0 even when
            ' slot 0 is the caller's own field.
            If strTargetPortNo = getPortNoValue(objNetworkSetting.RawPort.PortSettingList(0).PortNo) And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort1 Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort1)
                ret = True
            End If
            If strTargetPortNo = getPortNoValue(objNetworkSetting.RawPort.PortSettingList(1).PortNo) And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort2 Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort2)
                ret = True
            End If
            If strTargetPortNo = getPortNoValue(objNetworkSetting.RawPort.PortSettingList(2).PortNo) And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort3 Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort3)
                ret = True
            End If
            If strTargetPortNo = getPortNoValue(objNetworkSetting.RawPort.PortSettingList(3).PortNo) And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort4 Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort4)
                ret = True
            End If
            If strTargetPortNo = getPortNoValue(objNetworkSetting.RawPort.PortSettingList(4).PortNo) And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort5 Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort5)
                ret = True
            End If
            If strTargetPortNo = getPortNoValue(objNetworkSetting.RawPort.PortSettingList(5).PortNo) And _
               enuTypeAdminSetting <> GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort6 Then
                objErrorListItem.ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort6)
                ret = True
            End If
            ' True when at least one other slot holds an equal normalized port number.
            Return ret
        End Function
        '指定されたポート番号から比較用のポート番号を返す
        Private Shared Function getPortNoValue(ByVal strPortNo As String) As String
            ' Blank stays blank. Callers check only non-empty targets, so an empty slot normalizes
            ' to "" and can never match one.
            If strPortNo = "" Then Return ""
            ' The pattern accepts only ASCII digits; any other character, such as a sign or space,
            ' sends the value down the verbatim branch. An empty string would also match, which is
            ' why it is handled on the line above.
            If System.Text.RegularExpressions.Regex.Match(strPortNo, "^[0-9]*$").Success Then
                ' Round-tripping through Int64 drops leading zeros: "00515" becomes 515 and then
                ' "515". A digit string larger than Int64.MaxValue makes Convert.ToInt64 throw
                ' OverflowException, which is not caught here.
                Return Convert.ToInt64(strPortNo).ToString
            Else
                ' Non-numeric text is returned unchanged, so it only equals an identical string,
                ' such as "91a" with "91a".
                Return strPortNo
            End If
        End Function
        ''' <summary>
        ''' Checks that the full DNS name, host plus dot plus domain, is at most 253 characters. The
        ''' check runs only when both parts are non-empty. If either is blank, nothing is checked
        ''' and the function returns True with ErrorLists left empty.
        ''' </summary>
        Private Shared Function disCombinationNetworkSetting(ByVal objTcpipGeneral As v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral) As Boolean
            'クリア
            Define.Validater.ErrorLists.Clear()
            Dim ret As Boolean = False
            'Dns_HostName
            If objTcpipGeneral.Dns.HostName <> "" Then
                'Dns_DomainName
                If objTcpipGeneral.Dns.DomainName <> "" Then
                    ' The extra ".".Length counts the dot joining the two parts. Example: a
                    ' 100-character host and a 152-character domain give 253, which passes; a
                    ' 153-character domain gives 254, which fails.
                    If objTcpipGeneral.Dns.HostName.Length + objTcpipGeneral.Dns.DomainName.Length + ".".Length > 253 Then
                        Dim ErrItem As New Define.ErrorListItem
                        ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.TCPIP_GENERAL
                        ErrItem.ErrorItem_TCPIP_GENERAL = Define.Constant.Fixed.TCPIP_GENERAL.Dns_DomainName
                        ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.MaxLength
                        ' The domain item is added first, so on failure ErrorLists holds
                        ' DomainName then HostName, both with MaxLength status.
                        Define.Validater.ErrorLists.Add(ErrItem)
                        ret = True
                    Else
                        'チェックなし
                    End If
                Else
                    'チェックなし
                End If
                ' At this point ret can only have been set by the length failure above, so a
                ' HostName item is added exactly when a DomainName item was, marking both fields.
                If ret Then
                    Dim ErrItem As New Define.ErrorListItem
                    ErrItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.TCPIP_GENERAL
                    ErrItem.ErrorItem_TCPIP_GENERAL = Define.Constant.Fixed.TCPIP_GENERAL.Dns_HostName
                    ErrItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.MaxLength
                    Define.Validater.ErrorLists.Add(ErrItem)

                    ret = True
                End If
            Else
                'チェックなし
            End If
            ' Inverted result: True when the combined name fits or was not checked.
            Return Not ret
        End Function

        ''' <summary>
        ''' Compress Mono Item List
        ''' </summary>
        Public Shared Function GetCompressMonoItemList() As ArrayList
            ' Each call builds a new list. The first argument is the item's value key, and the
            ' second is its display text from CResource.GetResource, looked up by a resource name
            ' that differs from the key, here "CompressMono_Mmr" for "Mmr". The order given is the
            ' order the items appear in.
            Return New ArrayList From {
                New CComboBoxListItem("Mmr", Library.CResource.GetResource("CompressMono_Mmr", "", "")),
                New CComboBoxListItem("Mh", Library.CResource.GetResource("CompressMono_Mh", "", ""))
            }
        End Function

        ''' <summary>
        ''' Compress Jpeg Item List
        ''' </summary>
        Public Shared Function GetCompressJpegItemList() As ArrayList
            ' Ordered Low, Standard, High, each looked up under a "CompressJpeg_" resource name.
            Return New ArrayList From {
                New CComboBoxListItem("Low", Library.CResource.GetResource("CompressJpeg_Low", "", "")),
                New CComboBoxListItem("Standard", Library.CResource.GetResource("CompressJpeg_Standard", "", "")),
                New CComboBoxListItem("High", Library.CResource.GetResource("CompressJpeg_High", "", ""))
            }
        End Function

        ''' <summary>
        ''' Compress CompactPDF Item List
        ''' </summary>
        Public Shared Function GetCompressCompactPDFItemList() As ArrayList
            ' Uses the same High, Standard and Low keys as the JPEG list but in reverse order,
            ' with labels from the "CompactPdfQuality_" resources.
            Return New ArrayList From {
                New CComboBoxListItem("High", Library.CResource.GetResource("CompactPdfQuality_High", "", "")),
                New CComboBoxListItem("Standard", Library.CResource.GetResource("CompactPdfQuality_Standard", "", "")),
                New CComboBoxListItem("Low", Library.CResource.GetResource("CompactPdfQuality_Low", "", ""))
            }
        End Function

        ''' <summary>
        ''' Compact PDF Operation Setting Item List
        ''' </summary>
        Public Shared Function GetCompactPDFOperationSettingItemList() As ArrayList
            ' The value keys "ImageQuality" and "Speed" take their labels from the
            ' "DisplayMethod_" resources, so the key and the resource name do not share a stem.
            Return New ArrayList From {
                New CComboBoxListItem("ImageQuality", Library.CResource.GetResource("DisplayMethod_Quality", "", "")),
                New CComboBoxListItem("Speed", Library.CResource.GetResource("DisplayMethod_Speed", "", ""))
            }
        End Function

        ''' <summary>
        ''' ADF Skew Setting Item List
        ''' </summary>
        Public Shared Function GetADFSkewSettingItemList() As ArrayList
            ' Three values, On, Off and Auto, with labels from the matching "ADFSkewSetting_"
            ' resources.
            Return New ArrayList From {
                New CComboBoxListItem("On", Library.CResource.GetResource("ADFSkewSetting_On", "", "")),
                New CComboBoxListItem("Off", Library.CResource.GetResource("ADFSkewSetting_Off", "", "")),
                New CComboBoxListItem("Auto", Library.CResource.GetResource("ADFSkewSetting_Auto", "", ""))
            }
        End Function

        ''' <summary>
        ''' OCR Setting Item List
        ''' </summary>
        Public Shared Function GetOcrSettingItemList() As ArrayList
            ' Two values, Speed and Precision, labelled from the "OcrSetting_" resources and
            ' returned as a fresh list on every call.
            Return New ArrayList From {
                New CComboBoxListItem("Speed", Library.CResource.GetResource("OcrSetting_Speed", "", "")),
                New CComboBoxListItem("Precision", Library.CResource.GetResource("OcrSetting_Precision", "", ""))
            }
        End Function

    End Class
End Namespace
