' Validates, counts, copies and formats track entries from user-authentication data. Validator
' runs a format check, then a password-policy check, then a uniqueness check on each entry, and
' records the outcome in the entry's EditFlag and in Validater's error members.
' ImportDataValidator and AllValidator apply it across a whole collection, and AllValidator then
' derives Add, None or Modify by comparing against the original list. Other helpers compute how
' many entry slots remain, move entries between collections, filter clipboard entries for paste,
' build the list-view column set, and normalize limit text to "0".
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView


Namespace Utility
''' <summary>
''' Every member is Shared and the class keeps no fields of its own. The only state it touches
''' between calls is on Validater, whose error members Validator writes and callers read after a
''' failure.
''' </summary>
Public Class CTrack

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure: format rules through
    ''' Validater.Execute, then password policy through SecurityValidator, then uniqueness through
    ''' IsDuplicate. A failure sets EditFlag and places a resource key in strErrorResource. Success
    ''' returns True with an empty key and leaves EditFlag as it was. intListIndex must be the
    ''' entry's own position in objTrackCollection, so that IsDuplicate does not match the entry
    ''' against itself.
    ''' </summary>
    Public Shared Function Validator(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, _
                                    ByVal objSecurity As CSecurity, _
                                    ByRef objTrackInfo As CTrackInfo, _
                                    ByVal intListIndex As Integer, _
                                    ByVal objTrackCollection As CTrackInfoCollection, _
                                    ByRef strErrorResource As String) As Boolean
        Dim strErrorLog As String

        ' Cleared first, so a passing entry always hands back "" and never a key left over from an
        ' earlier call.
        strErrorResource = ""

        ' The pattern value is captured before CValidateError.ToResource runs and written back
        ' afterwards. This leaves Validater.ErrorFormatPatternValue holding this Execute call's
        ' value when Validator returns.
        If Not Validater.Execute(objAuthSetting, objTrackInfo.TrackSetting) Then
            strErrorLog = Validater.ErrorFormatPatternValue
            objTrackInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
            strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, strErrorLog)
            Validater.ErrorFormatPatternValue = strErrorLog

            Return False
        End If

        ' A policy failure always reports against the password field with one fixed resource key,
        ' whatever the exact rule that failed.
        If SecurityValidator(objTrackInfo, objSecurity) = False Then
            Validater.ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackPassword
            objTrackInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
            strErrorResource = "Error_PasswordAgreement_Variable"
            Return False
        End If


        ' Only a duplicate sets ModifyAndError; the two earlier failures set plain Error. The
        ' compared field follows the track type: exactly "Password" compares passwords, and any
        ' other value compares names.
        If IsDuplicate(objTrackInfo, _
                       intListIndex, _
                       objTrackCollection, _
                       objAuthSetting.TrackMode.TrackType) Then
            objTrackInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.ModifyAndError
            If objAuthSetting.TrackMode.TrackType = "Password" Then
                Validater.ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackPassword
                strErrorResource = "ValidateError_PasswordDuplicated"
            Else
                Validater.ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackName
                strErrorResource = "ValidateError_TrackNameDuplicated"
            End If
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Only entries flagged Add are normalized and validated; all others are skipped untouched.
    ''' Validator's return value and resource key are discarded. Failures show only through each
    ''' entry's EditFlag becoming Error or ModifyAndError.
    ''' </summary>
    Public Shared Sub ImportDataValidator(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, _
                                          ByVal objSecurity As CSecurity, _
                            ByVal objTrackCollection As CTrackInfoCollection, _
                            ByVal IsMonochrome As Boolean)
        Dim strErrorResouceID As String = ""
        For intCnt As Integer = 0 To objTrackCollection.Count - 1
            Dim objTrackInfo As CTrackInfo = CType(objTrackCollection(intCnt), CTrackInfo)
            If objTrackInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Add Then
                If objTrackInfo IsNot Nothing Then
                    InitLimitValue(objTrackInfo.TrackSetting, IsMonochrome)
                End If
                ' intCnt is passed as the entry's own index, so IsDuplicate compares it against
                ' every other entry in the same collection.
                Call Validator(objAuthSetting, objSecurity, objTrackInfo, intCnt, objTrackCollection, strErrorResouceID)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Every entry is normalized, and every entry not flagged Delete is validated. Passing entries
    ''' get EditFlag recomputed by position against objOriginalTrackCollection; failing entries keep
    ''' the flag Validator set. Deleted entries are normalized but keep their Delete flag.
    ''' </summary>
    Public Shared Sub AllValidator(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, _
                                   ByVal objSecurity As CSecurity, _
                                   ByVal objTrackCollection As CTrackInfoCollection, _
                                   ByVal objOriginalTrackCollection As CTrackInfoCollection, _
                                   ByVal IsMonochrome As Boolean)
        Dim strErrorResouceID As String = ""
        For intCnt As Integer = 0 To objTrackCollection.Count - 1
            If objTrackCollection(intCnt) IsNot Nothing Then
                InitLimitValue(objTrackCollection(intCnt).TrackSetting, IsMonochrome)
            End If

            If objTrackCollection(intCnt).EditFlag <> Device.Common.CEnumDefine.EEditFlag.Delete Then
                If Validator(objAuthSetting, objSecurity, objTrackCollection(intCnt), intCnt, objTrackCollection, strErrorResouceID) Then
                    ' An index past the end of the original list is a new entry. For example, with
                    ' 3 originals and 5 current entries, indexes 3 and 4 become Add.
                    If intCnt > objOriginalTrackCollection.Count - 1 Then
                        objTrackCollection(intCnt).EditFlag = Device.Common.CEnumDefine.EEditFlag.Add
                    Else
                        ' Within the original range, equality through CTrackInfo.Equals decides
                        ' between None and Modify. The comparison is purely positional, so
                        ' inserting an entry in the middle shifts all later comparisons.
                        If objTrackCollection(intCnt).Equals(objOriginalTrackCollection(intCnt)) Then
                            objTrackCollection(intCnt).EditFlag = Device.Common.CEnumDefine.EEditFlag.None
                        Else
                            objTrackCollection(intCnt).EditFlag = Device.Common.CEnumDefine.EEditFlag.Modify
                        End If
                    End If
                End If
            End If

        Next
    End Sub

    ''' <summary>
    ''' Performs a linear scan that stops at the first match. The entry at intListIndex and entries
    ''' whose IsDeleted is True are skipped. An empty password or name on the other entry never
    ''' counts as a match, so two blank entries are not duplicates. Passing -1 compares against
    ''' every entry, which is how the paste helpers use it. Comparisons use ordinary case-sensitive
    ''' string equality.
    ''' </summary>
    Public Shared Function IsDuplicate(ByVal objTrackInfo As CTrackInfo, _
                                       ByVal intListIndex As Integer, _
                                       ByVal objTrackDataCollection As CTrackInfoCollection, _
                                       ByVal strTrackType As String) As Boolean
        Dim blnIsDuplicate As Boolean = False

        For intCnt As Integer = 0 To objTrackDataCollection.Count - 1
            If intCnt <> intListIndex AndAlso objTrackDataCollection(intCnt).IsDeleted = False Then
                If strTrackType = "Password" Then
                    If objTrackDataCollection(intCnt).TrackSetting.TrackPassword <> "" _
                        AndAlso objTrackDataCollection(intCnt).TrackSetting.TrackPassword = objTrackInfo.TrackSetting.TrackPassword Then
                        blnIsDuplicate = True

                        Exit For
                    End If
                Else
                    If objTrackDataCollection(intCnt).TrackSetting.TrackName <> "" _
                        AndAlso objTrackDataCollection(intCnt).TrackSetting.TrackName = objTrackInfo.TrackSetting.TrackName Then
                        blnIsDuplicate = True

                        Exit For
                    End If
                End If
            End If
        Next

        Return blnIsDuplicate
    End Function

    ''' <summary>
    ''' The maximum comes from GetMaxCount, entries are counted through IsEntry and errors through
    ''' IsError, and the empty count is what remains. For example, max 100 with 40 entries and 2
    ''' errors gives 58 empty. An entry that is both an entry and an error is counted twice. The
    ''' result goes negative when the counts exceed the maximum.
    ''' </summary>
    Public Shared Sub DataCount(ByVal objAuthentication As CAuthentication, _
                                ByRef intMaxCount As Integer, _
                                ByRef intEntryCount As Integer, _
                                ByRef intEmptyCount As Integer, _
                                ByRef intErrorCount As Integer)

        intMaxCount = CTrack.GetMaxCount(objAuthentication)

        intEntryCount = 0
        intEmptyCount = 0
        intErrorCount = 0
        For Each objTrack As CTrackInfo In objAuthentication.TrackCollection
            If objTrack.IsEntry = True Then
                intEntryCount += 1
            End If
            If objTrack.IsError = True Then
                intErrorCount += 1
            End If
        Next
        ' The earlier zeroing of intEmptyCount only matters to the ByRef caller if an exception
        ' occurs before this line.
        intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)
        
    End Sub
    ''' <summary>
    ''' AuthType "None" with TrackType "None" gives 0. AuthType "None" alone gives MaxEntry.
    ''' TrackType "None" alone gives 0. Otherwise the result is MaxEntry minus AssignedAuthUser.
    ''' Convert.ToInt32 throws on text that is not an integer.
    ''' </summary>
    Public Shared Function GetMaxCount(ByVal objAuthentication As CAuthentication) As Integer
        Dim intMaxCount As Integer = 0

        If objAuthentication.AuthSetting.AuthMode.AuthType = "None" AndAlso objAuthentication.AuthSetting.TrackMode.TrackType = "None" Then
            intMaxCount = 0
        ElseIf objAuthentication.AuthSetting.AuthMode.AuthType = "None" Then
            intMaxCount = Convert.ToInt32(objAuthentication.AuthCapability.MaxEntry)
        ElseIf objAuthentication.AuthSetting.TrackMode.TrackType = "None" Then
            intMaxCount = 0
        Else
            Dim assignment As Integer = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
            intMaxCount = Convert.ToInt32(objAuthentication.AuthCapability.MaxEntry) - assignment
        End If

        ' This deduction applies after any branch, including the 0 results, so the maximum can
        ' become negative. For example, MaxEntry 1000, 200 assigned users and an allocation of 100
        ' give 700.
        If objAuthentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") Then
            intMaxCount -= Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.ExtServerAllocation)
        End If
        Return intMaxCount

    End Function

    ''' <summary>
    ''' Delegates directly to the collection's own IsEdited state.
    ''' </summary>
    Public Shared Function IsEdited(ByVal objTrackCollection As CTrackInfoCollection) As Boolean
        Return objTrackCollection.IsEdited
    End Function
    ''' <summary>
    ''' Delegates directly to the collection's own IsError state.
    ''' </summary>
    Public Shared Function IsError(ByVal objTrackCollection As CTrackInfoCollection) As Boolean
        Return objTrackCollection.IsError
    End Function

    ''' <summary>
    ''' Builds a fresh entry for each source item, in order. Settings are converted by the V20toV751
    ''' converter, and counters are not carried over. Each new entry is flagged Add. The count
    ''' returned always equals objFromData.Count.
    ''' </summary>
    Public Shared Function AuthTrack(ByVal objFromData As DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection, _
                                     ByVal objToData As DataObjectV751.Device.UserAuth.CTrackInfoCollection, _
                                     ByVal blnDoEnableInit As Boolean) As Integer
        Dim intTrackInfoItemCnt As Integer = 0
        For intCnt As Integer = 0 To objFromData.Count - 1
            Dim objTrackInfo As New CTrackInfo
            objTrackInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.Add
            DataConvertV751.UnityToUnity.V20toV751.UserAuth.CTrack.ConvertTrackSetting(objFromData.Item(intCnt).TrackSetting, objTrackInfo.TrackSetting)
            ' With blnDoEnableInit, mono print, color print and color send are switched on after
            ' conversion, overriding whatever the source had.
            If blnDoEnableInit Then
                objTrackInfo.TrackSetting.BwPrint.IsPrint = True
                objTrackInfo.TrackSetting.ColorPrint.IsPrint = True
                objTrackInfo.TrackSetting.ColorSend.IsSend = True
            End If
            objToData.Add(objTrackInfo)
            intTrackInfoItemCnt += 1
        Next
        Return intTrackInfoItemCnt
    End Function

    ''' <summary>
    ''' Source items are modified in place, flagged Add, and then added to objToData, so the
    ''' caller's objFromData reflects every change made here. The two modes are exclusive. With
    ''' blnDoEnableInit, permissions are reset and counters are kept. Without it, counters are
    ''' zeroed and settings are kept.
    ''' </summary>
    Public Shared Function AuthTrack(ByVal objFromData As DataObjectV751.Device.UserAuth.CTrackInfoCollection, _
                                     ByVal objToData As DataObjectV751.Device.UserAuth.CTrackInfoCollection, _
                                     ByVal blnDoEnableInit As Boolean) As Integer
        Dim intTrackInfoItemCnt As Integer = 0
        For intCnt As Integer = 0 To objFromData.Count - 1
            ' Declared once outside the loops and reused by all five counter loops below.
            Dim [each] As Parameter.CTypeCounter
            objFromData.Item(intCnt).EditFlag = Device.Common.CEnumDefine.EEditFlag.Add
            If blnDoEnableInit Then
                objFromData.Item(intCnt).TrackSetting.BwPrint.IsPrint = True
                objFromData.Item(intCnt).TrackSetting.ColorPrint.IsPrint = True
                objFromData.Item(intCnt).TrackSetting.ColorSend.IsSend = True

                ' Each of the five function limits is set to the text "All". The two custom
                ' patterns are disabled, so no per-pattern restriction remains.
                objFromData.Item(intCnt).TrackSetting.FunctionLimit.EnablePrint2 = "All"
                objFromData.Item(intCnt).TrackSetting.FunctionLimit.EnablePrintSend2 = "All"
                objFromData.Item(intCnt).TrackSetting.FunctionLimit.EnableScan2 = "All"
                objFromData.Item(intCnt).TrackSetting.FunctionLimit.EnableCopy2 = "All"
                objFromData.Item(intCnt).TrackSetting.FunctionLimit.EnableFaxSend2 = "All"

                objFromData.Item(intCnt).TrackSetting.CopyCustomPattern.IsEnable = False
                objFromData.Item(intCnt).TrackSetting.ScanCustomPattern.IsEnable = False
            Else
                ' Counters are stored as text, so each one is reset to the string "0" in all five
                ' counter lists.
                For Each [each] In objFromData.Item(intCnt).TrackCounter.CopyCounterList
                    [each].Count = "0"
                Next
                For Each [each] In objFromData.Item(intCnt).TrackCounter.PrintCounterList
                    [each].Count = "0"
                Next
                For Each [each] In objFromData.Item(intCnt).TrackCounter.ScanFaxCounterList
                    [each].Count = "0"
                Next
                For Each [each] In objFromData.Item(intCnt).TrackCounter.TotalCounterList
                    [each].Count = "0"
                Next
                For Each [each] In objFromData.Item(intCnt).TrackCounter.TotalSizeCounterList
                    [each].Count = "0"
                Next
            End If

            objToData.Add(objFromData.Item(intCnt))
            intTrackInfoItemCnt += 1
        Next
        Return intTrackInfoItemCnt
    End Function

    ''' <summary>
    ''' Wraps DataCount and keeps only the empty count. It can be negative, as explained in
    ''' DataCount.
    ''' </summary>
    Public Shared Function GetEmptyCount(ByVal objAuthentication As CAuthentication) As Integer
        Dim intMaxCount As Integer = 0
        Dim intEntryCount As Integer = 0
        Dim intEmptyCount As Integer = 0
        Dim intErrorCount As Integer = 0

        CTrack.DataCount(objAuthentication, intMaxCount, intEntryCount, intEmptyCount, intErrorCount)

        Return intEmptyCount
    End Function

    ''' <summary>
    ''' Columns are added in display order: status, then the password and info columns in password
    ''' mode or the name column otherwise, function limit, five enable flags, total limit, color and
    ''' mono limits, box number, box limit, and account stop. Each column's first argument is its
    ''' SUBITEM_ constant; the status column uses 0, the same value as SUBITEM_EDIT_MODE.
    ''' </summary>
    Public Shared Function CreateListColumns(ByVal isTrackTypePassword As Boolean, ByVal IsMonochrom As Boolean) As MainControl.CListView.CListColumnCollection

        Dim objListColumnCollection As New MainControl.CListView.CListColumnCollection

        objListColumnCollection.Add(New CListColumn(0, _
                                                     CResource.GetResource("ListColumn_Status", "", ""), _
                                                     65, _
                                                     HorizontalAlignment.Left, _
                                                     True))

        ' In password mode an extra password column is added, and the name column is titled with
        ' "ListColumn_TrackInfo" instead of "ListColumn_TrackName".
        If isTrackTypePassword Then
            objListColumnCollection.Add(New CListColumn(SUBITEM_PASSWORD, _
                                                         CResource.GetResource("ListColumn_TrackPassword", "", ""), _
                                                         90, _
                                                         HorizontalAlignment.Left, _
                                                         True))

            objListColumnCollection.Add(New CListColumn(SUBITEM_NAME, _
                                                         CResource.GetResource("ListColumn_TrackInfo", "", ""), _
                                                         90, _
                                                         HorizontalAlignment.Left, _
                                                         True))
        Else

            objListColumnCollection.Add(New CListColumn(SUBITEM_NAME, _
                                                         CResource.GetResource("ListColumn_TrackName", "", ""), _
                                                         90, _
                                                         HorizontalAlignment.Left, _
                                                         True))
        End If

        objListColumnCollection.Add(New CListColumn(SUBITEM_PRINT_ENABLED, _
                                                     CResource.GetResource("ListColumn_FunctionLimit", "", ""), _
                                                     -2, _
                                                     HorizontalAlignment.Left, _
                                                     True))

        objListColumnCollection.Add(New CListColumn(SUBITEM_ENABLED_COPY, _
                                                CResource.GetResource("EnableCopy", "", ""), _
                                                90, _
                                                HorizontalAlignment.Center, _
                                                False))

        objListColumnCollection.Add(New CListColumn(SUBITEM_ENABLED_SCAN, _
                                                    CResource.GetResource("EnableScan", "", ""), _
                                                    90, _
                                                    HorizontalAlignment.Center, _
                                                    False))

        objListColumnCollection.Add(New CListColumn(SUBITEM_ENABLED_FAX, _
                                                      CResource.GetResource("EnableFaxSend", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Center, _
                                                      False))

        objListColumnCollection.Add(New CListColumn(SUBITEM_ENABLED_PRINT, _
                                                  CResource.GetResource("EnablePrint", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

        objListColumnCollection.Add(New CListColumn(SUBITEM_ENABLED_PRINT_SEND, _
                                                  CResource.GetResource("EnablePrintSend", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

        objListColumnCollection.Add(New CListColumn(SUBITEM_TOTAL_LIMIT, _
                                                      CResource.GetResource("ListColumn_TotalLimit", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Right, _
                                                      True))
        ' Monochrome devices omit the color-limit and mono-limit columns, giving two fewer columns
        ' than on a color device.
        If IsMonochrom = False Then
            objListColumnCollection.Add(New CListColumn(SUBITEM_COLOR_LIMIT_MANAGE, _
                                                           CResource.GetResource("ListColumn_ColorLimit", "", ""), _
                                                           90, _
                                                           HorizontalAlignment.Right, _
                                                           True))
            objListColumnCollection.Add(New CListColumn(SUBITEM_BW_LIMIT_MANAGE, _
                                                        CResource.GetResource("ListColumn_BwLimit", "", ""), _
                                                        90, _
                                                        HorizontalAlignment.Right, _
                                                        True))
        End If

        objListColumnCollection.Add(New CListColumn(SUBITEM_BOX_OWNERNUMBER, _
                                                CResource.GetResource("ListColumn_BoxNumber", "", ""), _
                                                90, _
                                                HorizontalAlignment.Left, _
                                                True))

        objListColumnCollection.Add(New CListColumn(SUBITEM_BOX_LIMIT_MANAGE, _
                                                      CResource.GetResource("ListColumn_BoxLimit", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Left, _
                                                      True))

        objListColumnCollection.Add(New CListColumn(SUBITEM_ACCOUNT_STOP, _
                                                      CResource.GetResource("AccountStop", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Center, _
                                                      False))

        Return objListColumnCollection
    End Function

    ''' <summary>
    ''' ListView.Clear removes both items and columns, so the view is empty before the new columns
    ''' are added. Columns are added in the collection's order, which becomes their on-screen order.
    ''' </summary>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection _
                                       , ByVal lstView As ListView)
        lstView.Clear()
        Dim objColumns As ListView.ColumnHeaderCollection = lstView.Columns
        For Each [each] As CListColumn In objListColumnCollection
            [each].AddColumn(objColumns)
        Next
    End Sub

    ''' <summary>
    ''' These constants identify columns by sub-item number. They need not match display position;
    ''' for example, SUBITEM_PASSWORD is 11 but is shown second in password mode.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    Public Const SUBITEM_NAME As Integer = 1
    Public Const SUBITEM_PRINT_ENABLED As Integer = 2
    Public Const SUBITEM_ENABLED_COPY As Integer = 3
    Public Const SUBITEM_ENABLED_SCAN As Integer = 4
    Public Const SUBITEM_ENABLED_FAX As Integer = 5
    Public Const SUBITEM_ENABLED_PRINT As Integer = 6
    Public Const SUBITEM_ENABLED_PRINT_SEND As Integer = 7
    Public Const SUBITEM_TOTAL_LIMIT As Integer = 8
    Public Const SUBITEM_COLOR_LIMIT_MANAGE As Integer = 9
    Public Const SUBITEM_BW_LIMIT_MANAGE As Integer = 10
    Public Const SUBITEM_PASSWORD As Integer = 11
    Public Const SUBITEM_BOX_OWNERNUMBER As Integer = 12
    Public Const SUBITEM_BOX_LIMIT_MANAGE As Integer = 13
    Public Const SUBITEM_ACCOUNT_STOP As Integer = 14

    ''' <summary>
    ''' Policy applies only when the high security level or password agreement is set. Otherwise
    ''' every password passes, including an empty one.
    ''' </summary>
    Public Shared Function SecurityValidator( _
                                             ByVal objTrackInfo As CTrackInfo, _
                                             ByVal objSecurity As CSecurity) As Boolean
        If objSecurity.IsSerurityLevelHigh OrElse objSecurity.IsPasswordAgreement Then
            If Not PasswordAgreementOk(objTrackInfo.TrackSetting.TrackPassword, objSecurity.MinPasswordLength) Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rejects an empty or Nothing password, one shorter than the minimum, and one made of a single
    ''' repeated character. If the minimum text does not parse, TryParse leaves 0, so only the empty
    ''' and repeated-character rules apply. For example, with a minimum of "4", "aaaa" fails, "aaab"
    ''' passes, and "abc" fails on length.
    ''' </summary>
    Public Shared Function PasswordAgreementOk(ByVal _Password As String, ByVal sMinPasswordLength As String) As Boolean

        Dim MIN_LENGTH As Integer
        Integer.TryParse(sMinPasswordLength, MIN_LENGTH)

        If String.IsNullOrEmpty(_Password) Then
            Return False
        End If
        If _Password.Length < MIN_LENGTH Then
            Return False

        End If
        ' The first character exists here because empty input already returned. Building a string
        ' of that character at full length detects all-same passwords such as "1111".
        Dim w_WeakPasswordCheck As Char = _Password.Chars(0)

        If _Password.Equals(New String(w_WeakPasswordCheck, _Password.Length)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Keeps only clipboard entries whose password or name, chosen by the target device's track
    ''' type, matches no non-deleted entry in DeviceData's track list. The -1 index means no
    ''' position is skipped. Clipboard entries are checked against the device list only, not against
    ''' each other. Each kept entry is a new object from PasteItem, with limits normalized for the
    ''' target's monochrome setting.
    ''' </summary>
    Public Shared Function GetPasteEnableData(ByVal objClipDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                            ByVal objClipTrackCollection As DataObjectV751.Device.UserAuth.CTrackInfoCollection, _
                                            ByVal objMyDeviceInfo As DataObjectV751.CDevice, _
                                            ByVal objMyDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo) As DataObjectV751.Device.UserAuth.CTrackInfoCollection
        Dim objPasteEnableCollection As New DataObjectV751.Device.UserAuth.CTrackInfoCollection

        For Each objClipTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo In objClipTrackCollection
            If IsDuplicate(objClipTrackInfo, -1, objMyDeviceInfo.DeviceData.Authentication.TrackCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType) = False Then
                Dim objItem As CTrackInfo

                objItem = PasteItem(objClipTrackInfo)

                InitLimitValue(objItem.TrackSetting, objMyDeviceInfo.IsMonoMachine)

                If objItem IsNot Nothing Then
                    objPasteEnableCollection.Add(objItem)
                End If
            End If
        Next

        Return objPasteEnableCollection
    End Function

    ''' <summary>
    ''' Identical to GetPasteEnableData, except that the duplicate check uses the DeviceDataVLAN
    ''' track list and track type.
    ''' </summary>
    Public Shared Function GetPasteEnableDataVLAN(ByVal objClipDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                            ByVal objClipTrackCollection As DataObjectV751.Device.UserAuth.CTrackInfoCollection, _
                                            ByVal objMyDeviceInfo As DataObjectV751.CDevice, _
                                            ByVal objMyDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo) As DataObjectV751.Device.UserAuth.CTrackInfoCollection
        Dim objPasteEnableCollection As New DataObjectV751.Device.UserAuth.CTrackInfoCollection

        For Each objClipTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo In objClipTrackCollection
            If IsDuplicate(objClipTrackInfo, -1, objMyDeviceInfo.DeviceDataVLAN.Authentication.TrackCollection, objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.TrackMode.TrackType) = False Then
                Dim objItem As CTrackInfo

                objItem = PasteItem(objClipTrackInfo)

                InitLimitValue(objItem.TrackSetting, objMyDeviceInfo.IsMonoMachine)

                If objItem IsNot Nothing Then
                    objPasteEnableCollection.Add(objItem)
                End If
            End If
        Next

        Return objPasteEnableCollection
    End Function

    ''' <summary>
    ''' Creates a new CTrackInfo with a copied TrackSetting. Only TrackID and TrackType are taken
    ''' from the source counter; other counter values stay at CTrackInfo's defaults. EditFlag and
    ''' ExecuteCounterClear carry over unchanged.
    ''' </summary>
    Private Shared Function PasteItem(ByVal objClipTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo) As DataObjectV751.Device.UserAuth.CTrackInfo
        Dim objTrackInfo As New CTrackInfo
        objTrackInfo.TrackSetting = objClipTrackInfo.TrackSetting.Copy
        objTrackInfo.TrackCounter.TrackID = objClipTrackInfo.TrackCounter.TrackID
        objTrackInfo.TrackCounter.TrackType = objClipTrackInfo.TrackCounter.TrackType
        objTrackInfo.EditFlag = objClipTrackInfo.EditFlag
        objTrackInfo.ExecuteCounterClear = objClipTrackInfo.ExecuteCounterClear

        Return objTrackInfo
    End Function

    ''' <summary>
    ''' Any limit whose IsLimitOn is False has its value set to "0". On a monochrome device the
    ''' color and mono limits are also switched off and zeroed even if they were on. For example,
    ''' mono with ColorPrint on at "500" becomes off at "0". Total and box limits are zeroed only
    ''' when off.
    ''' </summary>
    Private Shared Sub InitLimitValue(ByRef objTrackSetting As DataObjectV751.Device.UserAuth.Parameter.CTrackSetting, ByVal IsMonochrome As Boolean)
        If objTrackSetting.TotalPrint.IsLimitOn = False Then objTrackSetting.TotalPrint.Limit = "0"

        If objTrackSetting.ColorPrint.IsLimitOn = False Then
            objTrackSetting.ColorPrint.Limit = "0"
        Else
            If IsMonochrome Then
                objTrackSetting.ColorPrint.IsLimitOn = False
                objTrackSetting.ColorPrint.Limit = "0"
            End If
        End If

        If objTrackSetting.BwPrint.IsLimitOn = False Then
            objTrackSetting.BwPrint.Limit = "0"
        Else
            If IsMonochrome Then
                objTrackSetting.BwPrint.IsLimitOn = False
                objTrackSetting.BwPrint.Limit = "0"
            End If
        End If

        If objTrackSetting.BoxNumberLimit.IsLimitOn = False Then objTrackSetting.BoxNumberLimit.Limit = "0"
    End Sub

    ''' <summary>
    ''' Replaces limit text that Double.TryParse rejects, including Nothing, with "0". Values such
    ''' as "1.5" or "-3" are kept. The first Nothing item ends the whole method, so later items are
    ''' left unprocessed.
    ''' </summary>
    Public Shared Sub SettingDefaultCollection(ByVal objTruck As DataObjectV751.Device.UserAuth.CTrackInfoCollection)
        For Each itemTruck As CTrackInfo In objTruck
            If itemTruck Is Nothing Then Exit Sub
            If Not IsNumeric(itemTruck.TrackSetting.TotalPrint.Limit) Then itemTruck.TrackSetting.TotalPrint.Limit = "0"
            If Not IsNumeric(itemTruck.TrackSetting.ColorPrint.Limit) Then itemTruck.TrackSetting.ColorPrint.Limit = "0"
            If Not IsNumeric(itemTruck.TrackSetting.BwPrint.Limit) Then itemTruck.TrackSetting.BwPrint.Limit = "0"
            If Not IsNumeric(itemTruck.TrackSetting.BoxNumberLimit.Limit) Then itemTruck.TrackSetting.BoxNumberLimit.Limit = "0"
        Next
    End Sub

    ''' <summary>
    ''' Counts boxes whose attribute is exactly "Group", "GroupAndPrivate" or "GroupAndPublic" and
    ''' whose TrackID equals strTrackID. Other box attributes never count.
    ''' </summary>
    Public Shared Function GetTrackBoxCount(ByVal strTrackID As String, ByVal objUserBoxList As DataObjectV751.Device.Box.CUserBoxList) As Integer
        Dim intCnt As Integer = 0
        For Each item As DataObjectV751.Device.Box.CBoxInfo In objUserBoxList
            If item.ComInf.BoxAttribute.Attribute = "Group" Or _
               item.ComInf.BoxAttribute.Attribute = "GroupAndPrivate" Or _
               item.ComInf.BoxAttribute.Attribute = "GroupAndPublic" Then
                If item.TrackID = strTrackID Then intCnt += 1
            End If
        Next
        Return intCnt
    End Function

    ''' <summary>
    ''' Takes precedence over Visual Basic's built-in IsNumeric inside this class. It accepts
    ''' whatever Double.TryParse accepts under the current culture, and returns False for Nothing or
    ''' empty text.
    ''' </summary>
    Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim result As Double = 0
        Return Double.TryParse(sCheck, result)
    End Function
End Class
End Namespace
