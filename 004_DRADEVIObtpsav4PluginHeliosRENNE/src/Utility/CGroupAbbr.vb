' Helpers for the group abbreviation list: validating one group, counting slots by edit flag,
' removing deleted abbreviation numbers from groups, checking links to TSI and fax forwarding
' settings, and building the list view columns. The EditFlag on each group is the state these
' methods share. DataCount reads it to sort slots into entries, errors and empty. RemoveAbbrData
' and DeleteGroupAbbr set it and then clear the dependent program keys, and in one path the TSI
' links too. LinkCancelToProgram works on a before/after pair of one group and may delete program
' keys after asking the user.
Option Strict On
Imports System.Text.RegularExpressions
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.ProgramKey.Button
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library


Namespace Utility
    ''' <summary>
    ''' Every member is Shared, so nothing is kept between calls except what the passed collections
    ''' and objects hold.
    ''' </summary>
    Public Class CGroupAbbr

        ''' <summary>
        ''' Sub item in [Status] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_EDIT_MODE As Integer = 0

        ''' <summary>
        ''' Sub item in [No.] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_NUMBER As Integer = 1

        ''' <summary>
        ''' Sub item in [GroupAddress Name] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_NAME As Integer = 2

        ''' <summary>
        ''' Sub item in [Address] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_ADDRESS As Integer = 3

        ''' <summary>
        ''' Sub item in [Well in Use] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_WELL_USE As Integer = 4

        ''' <summary>
        ''' Sub item in [Search Key] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_SEARCH_KEY As Integer = 5

        ''' <summary>
        ''' Check validate [GroupAbbr] item
        ''' </summary>
        ''' <param name="objGroupAbbr"></param>
        ''' <param name="strErrorResource"></param>
        ''' <returns>True: if is valid; False: if is invalid</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr, ByRef strErrorResource As String) As Boolean

            ' The output is cleared first so that a valid result always hands back an empty
            ' resource.
            strErrorResource = ""
            If Not Define.Validater.Execute(objGroupAbbr) Then
                ' The error details are read from Define.Validater straight after the failed
                ' Execute, so they describe this group's validation.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' Count data in list
        ''' </summary>
        ''' <param name="objGroupAbbrCollection"></param>
        ''' <param name="intEntryCount"></param>
        ''' <param name="intEmptyCount"></param>
        ''' <remarks></remarks>
        Public Shared Sub DataCount(ByVal objGroupAbbrCollection As CGroupAbbrCollection, ByRef intEntryCount As Integer,
                                    ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)

            ' The ByRef counters are reset here, so values passed in by the caller are discarded
            ' rather than added to.
            intEntryCount = 0
            intEmptyCount = 0
            intErrorCount = 0

            ' count entry data
            For Each ObjGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr In objGroupAbbrCollection
                ' Only LoadData, Add and Edit count as entries. Error flags count as errors.
                ' Delete and Cancel count as empty.
                Select Case ObjGroupAbbr.EditFlag
                    Case CEnumDefine.EEditFlag.LoadData, CEnumDefine.EEditFlag.Add, CEnumDefine.EEditFlag.Edit
                        intEntryCount = intEntryCount + 1
                    Case CEnumDefine.EEditFlag.ErrorLoadData, CEnumDefine.EEditFlag.ErrorEdit
                        intErrorCount = intErrorCount + 1
                End Select
            Next

            ' Empty is the remainder. For example, 100 slots with 37 entries and 3 errors give 60 empty.
            intEmptyCount = objGroupAbbrCollection.Count - intEntryCount - intErrorCount
        End Sub

        ''' <summary>
        ''' Check data is edit by checking IsEditFlag of objGroupAbbr
        ''' </summary>
        ''' <param name="objGroupAbbrCollection">[IN]List of objGroupAbbr</param>
        ''' <returns>True: if data is edited; False: if data is not edit </returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(objGroupAbbrCollection As CGroupAbbrCollection) As Boolean

            ' The edited state is decided by the collection itself; this is a thin pass-through.
            Return objGroupAbbrCollection.IsEdited()
        End Function

        ''' <summary>
        ''' Check data is error by checking IsError of objGroupAbbr
        ''' </summary>
        ''' <param name="objGroupAbbrCollection">[IN]List of objGroupAbbr</param>
        ''' <returns>True: if data is error; False: if data is not error </returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(objGroupAbbrCollection As CGroupAbbrCollection) As Boolean

            ' The error state is decided by the collection itself; this is a thin pass-through.
            Return objGroupAbbrCollection.IsError()
        End Function

        ''' <summary>
        ''' Remove delete Abbr
        ''' </summary>
        ''' <param name="objGroupAbbrCollection"></param>
        ''' <param name="deleteAbbrNoList"></param>
        ''' <param name="objProgramKeyCollection"></param>
        ''' <remarks></remarks>
        Public Shared Sub RemoveAbbrData(ByVal objGroupAbbrCollection As CGroupAbbrCollection, deleteAbbrNoList As ArrayList,
                                         ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal TsiList As CTsi)
            ' The whole pass is inside one Try. An exception stops the loop with no report to the
            ' caller, so groups already processed keep their changes and later groups are left
            ' untouched.
            Try
                'remove data
                Dim bFlag As Boolean
                Dim nGroupAbbrCnt As Integer
                Dim EditFlag As CEnumDefine.EEditFlag

                For Each objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr In objGroupAbbrCollection
                    bFlag = False
                    ' Groups with no members are skipped, so an already empty group is never reset
                    ' or re-flagged here.
                    If objGroupAbbr.AbbrNoList Is Nothing OrElse objGroupAbbr.AbbrNoList.Count <= 0 Then
                        Continue For
                    End If

                    ' The member count is taken before removal so that any change can be detected
                    ' afterwards without tracking each removal.
                    nGroupAbbrCnt = objGroupAbbr.AbbrNoList.Count
                    ' Each element of deleteAbbrNoList is read as a String, and membership is
                    ' tested with the list's own Contains.
                    For Each sAbbrNo As String In deleteAbbrNoList
                        If objGroupAbbr.AbbrNoList.Contains(sAbbrNo) Then
                            objGroupAbbr.AbbrNoList.Remove(sAbbrNo)
                        End If
                    Next

                    ' For example, members [3, 5, 7] with a delete list of [5, 9] go from 3 to 2,
                    ' so the flag is set and the group stays as Edit.
                    If nGroupAbbrCnt <> objGroupAbbr.AbbrNoList.Count Then
                        bFlag = True
                    End If

                    If bFlag Then
                        If objGroupAbbr.AbbrNoList.Count > 0 Then
                            objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Edit
                        Else
                            ' The flag is captured before SetDefault, so the Cancel or Delete
                            ' choice below depends on the state before the reset.
                            EditFlag = objGroupAbbr.EditFlag

                            'Set default value
                            objGroupAbbr.SetDefault(False)

                            ' Set edit flag
                            If EditFlag = CEnumDefine.EEditFlag.Add Then
                                ' A group added in this session that ends up with no members is
                                ' cancelled rather than deleted, and no TSI unlinking is done for
                                ' it.
                                objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Cancel
                            Else
                                ' An existing group is marked Delete. Its TSI links are checked
                                ' with IsChkAbbr False, so only TSI entries whose destination is
                                ' this group itself are cleared.
                                objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Delete
                                ' unlink to TSI
                                If IsLinkToTsi(TsiList, objGroupAbbr, False) Then
                                    ' remove link data
                                    RemoveTsiGroupAbbr(objGroupAbbr.GroupAbbrNo, TsiList)
                                End If
                            End If

                            ' Program keys that refer to the group are cleaned on both the Cancel
                            ' and Delete paths, whenever the group has lost all its members.
                            CProgramKey.RemoveGroupAbbrData(objProgramKeyCollection, objGroupAbbr.GroupAbbrNo)
                        End If
                    End If
                Next

            Catch ex As Exception

            End Try
        End Sub


        ''' <summary>
        ''' find group abbrevition by abbrevition no list
        ''' </summary>
        ''' <param name="objGroupAbbrCollection"></param>
        ''' <param name="strAbbrNo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsFoundLinkAbbrData(ByVal objGroupAbbrCollection As CGroupAbbrCollection, _
                                                              ByVal strAbbrNo As String) As Boolean
            ' The result stays False for non-numeric input, for no match, and when an exception is
            ' caught.
            Dim bIsFound As Boolean = False

            Try
                ' The check uses the private IsNumeric, built on Double.TryParse. "1.5" passes
                ' here, but Convert.ToInt32 then throws, the Catch swallows it, and the function
                ' returns False.
                If IsNumeric(strAbbrNo) = True Then
                    For Each objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr In objGroupAbbrCollection
                        If objGroupAbbr.AbbrNoList IsNot Nothing AndAlso objGroupAbbr.AbbrNoList.Count > 0 Then
                            ' Numbers are compared as integers, so "007" in the list matches "7"
                            ' given as strAbbrNo.
                            For nIdx As Integer = objGroupAbbr.AbbrNoList.Count - 1 To 0 Step -1
                                If Convert.ToInt32(objGroupAbbr.AbbrNoList(nIdx)) = Convert.ToInt32(strAbbrNo) Then
                                    'abbr No was found
                                    bIsFound = True
                                    ' This leaves only the inner loop. The outer loop still visits
                                    ' the remaining groups, but the result stays True.
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                End If

            Catch ex As Exception

            End Try

            Return bIsFound
        End Function

        ''' <summary>
        ''' Create list column for listview
        ''' </summary>
        ''' <returns>CListColumnCollection</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection

            ' Each column's index is the matching SUBITEM constant, so list view subitems must be
            ' filled in the same order.
            Dim objListColumnCollection As New CListView.CListColumnCollection From {
                New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
                New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True),
                New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_GroupName", "", ""), 150, HorizontalAlignment.Left, True),
                New CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left, True),
                New CListView.CListColumn(SUBITEM_WELL_USE, CResource.GetResource("ListColumn_WellUse", "", ""), 55, HorizontalAlignment.Left, True),
                New CListView.CListColumn(SUBITEM_SEARCH_KEY, CResource.GetResource("ListColumn_SearchKey", "", ""), 55, HorizontalAlignment.Left, True)
            }

            Return objListColumnCollection
        End Function

        ''' <summary>
        ''' Reset list column
        ''' </summary>
        ''' <param name="objListColumnCollection">list column</param>
        ''' <param name="lstView"></param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)

            Dim objListColumnHeader As ListView.ColumnHeaderCollection

            ' ListView.Clear removes both the columns and the items, so any rows must be added
            ' again after the columns are rebuilt.
            lstView.Clear()


            objListColumnHeader = lstView.Columns

            For Each objColumn As CListView.CListColumn In objListColumnCollection
                objColumn.AddColumn(objListColumnHeader)
            Next

        End Sub

        ''' <summary>
        ''' Link Cancel to Program Key
        ''' </summary>
        ''' <param name="objOriginalGroupAbbr">GroupAbbr data before edit</param>
        ''' <param name="objEditGroupAbbr">GroupAbbr data after edit</param>
        ''' <param name="objProgramKeyCollection">list of Program key</param>
        ''' <param name="objParameterInfo">parameter info</param>
        ''' <returns>DialogResult</returns>
        ''' <remarks></remarks>
        Public Shared Function LinkCancelToProgram(ByVal objOriginalGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr,
                                                   ByVal objEditGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr,
                                                   ByVal objProgramKeyCollection As CProgramKeyCollection,
                                                   ByVal objParameterInfo As GUI.CParameterInfo) As DialogResult

            'Check delete action or edit action
            If objEditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Cancel Then
                ' A cancelled group has nothing to reconcile with the program keys, so no prompt
                ' is shown.
                Return DialogResult.OK
            End If

            ' If the send group is unchanged, no program key can conflict with the edit.
            If objEditGroupAbbr.WhatIsMySendGroup() = objOriginalGroupAbbr.WhatIsMySendGroup() Then
                Return DialogResult.OK
            End If

            Dim objMessagebox As CMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)
            ' Answering No returns before any program key is touched.
            If objMessagebox.ShowYesNoMsg("Message_ComfirmChangeSendGroup") = DialogResult.No Then
                Return DialogResult.No
            End If

            For Each objProgramKey As DataObjectV719.Device.Address.CProgramKey In objProgramKeyCollection
                ' Only program keys that are entries or in error are checked; empty slots are
                ' ignored.
                If objProgramKey.IsEntry() = True Or objProgramKey.IsError() = True Then
                    If objProgramKey.WhatIsMySendGroup() <> objEditGroupAbbr.WhatIsMySendGroup() Then
                        If objProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.Group Then
                            ' A key is deleted only when all three checks hold: its send group
                            ' differs from the group's new one, it sends in group mode, and it
                            ' targets this group number (compared as integers).
                            If Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo) = Convert.ToInt32(objEditGroupAbbr.GroupAbbrNo) Then
                                CProgramKey.DeleteProgramKey(objProgramKey)
                            End If
                        End If
                    End If
                End If
            Next

            ' The list view is refreshed after the user confirms, even when no key matched.
            objParameterInfo.UpdateListViewByDeleteGroupAbbr()
            Return DialogResult.OK
        End Function

        ''' <summary>
        ''' Delete group abbrevitation
        ''' </summary>
        ''' <param name="objGroupAbbr">group abbrevitation</param>
        ''' <param name="objProgramKeyCollection">list of program key</param>
        ''' <remarks></remarks>
        Public Shared Sub DeleteGroupAbbr(ByVal objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr, ByVal objProgramKeyCollection As CProgramKeyCollection)

            'Edit flag
            Select Case objGroupAbbr.EditFlag
                ' Loaded or edited groups are marked Delete.
                Case CEnumDefine.EEditFlag.LoadData, CEnumDefine.EEditFlag.Edit
                    objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Delete

                ' A group added in this session is marked Cancel.
                Case CEnumDefine.EEditFlag.Add
                    objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Cancel

                ' Groups in error are cancelled. Delete and Cancel fall through unchanged, but the
                ' reset and the program key cleanup below still run for them.
                Case CEnumDefine.EEditFlag.ErrorLoadData, CEnumDefine.EEditFlag.ErrorEdit
                    objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Cancel
            End Select

            'Set default value
            objGroupAbbr.SetDefault(False)


            ' unlink to TSI
            ' no need to unlink
            '   Link TSI function is related to Administrator, not need to unlink it


            CProgramKey.RemoveGroupAbbrData(objProgramKeyCollection, objGroupAbbr.GroupAbbrNo)

        End Sub

        ''' <summary>
        ''' Returns True if any TSI entry in either list points to this group. In both lists a
        ''' GroupAbbr destination must match the group number as exact text; with IsChkAbbr, an Abbr
        ''' destination matching any member number also counts. The second list is scanned only when
        ''' the first finds nothing.
        ''' </summary>
        Public Shared Function IsLinkToTsi(ByVal objTsiSetting As CTsi, ByVal objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr,
                                                  Optional ByVal IsChkAbbr As Boolean = False) As Boolean
            Dim blnRet As Boolean = False

            '' U2-95 TransmissionetworkSetting fo1r FAX
            For nIdex As Integer = 0 To objTsiSetting.TsiList.Count - 1
                ' Destinations are compared as exact, case-sensitive strings.
                If objTsiSetting.TsiList.Item(nIdex).Destination = "GroupAbbr" Then
                    If objTsiSetting.TsiList.Item(nIdex).GroupAbbrNo.Equals(objGroupAbbr.GroupAbbrNo) = True Then
                        blnRet = True
                        ' This leaves the TSI loop at once. The member loop's Exit For below
                        ' leaves only that inner loop, but the result is already True.
                        Exit For
                    End If
                ElseIf IsChkAbbr = True _
                    AndAlso objTsiSetting.TsiList.Item(nIdex).Destination = "Abbr" Then

                    '' for Abbrs in GroupAbbr
                    For nIx As Integer = 0 To objGroupAbbr.AbbrNoList.Count - 1
                        If objTsiSetting.TsiList.Item(nIdex).AbbrNo.Equals(objGroupAbbr.AbbrNoList.Item(nIx).ToString) = True Then
                            blnRet = True
                            Exit For
                        End If
                    Next
                End If
            Next

            '' U2-395 TransmissionNetworkSetting for IP-FAX
            If blnRet = False Then
                ' The second list is checked in the same way as the first.
                For nIdex As Integer = 0 To objTsiSetting.TsiConfiguration2.TsiList.Count - 1
                    If objTsiSetting.TsiConfiguration2.TsiList.Item(nIdex).Destination = "GroupAbbr" Then
                        If objTsiSetting.TsiConfiguration2.TsiList.Item(nIdex).GroupAbbrNo.Equals(objGroupAbbr.GroupAbbrNo) = True Then
                            blnRet = True
                            Exit For
                        End If
                    ElseIf IsChkAbbr = True _
                        AndAlso objTsiSetting.TsiConfiguration2.TsiList.Item(nIdex).Destination = "Abbr" Then

                        '' for Abbrs in GroupAbbr
                        For nIx As Integer = 0 To objGroupAbbr.AbbrNoList.Count - 1
                            If objTsiSetting.TsiConfiguration2.TsiList.Item(nIdex).AbbrNo.Equals(objGroupAbbr.AbbrNoList.Item(nIx).ToString) = True Then
                                blnRet = True
                                Exit For
                            End If
                        Next
                    End If
                Next
            End If

            Return blnRet
        End Function

        ''' <summary>
        ''' Returns True when fax forwarding is active and points to this group, or, with IsChkAbbr,
        ''' to one of its members. The VB string comparison with Nothing treats Nothing and ""
        ''' alike, so forwarding with an empty Condition counts as unset, as does "None".
        ''' </summary>
        Public Shared Function IsLinkToFaxForwarding(ByVal objFaxForwarding As CForwarding, ByVal objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr,
                                                     Optional ByVal IsChkAbbr As Boolean = False) As Boolean
            Dim blnRet As Boolean = False

            '' U2-39 FaxForwarding
            If objFaxForwarding.Condition <> Nothing _
                AndAlso objFaxForwarding.Condition.Equals("None") = False Then
                If objFaxForwarding.Kind.Equals("Group") = True Then
                    ' TargetNo is compared with the group number as exact text, so "07" does not
                    ' match "7".
                    If objFaxForwarding.TargetNo.Equals(objGroupAbbr.GroupAbbrNo) = True Then
                        blnRet = True
                    End If
                ElseIf IsChkAbbr = True _
                    AndAlso objFaxForwarding.Kind.Equals("Abbr") = True Then
                    '' for Abbrs in GroupAbbr
                    For nIx As Integer = 0 To objGroupAbbr.AbbrNoList.Count - 1
                        If objFaxForwarding.TargetNo.Equals(objGroupAbbr.AbbrNoList.Item(nIx).ToString) = True Then
                            blnRet = True
                            Exit For
                        End If
                    Next
                End If
            End If

            Return blnRet
        End Function

        ''' <summary>
        ''' Remove link data on TSI
        ''' </summary>
        ''' <param name="sTargetNo">identifier of data</param>
        ''' <param name="TsiList">tsi object(CTsi)</param>
        ''' <remarks></remarks>
        Private Shared Function RemoveTsiGroupAbbr(sTargetNo As String, ByRef TsiList As CTsi) As Boolean
            ' The result is False only if an exception was caught, which stops the reset part-way
            ' through.
            Dim flgRet As Boolean = True

            Try
                For nIdex As Integer = 0 To TsiList.TsiList.Count - 1
                    ' Only entries whose number matches and whose destination is GroupAbbr are
                    ' reset. Each is set to destination "None" with its numbers set to "1" and its
                    ' TSI info cleared.
                    If TsiList.TsiList.Item(nIdex).GroupAbbrNo.Equals(sTargetNo) = True _
                        AndAlso TsiList.TsiList.Item(nIdex).Destination.Equals("GroupAbbr") Then
                        TsiList.TsiList.Item(nIdex).Destination = "None"
                        TsiList.TsiList.Item(nIdex).AbbrNo = "1"
                        TsiList.TsiList.Item(nIdex).BoxNo = "1"
                        TsiList.TsiList.Item(nIdex).GroupAbbrNo = "1"
                        TsiList.TsiList.Item(nIdex).TsiInfo = ""
                    End If
                Next

                ' The second list is reset by the same rule.
                For nIdex As Integer = 0 To TsiList.TsiConfiguration2.TsiList.Count - 1
                    If TsiList.TsiConfiguration2.TsiList.Item(nIdex).GroupAbbrNo.Equals(sTargetNo) = True _
                        AndAlso TsiList.TsiConfiguration2.TsiList.Item(nIdex).Destination.Equals("GroupAbbr") Then
                        TsiList.TsiConfiguration2.TsiList.Item(nIdex).Destination = "None"
                        TsiList.TsiConfiguration2.TsiList.Item(nIdex).AbbrNo = "1"
                        TsiList.TsiConfiguration2.TsiList.Item(nIdex).BoxNo = "1"
                        TsiList.TsiConfiguration2.TsiList.Item(nIdex).GroupAbbrNo = "1"
                        TsiList.TsiConfiguration2.TsiList.Item(nIdex).TsiInfo = ""
                    End If
                Next
            Catch
                flgRet = False
            End Try

            Return flgRet
        End Function

        ''' <summary>
        ''' Get GroupAbbr from group No(GroupAbbrNo)
        ''' </summary>
        ''' <param name="objGroupAbbrCollection">collection of group</param>
        ''' <param name="nGropNo">group No</param>
        ''' <returns>Coresspond GroupAbbr</returns>
        ''' <remarks></remarks>
        Public Shared Function GetGroupAbbrFromNo(objGroupAbbrCollection As CGroupAbbrCollection, ByVal nGropNo As Integer) As DataObjectV719.Device.Address.CGroupAbbr

            ' The first group whose number converts to nGropNo is returned. A non-numeric
            ' GroupAbbrNo makes Convert.ToInt32 throw, and this method does not catch it.
            For Each objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr In objGroupAbbrCollection
                If Convert.ToInt32(objGroupAbbr.GroupAbbrNo) = nGropNo Then
                    Return objGroupAbbr
                End If
            Next

            ' Nothing is returned when no group has that number, so callers must check for it.
            Return Nothing
        End Function

        ''' <summary>
        ''' Check sCheck is numeric
        ''' </summary>
        ''' <param name="sCheck">string for check</param>
        ''' <returns>check result</returns>
        ''' <remarks></remarks>
        Private Shared Function IsNumeric(sCheck As String) As Boolean
            ' Double.TryParse also accepts decimals and exponents, so a True result does not mean
            ' a later Convert.ToInt32 will succeed.
            Dim resCheck As Double = 0
            Return Double.TryParse(sCheck, resCheck)
        End Function


    End Class
End Namespace
