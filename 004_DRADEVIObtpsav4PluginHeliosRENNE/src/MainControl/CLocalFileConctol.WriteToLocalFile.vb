' Prepares a device's in-memory settings for a local backup and then writes them to an encrypted
' file. The main data and then the VLAN data are walked in the same order. First, public boxes are
' created for box-destination entries that have no box ID. Next, every surviving entry's edit flag
' becomes CHANGE, and entries flagged ADD are replaced by blank DELETE records that keep only
' their number. Users and two-step tracks flagged ADD are dropped and the rest renumbered from 1.
' Every box added or removed here, including those driven by VLAN entries and users, lives in the
' single DeviceData.DeviceBox.UserBoxList, which getEmptyBoxId reads before each add. After IPsec
' pre-shared keys are cleared, the data is copied into the B01/B02 slots, packed into a backup
' container and saved with the given key.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.ProgressMonitor
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace MainControl
	Partial Public Class CLocalFileConctol

#Region "WriteToLocalFile"
        ''' <summary>
        ''' Mutates _Device in place, so the caller's device object leaves this method already
        ''' normalized. The return value is whatever SaveWithCryptoTo reports. No step is wrapped in
        ''' Try, so an exception from any collection access or from the save escapes to the caller
        ''' instead of producing False. _UserBoxAutoCreate and _BoxNameToUserName only affect the
        ''' private-box creation for authenticated users, and cryptoKey is only handed to the save
        ''' call.
        ''' </summary>
        Public Shared Function WriteToLocalFile(ByVal _Device As DataObjectV719.CDevice, ByVal _DeviceManagementInfo As psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                            ByVal _DataFolderPath As String, ByVal cryptoKey As String, ByVal _UserBoxAutoCreate As Boolean, _
                                            ByVal _BoxNameToUserName As Boolean) As Boolean
            ' Stays False only until the save assigns it near the end; no earlier step writes it.
            Dim ret As Boolean = False

            ' A compulsion box that has a name but no number gets a real public box here. The
            ' plain And evaluates both Length calls, so both strings must be non-null when this
            ' line runs. Example: number "" and name "Inbox" creates a box named "Inbox"; number
            ' "12" skips creation regardless of the name.
            If (_Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationNumber.Length = 0) And _
                            (_Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationName.Length > 0) Then
                ' The new box copies its name and the two conversion/encryption switches from the
                ' compulsion-box setting; every other field keeps the CBoxInfo defaults.
                Dim boxinfo As New CBoxInfo
                boxinfo.ComInf.BoxName = _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationName
                boxinfo.IsGenFormatAutoCnv = _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsGenFormatAutoCnv
                boxinfo.IsSmbEncryption = _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsSmbEncryption
                boxinfo.CreateInf.UserName = "Public"
                ' getEmptyBoxId reads the box list as it is at this moment. Each caller in this
                ' method adds its box right after taking the ID, so later calls see every box
                ' created earlier.
                boxinfo.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                boxinfo.ComInf.BoxAttribute.Attribute = "Public"
                ' Writing the chosen ID back ties the compulsion setting to the box just created,
                ' so the next save does not create it again.
                _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationNumber = boxinfo.BoxID
                _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
            End If

            '使用するSMB情報の設定（SMB暗号化仕様)
            Utility.CAdmin.UpdateSmbData(_Device.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork)

            ' First address pass: only one-touch entries flagged NORMAL or OK are looked at. This
            ' must run before the flag-rewriting pass further down, which turns those same entries
            ' into CHANGE and would hide them from this check.
            For ii As Integer = 0 To _Device.DeviceData.Address.AbbrCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CAbbr = _Device.DeviceData.Address.AbbrCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        ' Entries that do not send to a box need no box, so Exit Select leaves
                        ' them untouched and goes straight to the write-back below.
                        If Not onetouch.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            '何もしない
                            Exit Select
                        End If

                        ' A missing or empty BoxID means the destination box does not exist yet. A
                        ' public box is created with the entry's box name and switches, and its ID
                        ' is stored back on the entry.
                        If onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                            Dim boxinfo As New CBoxInfo
                            boxinfo.ComInf.BoxName = onetouch.SendConfiguration.AddressInfo.BoxMode.Name
                            boxinfo.IsGenFormatAutoCnv = onetouch.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                            boxinfo.IsSmbEncryption = onetouch.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                            boxinfo.CreateInf.UserName = "Public"
                            boxinfo.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                            boxinfo.ComInf.BoxAttribute.Attribute = "Public"
                            ' Storing the ID on the entry is what links the one-touch destination
                            ' to the box added on the next line.
                            onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID = boxinfo.BoxID
                            _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                        End If
                        Exit Select
                    Case Else '3:変更 4:削除
                        '何もしない
                        Exit Select
                End Select
                ' Writes the item back into its slot; in this pass the variable still refers to
                ' the item read above.
                _Device.DeviceData.Address.AbbrCollection.Item(ii) = onetouch
            Next

            ' Same box-creation pass as above, applied to program keys in the main data; box-mode
            ' keys without a BoxID get a new public box in the shared box list.
            For ii As Integer = 0 To _Device.DeviceData.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CProgramKey = _Device.DeviceData.Address.ProgramKeyCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        If Not onetouch.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            '何もしない
                            Exit Select
                        End If

                        ' Same null-or-empty BoxID test as for one-touch entries; a key that
                        ' already has an ID is left alone.
                        If onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                            Dim boxinfo As New CBoxInfo
                            boxinfo.ComInf.BoxName = onetouch.SendConfiguration.AddressInfo.BoxMode.Name
                            boxinfo.IsGenFormatAutoCnv = onetouch.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                            boxinfo.IsSmbEncryption = onetouch.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                            boxinfo.CreateInf.UserName = "Public"
                            boxinfo.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                            boxinfo.ComInf.BoxAttribute.Attribute = "Public"
                            onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID = boxinfo.BoxID
                            _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                        End If
                        Exit Select
                    Case Else '3:変更 4:削除
                        '何もしない
                        Exit Select
                End Select
                ' Write-back mirrors the one-touch loop; the slot keeps the same key object here.
                _Device.DeviceData.Address.ProgramKeyCollection.Item(ii) = onetouch
            Next

            ' Second one-touch pass: NORMAL and OK become CHANGE, and ADD entries are replaced by
            ' an empty object flagged DELETE. Any other flag is left as it is.
            For ii As Integer = 0 To _Device.DeviceData.Address.AbbrCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CAbbr = _Device.DeviceData.Address.AbbrCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        ' Entries that survive also get their SMB data refreshed through
                        ' CAddressSetting.UpdateSmbData before being written back.
                        onetouch.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                        '使用するSMB情報の設定（SMB暗号化仕様)
                        Utility.CAddressSetting.UpdateSmbData(onetouch.SendConfiguration.AddressInfo)
                    ' An ADD entry is swapped for a brand-new CAbbr, so none of its edited content
                    ' survives; only the number is carried over.
                    Case EEditFlag.ADD
                        '新規追加の場合は、OneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        onetouch = New psa.v4.DataObjectV719.Device.Address.CAbbr
                        ' AbbrNo is read from the collection, not from onetouch, because onetouch
                        ' now refers to the fresh empty object.
                        onetouch.AbbrNo = _Device.DeviceData.Address.AbbrCollection.Item(ii).AbbrNo
                        onetouch.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                ' This write-back is required for ADD entries: without it the slot would still
                ' hold the original added entry instead of the DELETE record.
                _Device.DeviceData.Address.AbbrCollection.Item(ii) = onetouch
            Next

            ' Group one-touch entries follow the same rule: NORMAL/OK become CHANGE, and ADD
            ' becomes an empty CGroupAbbr flagged DELETE. There is no SMB refresh step for groups.
            For ii As Integer = 0 To _Device.DeviceData.Address.GroupAbbrCollection.Count - 1 Step 1
                Dim group As psa.v4.DataObjectV719.Device.Address.CGroupAbbr = _Device.DeviceData.Address.GroupAbbrCollection.Item(ii)
                Select Case group.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        group.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    Case EEditFlag.ADD
                        '新規追加の場合は、GroupOneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        group = New psa.v4.DataObjectV719.Device.Address.CGroupAbbr
                        ' GroupAbbrNo comes from the collection item because group was just
                        ' rebound to the new object.
                        group.GroupAbbrNo = _Device.DeviceData.Address.GroupAbbrCollection.Item(ii).GroupAbbrNo
                        group.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                _Device.DeviceData.Address.GroupAbbrCollection.Item(ii) = group
            Next

            ' Program keys in the main data get the same treatment as one-touch entries, including
            ' the SMB refresh for keys that stay.
            For ii As Integer = 0 To _Device.DeviceData.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CProgramKey = _Device.DeviceData.Address.ProgramKeyCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        onetouch.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                        '使用するSMB情報の設定（SMB暗号化仕様)
                        Utility.CAddressSetting.UpdateSmbData(onetouch.SendConfiguration.AddressInfo)
                    Case EEditFlag.ADD
                        '新規追加の場合は、OneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        onetouch = New psa.v4.DataObjectV719.Device.Address.CProgramKey
                        ' KeyNo is the only value copied from the added key into its DELETE
                        ' record.
                        onetouch.KeyNo = _Device.DeviceData.Address.ProgramKeyCollection.Item(ii).KeyNo
                        onetouch.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                _Device.DeviceData.Address.ProgramKeyCollection.Item(ii) = onetouch
            Next

            ' Program page names: existing names become CHANGE, and added ones become an empty
            ' CProgramPageName that keeps only its Index and is flagged DELETE.
            For ii As Integer = 0 To _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1 Step 1
                Dim pagename As psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName = _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(ii)
                Select Case pagename.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        pagename.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    Case EEditFlag.ADD
                        '新規追加の場合は、OneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        pagename = New psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName
                        ' Index is read from the list item since pagename now points at the new
                        ' blank object.
                        pagename.Index = _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(ii).Index
                        pagename.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(ii) = pagename
            Next

            '//0361353: マシン→PC保存時に出力される FileBackupLibrary.xml の内容不正
            '//SubjectSettingListのエントリー初期化する処理を追加
            For ii As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Count - 1
                ' Scan subject settings are edited in place through the list indexer rather than
                ' replaced. Kept entries become CHANGE; added ones are emptied and marked DELETE.
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(ii).EditFlag = EEditFlag.CHANGE
                    ' Besides ClearData, an added subject entry has Entry set to the text "False"
                    ' before it is flagged DELETE. The content, prefix and suffix lists below do
                    ' not set Entry.
                    Case EEditFlag.ADD
                        '新規追加の場合は、SubjectSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(ii).Entry = False.ToString
                        ' ClearData runs after Entry is set; the code relies on ClearData leaving
                        ' Entry as just assigned and on EditFlag being set afterwards.
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(ii).ClearData()
                        ' Flagged last, so the DELETE value is not touched by ClearData.
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(ii).EditFlag = EEditFlag.DELETE
                End Select
            Next
            ' Scan content settings: same in-place CHANGE/DELETE handling as the subject list,
            ' without touching Entry.
            For ii As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Count - 1
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(ii).EditFlag = EEditFlag.CHANGE
                    Case EEditFlag.ADD
                        '新規追加の場合は、ContentSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(ii).ClearData()
                        ' The DELETE flag is set after ClearData so that the cleared entry still
                        ' carries it.
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(ii).EditFlag = EEditFlag.DELETE
                End Select
            Next
            ' Scan prefix settings follow the same in-place rule: keep as CHANGE, or clear and
            ' mark DELETE when added.
            For ii As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(ii).EditFlag = EEditFlag.CHANGE
                    Case EEditFlag.ADD
                        '新規追加の場合は、PrefixSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(ii).ClearData()
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(ii).EditFlag = EEditFlag.DELETE
                End Select
            Next
            ' Scan suffix settings, same rule as the prefix list.
            For ii As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Count - 1
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(ii).EditFlag = EEditFlag.CHANGE
                    Case EEditFlag.ADD
                        '新規追加の場合は、SuffixSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(ii).ClearData()
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(ii).EditFlag = EEditFlag.DELETE
                End Select
            Next

            '使用するSMB情報の設定（SMB暗号化仕様)
            Utility.CAuthSetting.UpdateSmbData(_Device.DeviceData.Authentication.AuthSetting)

            '//認証 （01_認証共通設定を使用）
            _Device.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.CHANGE

            ' The printer job store mode follows the authentication-and-print switch. True writes
            ' "On", and any other value, including False, writes "Off".
            If _Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable = True Then
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "On"
            Else
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "Off"
            End If
            ' Both the server-side flag and the data-search flag are forced to CHANGE
            ' unconditionally, along with the authentication setting itself above.
            _Device.DeviceData.Authentication.AuthSetting.ServerEditFlag = EEditFlag.CHANGE
            _Device.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = EEditFlag.CHANGE

            '認証でボックス操作フラグがDeleteのユーザー情報の退避用
            Dim htDelete As New Hashtable
            ' Paired with htDelete above: both are keyed by a user's AuthNo and hold the user
            ' name. They collect the box operation requested by users that are about to be
            ' dropped.
            Dim htToPublic As New Hashtable

            ' Runs from the last index down so that RemoveAt only shifts users already visited.
            ' Every user flagged ADD is removed, whatever its box operation.
            For ii As Integer = _Device.DeviceData.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim userInfo As DataObjectV719.Device.UserAuth.CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(ii)
                If userInfo.EditFlag = EEditFlag.ADD Then
                    ' "Delete" and "Public" are the only box operations recorded; an added user
                    ' with any other value is removed without touching boxes.
                    If userInfo.AuthUserSetting.BoxOperation = "Delete" Then
                        ' Hashtable.Add throws on a duplicate key, so two added users with the
                        ' same AuthNo would stop the method here.
                        htDelete.Add(userInfo.AuthUserSetting.AuthNo, userInfo.AuthUserSetting.UserName)
                    ElseIf userInfo.AuthUserSetting.BoxOperation = "Public" Then
                        htToPublic.Add(userInfo.AuthUserSetting.AuthNo, userInfo.AuthUserSetting.UserName)
                    End If
                    ' Removal happens after the box operation was recorded, so the AuthNo read
                    ' above is still the pre-renumbering value.
                    _Device.DeviceData.Authentication.UserCollection.RemoveAt(ii)
                End If
            Next

            ' Keyed by BoxID, so a box matched more than once is stored only once and removed
            ' once.
            Dim htForDelete As New Hashtable

            '認証でボックス操作フラグがCreateでボックス情報を作成した場合の退避用
            If htDelete.Count > 0 OrElse htToPublic.Count > 0 Then
                ' A box qualifies when its name equals one of the AuthNo keys recorded above. This
                ' is the same form the auto-create step further down uses when _BoxNameToUserName
                ' is False. Public boxes are never collected.
                For Each box As DataObjectV719.Device.Box.CBoxInfo In _Device.DeviceData.DeviceBox.UserBoxList
                    If htDelete.ContainsKey(box.ComInf.BoxName) Then
                        If Not box.ComInf.BoxAttribute.Attribute = "Public" Then
                            ' Boxes are only gathered here; removal is deferred to the next loop
                            ' so the list is not changed while For Each is enumerating it.
                            htForDelete(box.BoxID) = box
                        End If
                    End If
                Next

                ' Removes each collected box from the shared list by object reference.
                For Each box As DataObjectV719.Device.Box.CBoxInfo In htForDelete.Values
                    _Device.DeviceData.DeviceBox.UserBoxList.Remove(box)
                Next


                ' The loop runs from the end, so a RemoveAt shifts only boxes already passed, and
                ' the replacement added at the end of the list is never reached again.
                For ii As Integer = _Device.DeviceData.DeviceBox.UserBoxList.Count - 1 To 0 Step -1
                    Dim orgBox As DataObjectV719.Device.Box.CBoxInfo = _Device.DeviceData.DeviceBox.UserBoxList.Item(ii)
                    If htToPublic.ContainsKey(orgBox.ComInf.BoxName) Then
                        If Not orgBox.ComInf.BoxAttribute.Attribute = "Public" Then
                            ' The replacement keeps only the name and BoxID of the original; its
                            ' owner and attribute become "Public" and all other fields, such as
                            ' the conversion and SMB switches, take CBoxInfo defaults.
                            Dim newBox As DataObjectV719.Device.Box.CBoxInfo = New DataObjectV719.Device.Box.CBoxInfo
                            newBox.ComInf.BoxName = orgBox.ComInf.BoxName
                            newBox.BoxID = orgBox.BoxID
                            newBox.CreateInf.UserName = "Public"
                            newBox.ComInf.BoxAttribute.Attribute = "Public"
                            _Device.DeviceData.DeviceBox.UserBoxList.RemoveAt(ii)
                            _Device.DeviceData.DeviceBox.UserBoxList.Add(newBox)
                        End If
                    End If
                Next
            End If

            ' Renumbers surviving users 1..n in list order, on both the setting and the counter.
            ' Example: with users numbered 1, 2, 3 and user 2 removed, the remaining two become
            ' "1" and "2". This must follow the hashtable matching, which used the old numbers.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                _Device.DeviceData.Authentication.UserCollection.Item(ii).AuthUserSetting.AuthNo = (ii + 1).ToString
                _Device.DeviceData.Authentication.UserCollection.Item(ii).AuthCounter.AuthNo = (ii + 1).ToString
            Next

            ' Private boxes are created only when auto-create is requested and the authentication
            ' mode is not server-based.
            If (_UserBoxAutoCreate AndAlso _Device.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() = False) Then
                '自動登録の時、ユーザーボックスへの登録処理をする
                For ii As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                    Dim userInfo As DataObjectV719.Device.UserAuth.CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(ii)
                    ' Only users flagged OK get a box. The flag pass below turns OK into CHANGE,
                    ' so this step must come before it.
                    If (userInfo.EditFlag = EEditFlag.OK) Then
                        Dim boxinfo As New CBoxInfo
                        If (_BoxNameToUserName) Then
                            boxinfo.ComInf.BoxName = userInfo.AuthUserSetting.UserName
                        Else
                            ' When boxes are not named after users, the freshly renumbered AuthNo
                            ' becomes the box name, e.g. "1" for the first remaining user.
                            boxinfo.ComInf.BoxName = userInfo.AuthUserSetting.AuthNo
                        End If
                        ' Each private box takes its ID from getEmptyBoxId and is added
                        ' immediately, so the next user's box sees it in the list.
                        boxinfo.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                        boxinfo.CreateInf.UserName = userInfo.AuthUserSetting.UserName
                        boxinfo.ComInf.BoxAttribute.Attribute = "Private"
                        _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                    End If
                Next
            End If
            ' Sets every kept user to CHANGE and fills in device authentication data. Users
            ' flagged anything other than NORMAL, OK or CHANGE keep their flag and are only
            ' written back.
            For ii As Integer = _Device.DeviceData.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim userInfo As DataObjectV719.Device.UserAuth.CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(ii)
                Select Case userInfo.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        userInfo.EditFlag = EEditFlag.CHANGE

                        ''生体認証登録の場合
                        If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric() AndAlso userInfo.UserAuthData.AuthData IsNot Nothing Then
                            ' Biometric data is marked only when the user has a non-empty
                            ' AuthData; the null case is already excluded by the condition above.
                            If userInfo.UserAuthData.AuthData.Length > 0 Then
                                userInfo.UserAuthData.DeviceAuthMethod = "BiometricAuth"
                                userInfo.UserAuthData.BiometricAuthDeviceType = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType

                                ' The user's authentication record takes the renumbered AuthNo, so
                                ' it matches the user setting after the renumbering above.
                                userInfo.UserAuthData.AuthNo = userInfo.AuthUserSetting.AuthNo
                                userInfo.AuthUserSetting.BiometricAuthData = "Exist"
                            End If
                        End If

                        ''カード認証設定の場合
                        If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCard() AndAlso userInfo.UserAuthData.AuthData IsNot Nothing Then
                            ' Card handling runs after the biometric block. If the device reports
                            ' both biometric and card, DeviceAuthMethod ends as "CardAuth".
                            If userInfo.UserAuthData.AuthData.Length > 0 Then
                                userInfo.UserAuthData.DeviceAuthMethod = "CardAuth"
                                ' An existing CardType is kept; only a null or empty one is filled
                                ' from the device-wide card setting.
                                If userInfo.UserAuthData.CardType Is Nothing OrElse userInfo.UserAuthData.CardType.Length = 0 Then
                                    userInfo.UserAuthData.CardType = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                                End If
                                userInfo.UserAuthData.AuthNo = userInfo.AuthUserSetting.AuthNo
                                userInfo.AuthUserSetting.CardAuthData = "Exist"
                            End If
                        End If
                    ' Users flagged otherwise fall through with no change.
                    Case Else '4:削除, 9:未定義
                        '何もしない
                End Select
                ' Writes the user back into the same slot; no users are removed in this loop.
                _Device.DeviceData.Authentication.UserCollection.Item(ii) = userInfo
            Next
            '2段階認証用ID削除
            Dim deleteListTrack As List(Of String) = New List(Of String)
            ' Two-step tracks flagged ADD are removed from the end backwards, and their non-empty
            ' names are kept so users referring to them can be cleared.
            For ii As Integer = _Device.DeviceData.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim trackInfo As DataObjectV719.Device.UserAuth.CTrackInfo = _Device.DeviceData.Authentication.TrackCollection.Item(ii)
                If trackInfo.EditFlag = EEditFlag.ADD Then
                    If trackInfo.TrackSetting.TrackName IsNot Nothing Then
                        If trackInfo.TrackSetting.TrackName.Length > 0 Then
                            ' Only names that are non-null and non-empty are recorded; an added
                            ' track without a name is removed but cleans up no users.
                            deleteListTrack.Add(trackInfo.TrackSetting.TrackName)
                        End If
                    End If
                    ' Removal happens whether or not the track had a name.
                    _Device.DeviceData.Authentication.TrackCollection.RemoveAt(ii)
                End If
            Next
            ' For every removed track name, each user whose TrackName equals it has both TrackName
            ' and TrackID emptied. A user with no TrackName never matches, since String.Equals
            ' returns False for a null argument.
            For Each trackName As String In deleteListTrack
                For ii As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                    If trackName.Equals(_Device.DeviceData.Authentication.UserCollection.Item(ii).AuthUserSetting.TrackName) Then
                        '2段階認証用ID削除のため、使われている全てのユーザーの2段階認証用IDの書き込み停止
                        _Device.DeviceData.Authentication.UserCollection.Item(ii).AuthUserSetting.TrackName = ""
                        ' Emptying the ID together with the name keeps a user from pointing at a
                        ' track that no longer exists.
                        _Device.DeviceData.Authentication.UserCollection.Item(ii).AuthUserSetting.TrackID = ""
                    End If
                Next
            Next
            ' Remaining tracks become CHANGE; other flags are left alone.
            For ii As Integer = _Device.DeviceData.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim trackInfo As DataObjectV719.Device.UserAuth.CTrackInfo = _Device.DeviceData.Authentication.TrackCollection.Item(ii)
                Select Case trackInfo.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        trackInfo.EditFlag = EEditFlag.CHANGE
                    Case Else ' 4:削除/9:未定義
                        '何もしない
                End Select
                _Device.DeviceData.Authentication.TrackCollection.Item(ii) = trackInfo
            Next
            ' Remaining tracks are renumbered 1..n in list order on both the setting and the
            ' counter, mirroring the user renumbering.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.TrackCollection.Count - 1 Step 1
                _Device.DeviceData.Authentication.TrackCollection.Item(ii).TrackSetting.TrackID = (ii + 1).ToString
                _Device.DeviceData.Authentication.TrackCollection.Item(ii).TrackCounter.TrackID = (ii + 1).ToString
            Next
            ' VLAN pass. Address entries are read from DeviceDataVLAN, but any new public box is
            ' added to DeviceData.DeviceBox.UserBoxList, the same list used by the main data.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Address.AbbrCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CAbbr = _Device.DeviceDataVLAN.Address.AbbrCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        If Not onetouch.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            '何もしない
                            Exit Select
                        End If

                        If onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                            Dim boxinfo As New CBoxInfo
                            boxinfo.ComInf.BoxName = onetouch.SendConfiguration.AddressInfo.BoxMode.Name
                            boxinfo.IsGenFormatAutoCnv = onetouch.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                            boxinfo.IsSmbEncryption = onetouch.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                            boxinfo.CreateInf.UserName = "Public"
                            ' The ID is taken from the main box list, so it also accounts for
                            ' boxes created by the main-data passes above.
                            boxinfo.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                            boxinfo.ComInf.BoxAttribute.Attribute = "Public"
                            onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID = boxinfo.BoxID
                            _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                        End If
                        Exit Select
                    Case Else '3:変更 4:削除
                        '何もしない
                        Exit Select
                End Select
                ' Writes the one-touch entry back into the VLAN collection.
                _Device.DeviceDataVLAN.Address.AbbrCollection.Item(ii) = onetouch
            Next

            ' VLAN program keys in Box mode without a BoxID also get public boxes in the shared
            ' main box list.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CProgramKey = _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        If Not onetouch.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            '何もしない
                            Exit Select
                        End If

                        If onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                            Dim boxinfo As New CBoxInfo
                            boxinfo.ComInf.BoxName = onetouch.SendConfiguration.AddressInfo.BoxMode.Name
                            boxinfo.IsGenFormatAutoCnv = onetouch.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                            boxinfo.IsSmbEncryption = onetouch.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                            boxinfo.CreateInf.UserName = "Public"
                            ' Again the main box list is both searched for an ID and extended.
                            boxinfo.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                            boxinfo.ComInf.BoxAttribute.Attribute = "Public"
                            onetouch.SendConfiguration.AddressInfo.BoxMode.BoxID = boxinfo.BoxID
                            _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                        End If
                        Exit Select
                    Case Else '3:変更 4:削除
                        '何もしない
                        Exit Select
                End Select
                _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(ii) = onetouch
            Next
            ' VLAN one-touch flags: NORMAL/OK become CHANGE with an SMB refresh, and ADD becomes
            ' an empty DELETE record that keeps its AbbrNo.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Address.AbbrCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CAbbr = _Device.DeviceDataVLAN.Address.AbbrCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        onetouch.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                        '使用するSMB情報の設定（SMB暗号化仕様)
                        Utility.CAddressSetting.UpdateSmbData(onetouch.SendConfiguration.AddressInfo)
                    Case EEditFlag.ADD
                        '新規追加の場合は、OneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        onetouch = New psa.v4.DataObjectV719.Device.Address.CAbbr
                        ' AbbrNo comes from the VLAN collection item because onetouch now holds
                        ' the new empty object.
                        onetouch.AbbrNo = _Device.DeviceDataVLAN.Address.AbbrCollection.Item(ii).AbbrNo
                        onetouch.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                _Device.DeviceDataVLAN.Address.AbbrCollection.Item(ii) = onetouch
            Next

            ' VLAN groups: same CHANGE/DELETE rule as the main groups.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Count - 1 Step 1
                Dim group As psa.v4.DataObjectV719.Device.Address.CGroupAbbr = _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Item(ii)
                Select Case group.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        group.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    Case EEditFlag.ADD
                        '新規追加の場合は、GroupOneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        group = New psa.v4.DataObjectV719.Device.Address.CGroupAbbr
                        group.GroupAbbrNo = _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Item(ii).GroupAbbrNo
                        group.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Item(ii) = group
            Next

            ' VLAN program keys: same CHANGE/DELETE rule and SMB refresh as the main program keys.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim onetouch As psa.v4.DataObjectV719.Device.Address.CProgramKey = _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(ii)
                Select Case onetouch.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        onetouch.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                        '使用するSMB情報の設定（SMB暗号化仕様)
                        Utility.CAddressSetting.UpdateSmbData(onetouch.SendConfiguration.AddressInfo)
                    Case EEditFlag.ADD
                        '新規追加の場合は、OneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        onetouch = New psa.v4.DataObjectV719.Device.Address.CProgramKey
                        onetouch.KeyNo = _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(ii).KeyNo
                        onetouch.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(ii) = onetouch
            Next

            ' VLAN program page names: kept names become CHANGE, added ones are replaced by DELETE
            ' records that keep their Index.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1 Step 1
                Dim pagename As psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName = _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(ii)
                Select Case pagename.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK
                        pagename.EditFlag = CType(EEditFlag.CHANGE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    Case EEditFlag.ADD
                        '新規追加の場合は、OneTouchSettingは未設定されていると思われるため
                        'このタイミングで設定する。
                        pagename = New psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName
                        pagename.Index = _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(ii).Index
                        pagename.EditFlag = CType(EEditFlag.DELETE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                End Select
                _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(ii) = pagename
            Next
            '使用するSMB情報の設定（SMB暗号化仕様)
            Utility.CAuthSetting.UpdateSmbData(_Device.DeviceDataVLAN.Authentication.AuthSetting)

            '認証 （01_認証共通設定を使用）
            _Device.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = EEditFlag.CHANGE
            ' As in the main data, "On" or "Off" follows the VLAN authentication-and-print switch,
            ' and the VLAN flags below are forced to CHANGE.
            If _Device.DeviceDataVLAN.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable = True Then
                _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "On"
            Else
                _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "Off"
            End If
            _Device.DeviceDataVLAN.Authentication.AuthSetting.ServerEditFlag = EEditFlag.CHANGE
            _Device.DeviceDataVLAN.Authentication.AuthSetting.AuthDataSearch.EditFlag = EEditFlag.CHANGE

            '認証でボックス操作フラグがDeleteのユーザー情報の退避用
            Dim htDeleteVLAN As New Hashtable
            Dim htToPublicVLAN As New Hashtable

            ' Added VLAN users are dropped from the end backwards after recording "Delete" or
            ' "Public" box operations; a duplicate AuthNo makes Hashtable.Add throw.
            For ii As Integer = _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim userInfo As DataObjectV719.Device.UserAuth.CUserInfo = _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii)
                If userInfo.EditFlag = EEditFlag.ADD Then
                    If userInfo.AuthUserSetting.BoxOperation = "Delete" Then
                        htDeleteVLAN.Add(userInfo.AuthUserSetting.AuthNo, userInfo.AuthUserSetting.UserName)
                    ElseIf userInfo.AuthUserSetting.BoxOperation = "Public" Then
                        htToPublicVLAN.Add(userInfo.AuthUserSetting.AuthNo, userInfo.AuthUserSetting.UserName)
                    End If
                    _Device.DeviceDataVLAN.Authentication.UserCollection.RemoveAt(ii)
                End If
            Next

            ' The VLAN box cleanup works on DeviceData.DeviceBox.UserBoxList, so VLAN users can
            ' remove or convert boxes created for the main data whenever their AuthNo keys match
            ' box names.
            Dim htForDeleteVLAN As New Hashtable

            '認証でボックス操作フラグがCreateでボックス情報を作成した場合の退避用
            If htDeleteVLAN.Count > 0 OrElse htToPublicVLAN.Count > 0 Then
                ' Non-public boxes whose name matches a recorded VLAN AuthNo are collected by
                ' BoxID, then removed in the next loop.
                For Each box As DataObjectV719.Device.Box.CBoxInfo In _Device.DeviceData.DeviceBox.UserBoxList
                    If htDeleteVLAN.ContainsKey(box.ComInf.BoxName) Then
                        If Not box.ComInf.BoxAttribute.Attribute = "Public" Then
                            htForDeleteVLAN(box.BoxID) = box
                        End If
                    End If
                Next

                For Each box As DataObjectV719.Device.Box.CBoxInfo In htForDeleteVLAN.Values
                    ' Removal is deferred until enumeration of the list has finished.
                    _Device.DeviceData.DeviceBox.UserBoxList.Remove(box)
                Next


                ' Walks the shared box list backwards; matching non-public boxes are replaced by
                ' public boxes that keep only name and ID and are appended at the end, where the
                ' backward walk does not reach them again.
                For ii As Integer = _Device.DeviceData.DeviceBox.UserBoxList.Count - 1 To 0 Step -1
                    Dim orgBox As DataObjectV719.Device.Box.CBoxInfo = _Device.DeviceData.DeviceBox.UserBoxList.Item(ii)
                    If htToPublicVLAN.ContainsKey(orgBox.ComInf.BoxName) Then
                        If Not orgBox.ComInf.BoxAttribute.Attribute = "Public" Then
                            Dim newBox As DataObjectV719.Device.Box.CBoxInfo = New DataObjectV719.Device.Box.CBoxInfo
                            newBox.ComInf.BoxName = orgBox.ComInf.BoxName
                            newBox.BoxID = orgBox.BoxID
                            newBox.CreateInf.UserName = "Public"
                            newBox.ComInf.BoxAttribute.Attribute = "Public"
                            _Device.DeviceData.DeviceBox.UserBoxList.RemoveAt(ii)
                            _Device.DeviceData.DeviceBox.UserBoxList.Add(newBox)
                        End If
                    End If
                Next
            End If

            ' VLAN users are renumbered 1..n after removal, on both setting and counter.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 Step 1
                _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii).AuthUserSetting.AuthNo = (ii + 1).ToString
                _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii).AuthCounter.AuthNo = (ii + 1).ToString
            Next

            ' VLAN auto-create depends on the VLAN authentication mode, but the boxes go into the
            ' main box list.
            If (_UserBoxAutoCreate AndAlso _Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() = False) Then
                '自動登録の時、ユーザーボックスへの登録処理をする
                For ii As Integer = 0 To _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 Step 1
                    Dim userInfo As DataObjectV719.Device.UserAuth.CUserInfo = _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii)
                    If (userInfo.EditFlag = EEditFlag.OK) Then
                        Dim boxinfo As New CBoxInfo
                        If (_BoxNameToUserName) Then
                            boxinfo.ComInf.BoxName = userInfo.AuthUserSetting.UserName
                        Else
                            boxinfo.ComInf.BoxName = userInfo.AuthUserSetting.AuthNo
                        End If
                        ' The ID comes from the main box list, which by now also holds every box
                        ' created earlier in this method.
                        boxinfo.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                        boxinfo.CreateInf.UserName = userInfo.AuthUserSetting.UserName
                        boxinfo.ComInf.BoxAttribute.Attribute = "Private"
                        _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                    End If
                Next
            End If
            ' VLAN users: NORMAL, OK and CHANGE become CHANGE, and biometric or card data is
            ' marked using the VLAN device settings.
            For ii As Integer = _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim userInfo As DataObjectV719.Device.UserAuth.CUserInfo = _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii)
                Select Case userInfo.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        userInfo.EditFlag = EEditFlag.CHANGE

                        ''生体認証登録の場合
                        If _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric() AndAlso userInfo.UserAuthData.AuthData IsNot Nothing Then
                            ' Only a non-empty AuthData marks biometric data; the renumbered
                            ' AuthNo is copied to the authentication record.
                            If userInfo.UserAuthData.AuthData.Length > 0 Then
                                userInfo.UserAuthData.DeviceAuthMethod = "BiometricAuth"
                                userInfo.UserAuthData.BiometricAuthDeviceType = _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType

                                userInfo.UserAuthData.AuthNo = userInfo.AuthUserSetting.AuthNo
                                userInfo.AuthUserSetting.BiometricAuthData = "Exist"
                            End If
                        End If

                        ''カード認証設定の場合
                        If _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCard() AndAlso userInfo.UserAuthData.AuthData IsNot Nothing Then
                            If userInfo.UserAuthData.AuthData.Length > 0 Then
                                userInfo.UserAuthData.DeviceAuthMethod = "CardAuth"
                                ' The VLAN device's CardType fills only a missing value; if both
                                ' biometric and card apply, card wins because it runs second.
                                If userInfo.UserAuthData.CardType Is Nothing OrElse userInfo.UserAuthData.CardType.Length = 0 Then
                                    userInfo.UserAuthData.CardType = _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                                End If
                                userInfo.UserAuthData.AuthNo = userInfo.AuthUserSetting.AuthNo
                                userInfo.AuthUserSetting.CardAuthData = "Exist"
                            End If
                        End If
                    Case Else '4:削除, 9:未定義
                        '何もしない
                End Select
                _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii) = userInfo
            Next
            '2段階認証用ID削除
            Dim deleteListTrackVLAN As List(Of String) = New List(Of String)
            ' Added VLAN tracks are removed, keeping non-empty names for the user cleanup that
            ' follows.
            For ii As Integer = _Device.DeviceDataVLAN.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim trackInfo As DataObjectV719.Device.UserAuth.CTrackInfo = _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(ii)
                If trackInfo.EditFlag = EEditFlag.ADD Then
                    If trackInfo.TrackSetting.TrackName IsNot Nothing Then
                        If trackInfo.TrackSetting.TrackName.Length > 0 Then
                            deleteListTrackVLAN.Add(trackInfo.TrackSetting.TrackName)
                        End If
                    End If
                    _Device.DeviceDataVLAN.Authentication.TrackCollection.RemoveAt(ii)
                End If
            Next
            ' VLAN users referring to a removed track have TrackName and TrackID emptied.
            For Each trackName As String In deleteListTrackVLAN
                For ii As Integer = 0 To _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 Step 1
                    If trackName.Equals(_Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii).AuthUserSetting.TrackName) Then
                        '2段階認証用ID削除のため、使われている全てのユーザーの2段階認証用IDの書き込み停止
                        _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii).AuthUserSetting.TrackName = ""
                        _Device.DeviceDataVLAN.Authentication.UserCollection.Item(ii).AuthUserSetting.TrackID = ""
                    End If
                Next
            Next
            ' Remaining VLAN tracks become CHANGE.
            For ii As Integer = _Device.DeviceDataVLAN.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim trackInfo As DataObjectV719.Device.UserAuth.CTrackInfo = _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(ii)
                Select Case trackInfo.EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        trackInfo.EditFlag = EEditFlag.CHANGE
                    Case Else ' 4:削除/9:未定義
                        '何もしない
                End Select
                _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(ii) = trackInfo
            Next
            ' Remaining VLAN tracks are renumbered 1..n on both setting and counter.
            For ii As Integer = 0 To _Device.DeviceDataVLAN.Authentication.TrackCollection.Count - 1 Step 1
                _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(ii).TrackSetting.TrackID = (ii + 1).ToString
                _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(ii).TrackCounter.TrackID = (ii + 1).ToString
            Next
            ' Authentication server entries in the main data: kept ones become CHANGE and are
            ' marked as entries; added ones are replaced by a new object that keeps only Index,
            ' with IsEntryInfo False and DELETE.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
                Select Case _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Item(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Item(ii).EditFlag = EEditFlag.CHANGE
                        ' IsEntryInfo True goes with CHANGE here, while DELETE records get False.
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Item(ii).IsEntryInfo = True
                    Case EEditFlag.ADD
                        ' The old item is held in a temporary only to read its Index before the
                        ' slot is overwritten.
                        Dim tmpAuthenticationServerInfo As CAuthenticationServerInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Item(ii)
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Item(ii) = New CAuthenticationServerInfo With {.Index = tmpAuthenticationServerInfo.Index, .IsEntryInfo = False, .EditFlag = EEditFlag.DELETE}
                End Select
            Next
            ' Server groups follow the same rule: keep as CHANGE with IsEntryInfo True, or replace
            ' an added one by an Index-only DELETE record.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Count - 1
                Select Case _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(ii).EditFlag = EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(ii).IsEntryInfo = True
                    Case EEditFlag.ADD
                        Dim tmpServerGroupInfo As CServerGroupInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(ii)
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(ii) = New CServerGroupInfo With {.Index = tmpServerGroupInfo.Index, .IsEntryInfo = False, .EditFlag = EEditFlag.DELETE}
                End Select
            Next
            ' Same CHANGE/DELETE rule for the Icc server group list.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Count - 1
                Select Case _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Item(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Item(ii).EditFlag = EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Item(ii).IsEntryInfo = True
                    Case EEditFlag.ADD
                        Dim tmpIccServerGroupInfo As CIccServerGroupInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Item(ii)
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Item(ii) = New CIccServerGroupInfo With {.Index = tmpIccServerGroupInfo.Index, .IsEntryInfo = False, .EditFlag = EEditFlag.DELETE}
                End Select
            Next
            ' Same rule for the Icc server-group server entries.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Count - 1
                Select Case _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(ii).EditFlag = EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(ii).IsEntryInfo = True
                    Case EEditFlag.ADD
                        Dim tmpIccServerGroupServerInfo As CIccServerGroupServerInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(ii)
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(ii) = New CIccServerGroupServerInfo With {.Index = tmpIccServerGroupServerInfo.Index, .IsEntryInfo = False, .EditFlag = EEditFlag.DELETE}
                End Select
            Next
            ' Same rule for the simple server groups.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Count - 1
                Select Case _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(ii).EditFlag = EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(ii).IsEntryInfo = True
                    Case EEditFlag.ADD
                        Dim tmpSimpleServerGroupInfo As CSimpleServerGroupInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(ii)
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(ii) = New CSimpleServerGroupInfo With {.Index = tmpSimpleServerGroupInfo.Index, .IsEntryInfo = False, .EditFlag = EEditFlag.DELETE}
                End Select
            Next
            ' Same rule for the simple server-group server entries, the last of the server lists
            ' handled.
            For ii As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Count - 1
                Select Case _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(ii).EditFlag
                    Case EEditFlag.NORMAL, EEditFlag.OK, EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(ii).EditFlag = EEditFlag.CHANGE
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(ii).IsEntryInfo = True
                    Case EEditFlag.ADD
                        Dim tmpSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(ii)
                        _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(ii) = New CSimpleServerGroupServerInfo With {.Index = tmpSimpleServerGroupServerInfo.Index, .IsEntryInfo = False, .EditFlag = EEditFlag.DELETE}
                End Select
            Next
            '020-046：IPsecパスワード情報設定値
            For inx As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count - 1 Step 1
                ' All three forms of each pre-shared key are emptied before the copies and the
                ' backup container below are made from the device, so they hold these keys empty.
                ' An empty PfsInfoList skips the loop.
                _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(inx).PreSharedKey = String.Empty
                _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(inx).PreSharedKeyHex = String.Empty
                _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(inx).PreSharedKeyString = String.Empty
            Next
            '020-046：IPsecパスワード情報設定値

            _Device.DeviceDataB01 = _Device.DeviceData.Copy
            ' Together with the line above, the B01 and B02 slots and their VLAN counterparts are
            ' each filled from Copy of the prepared data, after every normalization step above.
            _Device.DeviceDataB02 = _Device.DeviceData.Copy
            _Device.DeviceDataB01VLAN = _Device.DeviceDataVLAN.Copy
            _Device.DeviceDataB02VLAN = _Device.DeviceDataVLAN.Copy
            ' The container is built from the converted management info and the whole device,
            ' including the copies just made.
            Dim mdata As psa.v4.BackupV719.CCommonBackupContainer = BackupV719.CBackupDataFactory.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), _Device)
            ' The path is plain concatenation, so _DataFolderPath must already end with a
            ' directory separator. For example, "C:\data\" plus "dev.bak" gives "C:\data\dev.bak".
            Dim fpath As String = _DataFolderPath & _DeviceManagementInfo.LocalFileName
            ' The save encrypts with cryptoKey and its result becomes the method's return value.
            ret = BackupV719.CBackupDataFactory.SaveWithCryptoTo(mdata, fpath, cryptoKey)
            ' Setting the ByVal parameter to Nothing drops only this method's reference; the
            ' caller's variable still refers to the same device object.
            _Device = Nothing
            ' Forces a collection of every generation from 0 up to GC.MaxGeneration, one call per
            ' generation.
            For i As Integer = 0 To System.GC.MaxGeneration Step 1
                System.GC.Collect(i)
            Next

            ' Returns the save result; a failure before this point surfaces as an exception, not
            ' as False.
            Return ret

        End Function
#End Region

	End Class

End Namespace
