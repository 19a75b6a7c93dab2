' Turns one device's edited in-memory settings into an encrypted local backup file. The single
' method handles the main data set first and then the VLAN data set, in the same fixed order. It
' creates public boxes that mail-receive and Box-mode address entries need but have no ID for yet.
' It then moves each collection's edit flags to their write state: Null or Entry becomes Update,
' and Delete becomes either a cleared placeholder or a removal. Deleted users and tracks are
' dropped, the rest are renumbered from 1, and private boxes can be created for newly entered
' users; both data sets share the one box list in DeviceData. The result is copied into the B01
' and B02 slots, saved through a backup container with the given key, and followed by a forced
' garbage collection.
Imports DRADEVIO.bt.psa.v4.BackupV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement


Namespace MainControl

    Partial Public Class CLocalFileConctol
        ''' <summary>
        ''' 指定されたパスにLocalFileを作成する
        ''' </summary>
        ''' <returns>
        ''' True : 作成成功
        ''' False : 作成失敗
        ''' </returns>
        ''' <remarks></remarks>
        Public Shared Function WriteToLocalFile(ByVal _Device As CDevice, ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DataFolderPath As String, ByVal cryptoKey As String, ByVal _UserBoxAutoCreate As Boolean, ByVal _BoxNameToUserName As Boolean) As Boolean

            ' Second reference to the same device object. It is used below for the IsSparrowDevice
            ' and IsSparrowBKDevice checks and is the object passed to CreateBackupContainer. It
            ' keeps pointing at the device after the _Device parameter is set to Nothing near the
            ' end.
            Dim CORType As CDevice = _Device    'Added 2011/01/25 Sol_B_0102対応

            'Added 2011.11.28 SPR対応 Start
            If _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationNumber.Length = 0 And _
               _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationName.Length > 0 Then
                'デフォルト登録JOBボックスはあるが未登録 
                Dim box As New CBoxInfo
                ' Reached only when the mail-receive compulsion box has a designation name but an
                ' empty designation number, meaning the named box has not been registered yet. A
                ' public box is built from the compulsion box's name, format-conversion and
                ' SMB-encryption settings.
                box.ComInf.BoxName = _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationName
                box.IsGenFormatAutoCnv = _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsGenFormatAutoCnv
                box.IsSmbEncryption = _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsSmbEncryption
                box.CreateInf.UserName = "Public"
                ' getEmptyBoxId is given the box list as it stands now. Because each new box is
                ' added to that list right after its ID is taken, every later call in this method
                ' sees the boxes created before it.
                box.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                box.ComInf.BoxAttribute.Attribute = "Public"

                ' The new ID is written back as the designation number, so on the next run the
                ' Length = 0 test fails and no second box is created.
                _Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationNumber = box.BoxID
                _Device.DeviceData.DeviceBox.UserBoxList.Add(box)
            End If
            'Added 2011.11.28 SPR対応 End


            Utility.CAdmin.UpdateSmbData(_Device.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork)
            ' First pass over the main abbreviations: it only creates missing boxes. It must run
            ' before the flag pass below, because that pass turns Null and Entry into Update and
            ' this pass acts only on Null and Entry.
            For i As Integer = 0 To _Device.DeviceData.Address.AbbrCollection.Count - 1 Step 1
                Dim abbr As Address.CAbbr = _Device.DeviceData.Address.AbbrCollection.Item(i)
                ' Entries flagged Update, Delete or Clear are left untouched here, even if they
                ' are in Box mode without a box ID.
                Select Case abbr.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        If abbr.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            ' A BoxID of Nothing and a BoxID of "" are both treated as "no box
                            ' yet". The OrElse keeps Equals from being called on Nothing.
                            If abbr.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse abbr.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                                Dim box As New CBoxInfo
                                box.ComInf.BoxName = abbr.SendConfiguration.AddressInfo.BoxMode.Name
                                box.IsGenFormatAutoCnv = abbr.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                                box.IsSmbEncryption = abbr.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                                box.CreateInf.UserName = "Public"
                                ' Each Box-mode entry without an ID gets its own new public box.
                                ' Two entries with the same BoxMode.Name therefore get two boxes
                                ' with different IDs.
                                box.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                                box.ComInf.BoxAttribute.Attribute = "Public"
                                ' Linking the entry to the new box by its ID is what ties the
                                ' address to the box in the saved data.
                                abbr.SendConfiguration.AddressInfo.BoxMode.BoxID = box.BoxID
                                _Device.DeviceData.DeviceBox.UserBoxList.Add(box)
                            End If
                        End If
                    Case Else
                End Select
                ' The item is stored back into the collection at the same index, so any change
                ' made on the local variable is kept in the list.
                _Device.DeviceData.Address.AbbrCollection.Item(i) = abbr
            Next

            ' Same box-creation pass for program keys, with the same Null/Entry filter and the
            ' same empty-ID test. It also has to come before the program-key flag pass further
            ' down.
            For i As Integer = 0 To _Device.DeviceData.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim prog As Address.CProgramKey = _Device.DeviceData.Address.ProgramKeyCollection.Item(i)
                Select Case prog.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        If prog.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            If prog.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse prog.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                                Dim box As New CBoxInfo
                                box.ComInf.BoxName = prog.SendConfiguration.AddressInfo.BoxMode.Name
                                box.IsGenFormatAutoCnv = prog.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                                box.IsSmbEncryption = prog.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                                box.CreateInf.UserName = "Public"
                                box.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                                box.ComInf.BoxAttribute.Attribute = "Public"
                                prog.SendConfiguration.AddressInfo.BoxMode.BoxID = box.BoxID
                                _Device.DeviceData.DeviceBox.UserBoxList.Add(box)
                            End If
                        End If
                    Case Else
                End Select
                _Device.DeviceData.Address.ProgramKeyCollection.Item(i) = prog
            Next

            ' Flag pass for the main abbreviations. Null and Entry become Update, and their
            ' address info goes through CAddressSetting.UpdateSmbData; entries already Update or
            ' Clear pass through unchanged.
            For i As Integer = 0 To _Device.DeviceData.Address.AbbrCollection.Count - 1 Step 1
                Dim Abbr As Address.CAbbr = _Device.DeviceData.Address.AbbrCollection.Item(i)
                Select Case Abbr.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        Abbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        Utility.CAddressSetting.UpdateSmbData(Abbr.SendConfiguration.AddressInfo)
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' A deleted abbreviation is replaced by a fresh CAbbr that carries only
                        ' its AbbrNo and the Clear flag. Every other field takes the new object's
                        ' defaults, so the slot is written out empty rather than dropped, and the
                        ' numbering stays intact.
                        Abbr = New Address.CAbbr() With {.AbbrNo = Abbr.AbbrNo, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                ' Writing the item back is required: in the Delete branch Abbr now points at a new
                ' object that the collection does not hold yet.
                _Device.DeviceData.Address.AbbrCollection.Item(i) = Abbr
            Next
            ' Group abbreviations follow the same flag rules. They have no send configuration, so
            ' there is no box creation and no SMB update.
            For i As Integer = 0 To _Device.DeviceData.Address.GroupAbbrCollection.Count - 1 Step 1
                Dim groupAbbr As Address.CGroupAbbr = _Device.DeviceData.Address.GroupAbbrCollection.Item(i)
                Select Case groupAbbr.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        groupAbbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' Deleted group entries keep only GroupAbbrNo and the Clear flag, the same
                        ' as abbreviations.
                        groupAbbr = New Address.CGroupAbbr() With {.GroupAbbrNo = groupAbbr.GroupAbbrNo, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                _Device.DeviceData.Address.GroupAbbrCollection.Item(i) = groupAbbr
            Next

            ' Flag pass for program keys; this must come after the box-creation pass at the top.
            ' Null and Entry become Update, and their address info is passed to UpdateSmbData.
            For i As Integer = 0 To _Device.DeviceData.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim prog As Address.CProgramKey = _Device.DeviceData.Address.ProgramKeyCollection.Item(i)
                Select Case prog.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        prog.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        Utility.CAddressSetting.UpdateSmbData(prog.SendConfiguration.AddressInfo)
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' A deleted program key becomes a blank CProgramKey holding only KeyNo and
                        ' the Clear flag.
                        prog = New Address.CProgramKey() With {.KeyNo = prog.KeyNo, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                _Device.DeviceData.Address.ProgramKeyCollection.Item(i) = prog
            Next

            ' Program page names use the same rules, and a Delete becomes a blank entry that keeps
            ' only its Index.
            For i As Integer = 0 To _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1 Step 1
                Dim pName As Address.Parameter.CProgramPageName = _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(i)
                Select Case pName.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        pName.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' The replacement keeps only Index. Any name text the page had is gone
                        ' from the saved data.
                        pName = New Address.Parameter.CProgramPageName() With {.Index = pName.Index, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(i) = pName
            Next

            ' The scan subject, content, prefix and suffix lists are changed in place through the
            ' index rather than replaced. A Delete here calls ClearData on the existing item
            ' instead of building a new object.
            For i As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Count - 1 Step 1
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' For subject settings only, the Entry property is also set to the string
                        ' "False" (Boolean.FalseString) before the data is cleared and the flag
                        ' becomes Clear.
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).Entry = Boolean.FalseString
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).ClearData()
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
            Next

            ' Content settings: Null or Entry becomes Update, and Delete means ClearData followed
            ' by the Clear flag.
            For i As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Count - 1 Step 1
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i).EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i).ClearData()
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
            Next

            ' Prefix settings follow the same Update or ClearData-and-Clear rule as the content
            ' settings.
            For i As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1 Step 1
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i).EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i).ClearData()
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
            Next

            ' Suffix settings follow the same rule. After this loop every scan list item is either
            ' Update, Clear, or left at whatever other flag it already had.
            For i As Integer = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Count - 1 Step 1
                Select Case _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i).EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i).ClearData()
                        _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i).EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
            Next

            ' The authentication settings are sent through CAuthSetting.UpdateSmbData first.
            Utility.CAuthSetting.UpdateSmbData(_Device.DeviceData.Authentication.AuthSetting)
            ' The auth setting is marked Update whatever its previous flag was. In the block that
            ' follows, PrinterJobStoreMode is set to "On" or "Off" to match IsAuthAndPrintEnable.
            _Device.DeviceData.Authentication.AuthSetting.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update

            'DPC対応
            If _Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable Then
                'On
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "On"
            Else
                'Off
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "Off"
            End If

            ' ServerEditFlag, and AuthDataSearch's flag just below, are also forced to Update
            ' unconditionally, so these sections are always written.
            _Device.DeviceData.Authentication.AuthSetting.ServerEditFlag = Device.Common.CEnumDefine.EEditFlag.Update

            'Added 2011/08/23 仕様変更 Start
            _Device.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
            'Added 2011/08/23 仕様変更 End

            'Add v1.0.9.0 2016/1/9 Start
            Dim DeleteName As New Hashtable()
            ' Both tables map a deleted user's AuthNo to that user's UserName. DeleteName collects
            ' users whose boxes are to be removed, and PubliccName collects users whose boxes are
            ' to be turned public.
            Dim PubliccName As New Hashtable()
            ' The loop runs backward because items are removed with RemoveAt. Going forward would
            ' shift the next user into the removed index and skip it.
            For i As Integer = _Device.DeviceData.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim boxuser As Device.UserAuth.CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(i)
                If boxuser.EditFlag = Device.Common.CEnumDefine.EEditFlag.Delete Then
                    If boxuser.AuthUserSetting.BoxOperation = "Delete" Then
                        ' Hashtable.Add throws ArgumentException on a repeated key. Two deleted
                        ' users with the same AuthNo and the same BoxOperation would therefore
                        ' stop the method here.
                        DeleteName.Add(boxuser.AuthUserSetting.AuthNo, boxuser.AuthUserSetting.UserName)
                    ElseIf boxuser.AuthUserSetting.BoxOperation = "Public" Then
                        PubliccName.Add(boxuser.AuthUserSetting.AuthNo, boxuser.AuthUserSetting.UserName)
                    End If
                    ' Every user flagged Delete is removed, whatever its BoxOperation is. For
                    ' BoxOperation values other than "Delete" and "Public", the user's boxes are
                    ' left as they are.
                    _Device.DeviceData.Authentication.UserCollection.RemoveAt(i)
                End If
            Next
            'Add v1.0.9.0 2016/1/9 End

            'Add v1.0.9.0 2016/1/9 Start
            Dim AttributeNameBox As New Hashtable()
            ' Box matching compares each box's BoxName with the table keys, which are AuthNo
            ' values and not user names. Only boxes named after the deleted user's number match;
            ' boxes already marked Public are never touched.
            If DeleteName.Count > 0 OrElse PubliccName.Count > 0 Then
                For Each preDeleteBox As CBoxInfo In _Device.DeviceData.DeviceBox.UserBoxList
                    If DeleteName.ContainsKey(preDeleteBox.ComInf.BoxName) AndAlso Not (preDeleteBox.ComInf.BoxAttribute.Attribute = "Public") Then
                        ' Matching boxes are collected first, keyed by BoxID so each box is held
                        ' once. Removing them while a For Each runs over the same list would break
                        ' the enumeration.
                        AttributeNameBox(preDeleteBox.BoxID) = preDeleteBox
                    End If
                Next

                ' Remove takes out the first list item equal to each collected box. Boxes not
                ' collected stay in their current order.
                For Each boxInfo As CBoxInfo In AttributeNameBox.Values
                    _Device.DeviceData.DeviceBox.UserBoxList.Remove(boxInfo)
                Next
                ' The loop runs backward and swaps a matched box by RemoveAt followed by Add. The
                ' replacement lands at the end, beyond the indices still to visit, so it is not
                ' examined again. With five boxes and a match at index 3, the new box ends at
                ' index 4 and the loop moves on to index 2.
                For i As Integer = _Device.DeviceData.DeviceBox.UserBoxList.Count - 1 To 0 Step -1
                    Dim userBox1 As CBoxInfo = _Device.DeviceData.DeviceBox.UserBoxList.Item(i)
                    If PubliccName.ContainsKey(userBox1.ComInf.BoxName) AndAlso Not (userBox1.ComInf.BoxAttribute.Attribute = "Public") Then
                        ' The public replacement keeps only BoxName and BoxID, with creator and
                        ' attribute set to "Public". Settings such as IsGenFormatAutoCnv and
                        ' IsSmbEncryption fall back to the defaults of a new CBoxInfo.
                        Dim boxinfo As New CBoxInfo
                        boxinfo.ComInf.BoxName = userBox1.ComInf.BoxName
                        boxinfo.BoxID = userBox1.BoxID
                        boxinfo.CreateInf.UserName = "Public"
                        boxinfo.ComInf.BoxAttribute.Attribute = "Public"
                        _Device.DeviceData.DeviceBox.UserBoxList.RemoveAt(i)
                        _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                    End If
                Next

            End If

            'Add v1.0.9.0 2016/1/9 End

            For i As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                ' After the deletions, AuthNo is rewritten in list order as 1 to n, both on the
                ' settings and on the counter. Four users with the second one removed become 1, 2,
                ' 3. This has to happen before box auto-creation below, because a box may be named
                ' by AuthNo.
                _Device.DeviceData.Authentication.UserCollection(i).AuthUserSetting.AuthNo = (i + 1).ToString()
                _Device.DeviceData.Authentication.UserCollection(i).AuthCounter.AuthNo = (i + 1).ToString()
            Next
            'ローカルデバイスの時はUserNameをルールに
            If _UserBoxAutoCreate AndAlso Not _Device.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() Then
                ' Boxes are created only when auto-creation was requested and the auth mode is not
                ' server-based. Only users still flagged Entry get one, so this must come before
                ' the user flag pass below, which turns Entry into Update.
                For i As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1
                    Dim user As CUserInfo = _Device.DeviceData.Authentication.UserCollection(i)
                    If user.EditFlag = Device.Common.CEnumDefine.EEditFlag.Entry Then
                        Dim box As New CBoxInfo
                        ' _BoxNameToUserName chooses between the user name and the renumbered
                        ' AuthNo as the box name. With it off, a user renumbered to 3 gets a box
                        ' named "3".
                        If _BoxNameToUserName Then
                            box.ComInf.BoxName = user.AuthUserSetting.UserName
                        Else
                            box.ComInf.BoxName = user.AuthUserSetting.AuthNo
                        End If
                        ' The ID comes from the shared box list, which already holds any public
                        ' boxes created earlier in this method.
                        box.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                        ' The box belongs to the user by name and is marked Private, unlike the
                        ' "Public" boxes created for addresses.
                        box.CreateInf.UserName = user.AuthUserSetting.UserName
                        box.ComInf.BoxAttribute.Attribute = "Private"
                        _Device.DeviceData.DeviceBox.UserBoxList.Add(box)
                    End If
                Next
            End If

            ' User flag pass. Null, Entry and Update all end as Update; the Delete users are
            ' already gone. The loop runs backward but removes nothing.
            For i As Integer = _Device.DeviceData.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim user As CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(i)
                Select Case user.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update
                        user.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        '生体認証時
                        If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric AndAlso _
                            user.UserAuthData.AuthData IsNot Nothing AndAlso user.UserAuthData.AuthData.Length > 0 Then
                            ' Runs when biometric auth is enabled on the device and the user has
                            ' non-empty AuthData. It records the method, copies the device's
                            ' biometric type, and marks the user's biometric data as present.
                            user.UserAuthData.DeviceAuthMethod = "BiometricAuth"
                            user.UserAuthData.BiometricAuthDeviceType = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType
                            ' UserAuthData.AuthNo is copied from the renumbered
                            ' AuthUserSetting.AuthNo so the two stay in step.
                            user.UserAuthData.AuthNo = user.AuthUserSetting.AuthNo
                            user.AuthUserSetting.BiometricAuthData = "Exist"
                        End If
                        'カード認証時
                        If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCard AndAlso _
                            user.UserAuthData.AuthData IsNot Nothing AndAlso user.UserAuthData.AuthData.Length > 0 Then
                            ' The card check runs after the biometric check. If both are enabled
                            ' and AuthData is present, both blocks run and DeviceAuthMethod ends
                            ' as "CardAuth".
                            user.UserAuthData.DeviceAuthMethod = "CardAuth"
                            If user.UserAuthData.CardType Is Nothing OrElse user.UserAuthData.CardType.Length = 0 Then
                                ' The device's card type is used only as a default. A card type
                                ' already set on the user is kept.
                                user.UserAuthData.CardType = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                            End If
                            ' The card path copies the renumbered AuthNo as well, so it is correct
                            ' whichever of the two blocks ran last.
                            user.UserAuthData.AuthNo = user.AuthUserSetting.AuthNo
                            user.AuthUserSetting.CardAuthData = "Exist"
                        End If
                    Case Else
                End Select
                ' Writes the user back at the same index so the flag and auth changes remain in
                ' the collection.
                _Device.DeviceData.Authentication.UserCollection.Item(i) = user
            Next

            ' カードユーザ対応 START
            ' ユーザ削除時にTrackが消えてない不具合対応
            Dim _DeleteTrackName As New List(Of String)
            ' Deleted tracks are removed, again going backward because of RemoveAt. Their
            ' non-empty names are kept so that users referring to them can be cleared afterwards.
            For i As Integer = _Device.DeviceData.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim track As CTrackInfo = _Device.DeviceData.Authentication.TrackCollection.Item(i)
                If track.EditFlag = Device.Common.CEnumDefine.EEditFlag.Delete Then
                    If Not track.TrackSetting.TrackName Is Nothing AndAlso track.TrackSetting.TrackName.Length > 0 Then
                        _DeleteTrackName.Add(track.TrackSetting.TrackName)
                    End If
                    ' The track is removed even when its name is empty. In that case no user
                    ' reference is cleared for it.
                    _Device.DeviceData.Authentication.TrackCollection.RemoveAt(i)
                    Continue For
                End If
            Next
            ' User情報が存在したらRemoveされたTrackName を削除
            For Each trackName As String In _DeleteTrackName
                ' Any user whose TrackName equals a removed name, compared case-sensitively with
                ' String.Equals, loses both TrackName and TrackID. A user whose TrackName is
                ' Nothing never matches, because Equals is called on the removed name.
                For u As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1
                    If trackName.Equals(_Device.DeviceData.Authentication.UserCollection(u).AuthUserSetting.TrackName) Then
                        _Device.DeviceData.Authentication.UserCollection(u).AuthUserSetting.TrackName = ""
                        _Device.DeviceData.Authentication.UserCollection(u).AuthUserSetting.TrackID = ""
                    End If
                Next
            Next
            ' カードユーザ対応 END

            For i As Integer = _Device.DeviceData.Authentication.TrackCollection.Count - 1 To 0 Step -1
                ' The remaining tracks with Null, Entry or Update all end as Update.
                Dim track As CTrackInfo = _Device.DeviceData.Authentication.TrackCollection.Item(i)
                Select Case track.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update
                        track.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                    Case Else
                End Select
                _Device.DeviceData.Authentication.TrackCollection.Item(i) = track
            Next
            For i As Integer = 0 To _Device.DeviceData.Authentication.TrackCollection.Count - 1
                ' TrackID is renumbered 1 to n on both the track settings and the track counter,
                ' in the order the tracks remain in the list.
                _Device.DeviceData.Authentication.TrackCollection(i).TrackSetting.TrackID = (i + 1).ToString()
                _Device.DeviceData.Authentication.TrackCollection(i).TrackCounter.TrackID = (i + 1).ToString()
            Next

            ' The VLAN data set now goes through the same sequence. Boxes for VLAN address entries
            ' are still added to DeviceData's box list, and their IDs are taken from that same
            ' list.
            For i As Integer = 0 To _Device.DeviceDataVLAN.Address.AbbrCollection.Count - 1 Step 1
                Dim abbr As Address.CAbbr = _Device.DeviceDataVLAN.Address.AbbrCollection.Item(i)
                Select Case abbr.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        If abbr.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            If abbr.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse abbr.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                                Dim box As New CBoxInfo
                                box.ComInf.BoxName = abbr.SendConfiguration.AddressInfo.BoxMode.Name
                                box.IsGenFormatAutoCnv = abbr.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                                box.IsSmbEncryption = abbr.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                                box.CreateInf.UserName = "Public"
                                ' Because this shares one list with the main data set, the ID is
                                ' chosen against the boxes already created for the main addresses
                                ' and users above.
                                box.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                                box.ComInf.BoxAttribute.Attribute = "Public"
                                abbr.SendConfiguration.AddressInfo.BoxMode.BoxID = box.BoxID
                                _Device.DeviceData.DeviceBox.UserBoxList.Add(box)
                            End If
                        End If
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Address.AbbrCollection.Item(i) = abbr
            Next

            ' Box-creation pass for VLAN program keys. It must come before the VLAN program-key
            ' flag pass, for the same reason as in the main data set.
            For i As Integer = 0 To _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim prog As Address.CProgramKey = _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(i)
                Select Case prog.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        If prog.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            If prog.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse prog.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                                Dim box As New CBoxInfo
                                box.ComInf.BoxName = prog.SendConfiguration.AddressInfo.BoxMode.Name
                                box.IsGenFormatAutoCnv = prog.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv
                                box.IsSmbEncryption = prog.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption
                                box.CreateInf.UserName = "Public"
                                ' As with the VLAN abbreviations, the box ID is taken from and
                                ' added to the main DeviceData box list.
                                box.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                                box.ComInf.BoxAttribute.Attribute = "Public"
                                prog.SendConfiguration.AddressInfo.BoxMode.BoxID = box.BoxID
                                _Device.DeviceData.DeviceBox.UserBoxList.Add(box)
                            End If
                        End If
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(i) = prog
            Next

            ' VLAN abbreviation flags: Null and Entry become Update with an SMB update of their
            ' address info. Delete becomes a blank entry that keeps only AbbrNo.
            For i As Integer = 0 To _Device.DeviceDataVLAN.Address.AbbrCollection.Count - 1 Step 1
                Dim Abbr As Address.CAbbr = _Device.DeviceDataVLAN.Address.AbbrCollection.Item(i)
                Select Case Abbr.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        Abbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        Utility.CAddressSetting.UpdateSmbData(Abbr.SendConfiguration.AddressInfo)

                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' The new CAbbr carries only AbbrNo and Clear. Every other field of the
                        ' deleted entry is dropped.
                        Abbr = New Address.CAbbr() With {.AbbrNo = Abbr.AbbrNo, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Address.AbbrCollection.Item(i) = Abbr
            Next
            ' VLAN group abbreviations follow the same rules as the main ones.
            For i As Integer = 0 To _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Count - 1 Step 1
                Dim groupAbbr As Address.CGroupAbbr = _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Item(i)
                Select Case groupAbbr.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        groupAbbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' A deleted VLAN group abbreviation becomes a blank item that keeps only
                        ' GroupAbbrNo.
                        groupAbbr = New Address.CGroupAbbr() With {.GroupAbbrNo = groupAbbr.GroupAbbrNo, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Item(i) = groupAbbr
            Next

            ' VLAN program keys: this flag pass runs after the VLAN box-creation pass above, for
            ' the same reason as in the main data set.
            For i As Integer = 0 To _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1 Step 1
                Dim prog As Address.CProgramKey = _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(i)
                Select Case prog.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        prog.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        Utility.CAddressSetting.UpdateSmbData(prog.SendConfiguration.AddressInfo)
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' Only KeyNo and the Clear flag survive on a deleted VLAN program key.
                        prog = New Address.CProgramKey() With {.KeyNo = prog.KeyNo, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(i) = prog
            Next

            ' VLAN program page names follow the same rules as the main list.
            For i As Integer = 0 To _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1 Step 1
                Dim pName As Address.Parameter.CProgramPageName = _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(i)
                Select Case pName.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry
                        pName.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        'Added 2011/08/23 仕様変更 Start
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' The deleted VLAN page name is reset to a blank entry that keeps only its
                        ' Index.
                        pName = New Address.Parameter.CProgramPageName() With {.Index = pName.Index, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                        'Added 2011/08/23 仕様変更 End
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(i) = pName
            Next

            ' The VLAN auth setting gets its own SMB update and an unconditional Update flag.
            ' PrinterJobStoreMode in the VLAN admin settings then mirrors the VLAN
            ' IsAuthAndPrintEnable.
            Utility.CAuthSetting.UpdateSmbData(_Device.DeviceDataVLAN.Authentication.AuthSetting)
            _Device.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update

            'DPC対応
            If _Device.DeviceDataVLAN.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable Then
                'On
                _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "On"
            Else
                'Off
                _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "Off"
            End If

            ' The VLAN server edit flag and search flag are forced to Update, just as in the main
            ' data set.
            _Device.DeviceDataVLAN.Authentication.AuthSetting.ServerEditFlag = Device.Common.CEnumDefine.EEditFlag.Update

            'Added 2011/08/23 仕様変更 Start
            _Device.DeviceDataVLAN.Authentication.AuthSetting.AuthDataSearch.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
            'Added 2011/08/23 仕様変更 End

            'Add v1.0.9.0 2016/1/9 Start
            Dim DeleteNameVlan As New Hashtable()
            ' These are separate tables for the VLAN users, with the same key rule: AuthNo maps to
            ' UserName, and a repeated AuthNo throws.
            Dim PubliccNameVlan As New Hashtable()
            ' The loop runs backward because deleted VLAN users are removed by RemoveAt.
            For i As Integer = _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim boxuser As Device.UserAuth.CUserInfo = _Device.DeviceDataVLAN.Authentication.UserCollection.Item(i)
                If boxuser.EditFlag = Device.Common.CEnumDefine.EEditFlag.Delete Then
                    If boxuser.AuthUserSetting.BoxOperation = "Delete" Then
                        DeleteNameVlan.Add(boxuser.AuthUserSetting.AuthNo, boxuser.AuthUserSetting.UserName)
                    ElseIf boxuser.AuthUserSetting.BoxOperation = "Public" Then
                        PubliccNameVlan.Add(boxuser.AuthUserSetting.AuthNo, boxuser.AuthUserSetting.UserName)
                    End If
                    ' Every VLAN user flagged Delete is removed, whatever its BoxOperation.
                    _Device.DeviceDataVLAN.Authentication.UserCollection.RemoveAt(i)
                End If
            Next
            'Add v1.0.9.0 2016/1/9 End

            'Add v1.0.9.0 2016/1/9 Start
            Dim AttributeNameBoxVlan As New Hashtable()
            ' Matching and removing again act on DeviceData's box list, since that is the only box
            ' list this method fills. A deleted VLAN user can therefore remove or convert a box
            ' created for the main data set if its name matches.
            If DeleteNameVlan.Count > 0 OrElse PubliccNameVlan.Count > 0 Then
                For Each preDeleteBox As CBoxInfo In _Device.DeviceData.DeviceBox.UserBoxList
                    If DeleteNameVlan.ContainsKey(preDeleteBox.ComInf.BoxName) AndAlso Not (preDeleteBox.ComInf.BoxAttribute.Attribute = "Public") Then
                        ' The matched boxes are collected by BoxID first and removed in the next
                        ' loop, so the list is never changed during the For Each.
                        AttributeNameBoxVlan(preDeleteBox.BoxID) = preDeleteBox
                    End If
                Next

                ' Removes each collected box from the shared list.
                For Each boxInfo As CBoxInfo In AttributeNameBoxVlan.Values
                    _Device.DeviceData.DeviceBox.UserBoxList.Remove(boxInfo)
                Next
                ' The same backward swap as in the main section: a public replacement is appended
                ' past the indices still to visit.
                For i As Integer = _Device.DeviceData.DeviceBox.UserBoxList.Count - 1 To 0 Step -1
                    Dim userBox1 As CBoxInfo = _Device.DeviceData.DeviceBox.UserBoxList.Item(i)
                    If PubliccNameVlan.ContainsKey(userBox1.ComInf.BoxName) AndAlso Not (userBox1.ComInf.BoxAttribute.Attribute = "Public") Then
                        ' The replacement keeps only the name and ID, and is marked Public for
                        ' both creator and attribute.
                        Dim boxinfo As New CBoxInfo
                        boxinfo.ComInf.BoxName = userBox1.ComInf.BoxName
                        boxinfo.BoxID = userBox1.BoxID
                        boxinfo.CreateInf.UserName = "Public"
                        boxinfo.ComInf.BoxAttribute.Attribute = "Public"
                        _Device.DeviceData.DeviceBox.UserBoxList.RemoveAt(i)
                        _Device.DeviceData.DeviceBox.UserBoxList.Add(boxinfo)
                    End If
                Next

            End If

            'Add v1.0.9.0 2016/1/9 End
            For i As Integer = 0 To _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 Step 1
                ' VLAN users are numbered on their own from 1, independently of the main users. A
                ' VLAN user and a main user can therefore share an AuthNo.
                _Device.DeviceDataVLAN.Authentication.UserCollection(i).AuthUserSetting.AuthNo = (i + 1).ToString()
                _Device.DeviceDataVLAN.Authentication.UserCollection(i).AuthCounter.AuthNo = (i + 1).ToString()
            Next

            'ローカルデバイスの時はUserNameをルールに
            If _UserBoxAutoCreate AndAlso Not _Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() Then
                ' The auto-create condition checks the VLAN auth mode, which can differ from the
                ' main one. Only VLAN users still flagged Entry get a box.
                For i As Integer = 0 To _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1
                    Dim user As CUserInfo = _Device.DeviceDataVLAN.Authentication.UserCollection(i)
                    If user.EditFlag = Device.Common.CEnumDefine.EEditFlag.Entry Then
                        Dim box As New CBoxInfo
                        If _BoxNameToUserName Then
                            box.ComInf.BoxName = user.AuthUserSetting.UserName
                        Else
                            box.ComInf.BoxName = user.AuthUserSetting.AuthNo
                        End If
                        ' The private box for a VLAN user also goes into DeviceData's box list.
                        box.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                        box.CreateInf.UserName = user.AuthUserSetting.UserName
                        box.ComInf.BoxAttribute.Attribute = "Private"
                        _Device.DeviceData.DeviceBox.UserBoxList.Add(box)
                    End If
                Next
            End If

            ' VLAN user flag pass: Null, Entry and Update become Update, and the biometric and
            ' card fields are filled the same way as for main users.
            For i As Integer = _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim user As CUserInfo = _Device.DeviceDataVLAN.Authentication.UserCollection.Item(i)
                Select Case user.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update
                        user.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        '生体認証時
                        If _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric AndAlso _
                            user.UserAuthData.AuthData IsNot Nothing AndAlso user.UserAuthData.AuthData.Length > 0 Then
                            ' The biometric data is completed using the VLAN admin setting's
                            ' device type. It requires both IsBiometric on the VLAN data and
                            ' non-empty AuthData.
                            user.UserAuthData.DeviceAuthMethod = "BiometricAuth"
                            user.UserAuthData.BiometricAuthDeviceType = _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType
                            user.UserAuthData.AuthNo = user.AuthUserSetting.AuthNo
                            user.AuthUserSetting.BiometricAuthData = "Exist"
                        End If
                        'カード認証時
                        If _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCard AndAlso _
                            user.UserAuthData.AuthData IsNot Nothing AndAlso user.UserAuthData.AuthData.Length > 0 Then
                            ' If VLAN biometric and card auth are both enabled, this later block
                            ' leaves DeviceAuthMethod as "CardAuth".
                            user.UserAuthData.DeviceAuthMethod = "CardAuth"
                            If user.UserAuthData.CardType Is Nothing OrElse user.UserAuthData.CardType.Length = 0 Then
                                ' The card type falls back to the VLAN card setting only when the
                                ' user has none.
                                user.UserAuthData.CardType = _Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                            End If
                            user.UserAuthData.AuthNo = user.AuthUserSetting.AuthNo
                            user.AuthUserSetting.CardAuthData = "Exist"
                        End If
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Authentication.UserCollection.Item(i) = user
            Next

            ' カードユーザ対応 START
            ' ユーザ削除時にTrackが消えてない不具合対応
            Dim _DeleteTrackNameVlan As New List(Of String)
            ' Deleted VLAN tracks are removed, and their non-empty names are kept for the user
            ' clean-up below.
            For i As Integer = _Device.DeviceDataVLAN.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim track As CTrackInfo = _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(i)
                If track.EditFlag = Device.Common.CEnumDefine.EEditFlag.Delete Then
                    If Not track.TrackSetting.TrackName Is Nothing AndAlso track.TrackSetting.TrackName.Length > 0 Then
                        _DeleteTrackNameVlan.Add(track.TrackSetting.TrackName)
                    End If
                    _Device.DeviceDataVLAN.Authentication.TrackCollection.RemoveAt(i)
                    Continue For
                End If
            Next
            ' VLAN users that point at a removed track name get TrackName and TrackID cleared.
            For Each trackName As String In _DeleteTrackNameVlan
                For u As Integer = 0 To _Device.DeviceDataVLAN.Authentication.UserCollection.Count - 1
                    If trackName.Equals(_Device.DeviceDataVLAN.Authentication.UserCollection(u).AuthUserSetting.TrackName) Then
                        _Device.DeviceDataVLAN.Authentication.UserCollection(u).AuthUserSetting.TrackName = ""
                        _Device.DeviceDataVLAN.Authentication.UserCollection(u).AuthUserSetting.TrackID = ""
                    End If
                Next
            Next
            ' カードユーザ対応 END

            For i As Integer = _Device.DeviceDataVLAN.Authentication.TrackCollection.Count - 1 To 0 Step -1
                ' Remaining VLAN tracks with Null, Entry or Update become Update.
                Dim track As CTrackInfo = _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(i)
                Select Case track.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Null, Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update
                        track.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                    Case Else
                End Select
                _Device.DeviceDataVLAN.Authentication.TrackCollection.Item(i) = track
            Next
            For i As Integer = 0 To _Device.DeviceDataVLAN.Authentication.TrackCollection.Count - 1
                ' VLAN TrackIDs are renumbered 1 to n independently of the main tracks.
                _Device.DeviceDataVLAN.Authentication.TrackCollection(i).TrackSetting.TrackID = (i + 1).ToString()
                _Device.DeviceDataVLAN.Authentication.TrackCollection(i).TrackCounter.TrackID = (i + 1).ToString()
            Next

            ' Server-group lists are handled only for DeviceData. Here Update is included with
            ' Null and Entry, and IsEntryInfo is set to True. There is no Case Else, so items with
            ' any other flag, such as Clear, are stored back unchanged.
            For i As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1 Step 1
                Dim authInfo As CAuthenticationServerInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Item(i)
                Select Case authInfo.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update, Device.Common.CEnumDefine.EEditFlag.Null
                        authInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        authInfo.IsEntryInfo = True
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        ' A deleted server entry becomes a blank placeholder that keeps only its
                        ' Index, with IsEntryInfo False and the Clear flag.
                        authInfo = New CAuthenticationServerInfo() With {.Index = authInfo.Index, .IsEntryInfo = False, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                End Select
                _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Item(i) = authInfo
            Next
            ' Server groups follow the same Update or Clear rule as the authentication servers.
            For i As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Count - 1 Step 1
                Dim serverInfo As CServerGroupInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(i)
                Select Case serverInfo.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update, Device.Common.CEnumDefine.EEditFlag.Null
                        serverInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        serverInfo.IsEntryInfo = True
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        serverInfo = New CServerGroupInfo() With {.Index = serverInfo.Index, .IsEntryInfo = False, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                End Select
                _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(i) = serverInfo
            Next
            ' ICC server groups follow the same rule.
            For i As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Count - 1 Step 1
                Dim serverInfo As CIccServerGroupInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Item(i)
                Select Case serverInfo.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update, Device.Common.CEnumDefine.EEditFlag.Null
                        serverInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        serverInfo.IsEntryInfo = True
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        serverInfo = New CIccServerGroupInfo() With {.Index = serverInfo.Index, .IsEntryInfo = False, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                End Select
                _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Item(i) = serverInfo
            Next
            ' Servers inside ICC server groups follow the same rule.
            For i As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Count - 1 Step 1
                Dim serverInfo As CIccServerGroupServerInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(i)
                Select Case serverInfo.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update, Device.Common.CEnumDefine.EEditFlag.Null
                        serverInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        serverInfo.IsEntryInfo = True
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        serverInfo = New CIccServerGroupServerInfo() With {.Index = serverInfo.Index, .IsEntryInfo = False, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                End Select
                _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(i) = serverInfo
            Next
            ' Simple server groups follow the same rule.
            For i As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Count - 1 Step 1
                Dim serverInfo As CSimpleServerGroupInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(i)
                Select Case serverInfo.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update, Device.Common.CEnumDefine.EEditFlag.Null
                        serverInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        serverInfo.IsEntryInfo = True
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        serverInfo = New CSimpleServerGroupInfo() With {.Index = serverInfo.Index, .IsEntryInfo = False, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                End Select
                _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(i) = serverInfo
            Next
            ' Servers inside simple server groups follow the same rule, which finishes the
            ' per-collection flag passes.
            For i As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Count - 1 Step 1
                Dim serverInfo As CSimpleServerGroupServerInfo = _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(i)
                Select Case serverInfo.EditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.Entry, Device.Common.CEnumDefine.EEditFlag.Update, Device.Common.CEnumDefine.EEditFlag.Null
                        serverInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Update
                        serverInfo.IsEntryInfo = True
                    Case Device.Common.CEnumDefine.EEditFlag.Delete
                        serverInfo = New CSimpleServerGroupServerInfo() With {.Index = serverInfo.Index, .IsEntryInfo = False, .EditFlag = Device.Common.CEnumDefine.EEditFlag.Clear}
                End Select
                _Device.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(i) = serverInfo
            Next

            'Add 2011/07/21 B_Su063 Start
            Dim ipsecCount As Integer = _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count - 1
            ' ipsecCount is Count - 1, so an empty PfsInfoList gives -1 and the loop body never
            ' runs. All three pre-shared key fields are blanked on each entry unless the device is
            ' of either Sparrow kind.
            If (Not CORType.IsSparrowDevice()) AndAlso (Not CORType.IsSparrowBKDevice()) Then
                For i As Integer = 0 To ipsecCount Step 1
                    _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(i).PreSharedKey = String.Empty
                    _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(i).PreSharedKeyHex = String.Empty
                    _Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(i).PreSharedKeyString = String.Empty
                Next
            End If
            ' B01 and B02 for both data sets are filled from Copy only after every edit above.
            ' They therefore hold the same normalized state that goes into the container.
            _Device.DeviceDataB01 = _Device.DeviceData.Copy
            _Device.DeviceDataB02 = _Device.DeviceData.Copy
            _Device.DeviceDataB01VLAN = _Device.DeviceDataVLAN.Copy()
            _Device.DeviceDataB02VLAN = _Device.DeviceDataVLAN.Copy()

            'LocalFile出力処理
            Dim cont As CCommonBackupContainer = CBackupDataFactory.CreateBackupContainer( _
                CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), _
                CORType)
            ' The folder path and LocalFileName are joined with no separator in between, so
            ' _DataFolderPath has to end with one already. The container above is built from the
            ' converted management info and the device.
            Dim localFilePath As String = _DataFolderPath + _DeviceManagementInfo.LocalFileName
            ' The Boolean returned by SaveWithCryptoTo, using the caller's cryptoKey, is the
            ' result of this whole method.
            WriteToLocalFile = CBackupDataFactory.SaveWithCryptoTo(cont, localFilePath, cryptoKey)
            ' _Device is passed ByVal, so this clears only the local reference. The caller's
            ' variable, and CORType, still refer to the device.
            _Device = Nothing 'Added 2011/02/07 Sol_B_0143 PC対応
            'Memory overflow Add  Begin -------------------------------------------------
            Dim gen As Integer

            ' Collects each generation in turn, from 0 up to GC.MaxGeneration, after the file has
            ' been written.
            For gen = 0 To GC.MaxGeneration
                GC.Collect(gen)
            Next
        End Function

    End Class

End Namespace
