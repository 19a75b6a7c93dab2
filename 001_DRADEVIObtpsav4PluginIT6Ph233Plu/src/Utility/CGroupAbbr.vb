' Static helpers for group abbreviations, which are groups that hold a list of abbr numbers. They
' validate an entry, count used and empty slots, build the list view columns, and keep other
' settings consistent when a group changes. Removing members or deleting a group moves its
' EditFlag through the Add, Edit, None, Delete and Empty states, resets it with SetDefault once it
' is empty, and clears its references from the program key collection through CProgramKey. The
' IsLinkTo functions report whether a group is referenced by TSI routing or fax forwarding. A
' group that loses all its members also has its TSI routing entries reset. CommonBase maps
' validation statuses to a resource key.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI

Namespace Utility
	Public Class CGroupAbbr
#Region "TargetList"
		''' <summary>
		''' Subitem indexes of the group list view. CreateListColumns adds the columns in this
		''' order, so each constant is also that column's position.
		''' </summary>
		Public Const SUBITEM_EDIT_MODE As Integer = 0
		Public Const SUBITEM_NUMBER As Integer = 1
		Public Const SUBITEM_NAME As Integer = 2
		Public Const SUBITEM_ADDRESS As Integer = 3
		Public Const SUBITEM_WELL_USE As Integer = 4
        Public Const SUBITEM_SEARCH_KEY As Integer = 5
#End Region

		''' <summary>
		''' Validate Abbr
		''' </summary>
		''' <param name="objGroupAbbr"></param>
		''' <param name="strErrorResource"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Shared Function Validator(ByVal objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr, ByRef strErrorResource As String) As Boolean
			strErrorResource = ""

			' On failure strErrorResource gets the resource key for the validator's last error
			' status; on success it stays empty.
			If Not Define.Validater.Execute(objGroupAbbr) Then
				strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
				Return False
			End If

			Return True
		End Function
		'=========================================================================================
		''' <summary>
		''' count the number of entry and the number of empty
		''' </summary>
		''' <param name="objGroupAbbrCollection"></param>
		''' <param name="intEntryCount"></param>
		''' <param name="intEmptyCount"></param>
		''' <param name="intErrorCount"></param>
		''' <remarks></remarks>
		Public Shared Sub DataCount(ByVal objGroupAbbrCollection As DataObjectV751.Device.Address.CGroupAbbrCollection, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)
			intEntryCount = 0
			intEmptyCount = 0
			intErrorCount = 0

			For Each objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr In objGroupAbbrCollection
				' Add, Edit and None count as entries; every other flag, such as Delete or Empty,
				' falls into the empty count below. Example: a collection of 10 with 6 in those
				' three states gives 6 entries and 4 empty.
				Select Case objGroupAbbr.EditFlag
					Case CEnumDefine.EEditFlag.Add, CEnumDefine.EEditFlag.Edit, CEnumDefine.EEditFlag.None
						intEntryCount += 1
				End Select
			Next

			intEmptyCount = objGroupAbbrCollection.Count - intEntryCount
		End Sub
		'=========================================================================================
		''' <summary>
		''' check edit
		''' </summary>
		''' <param name="objGroupAbbrCollection"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Shared Function IsEdited(ByVal objGroupAbbrCollection As DataObjectV751.Device.Address.CGroupAbbrCollection) As Boolean
			Return objGroupAbbrCollection.IsEdited
		End Function
		'=========================================================================================
		''' <summary>
		''' check error
		''' </summary>
		''' <param name="objGroupAbbrCollection"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Shared Function IsError(ByVal objGroupAbbrCollection As DataObjectV751.Device.Address.CGroupAbbrCollection) As Boolean
			Return objGroupAbbrCollection.IsError()
		End Function

		''' <summary>
		''' deleteAbbrNoList holds the numbers being removed from every group. TsiList and
		''' objProgramKeyCollection are changed in place when a group ends up with no members.
		''' </summary>
		Public Shared Sub RemoveAbbrData(ByVal objGroupAbbrCollection As DataObjectV751.Device.Address.CGroupAbbrCollection, _
										 ByVal deleteAbbrNoList As ArrayList, _
										 ByVal objProgramKeyCollection As DataObjectV751.Device.Address.CProgramKeyCollection, _
										 ByVal TsiList As DataObjectV751.Device.AdminSetting.Permanent.CTsi _
										 )
			' Any exception stops the walk over the remaining groups and is not passed to the
			' caller. Groups already processed keep their changes.
			Try
				Dim blnRemoveAbbr As Boolean
				Dim iCount As Integer

				' For each group, the given numbers are removed from its AbbrNoList, and a change
				' is detected by comparing the list's count before and after. Example: AbbrNoList
				' {"3","5"} with deleteAbbrNoList {5} drops to one member, so the group is marked
				' Edit. Deleting {3,5} empties it, so it is reset and marked Empty or Delete.
				For Each objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr In objGroupAbbrCollection
					blnRemoveAbbr = False

					If Nothing IsNot objGroupAbbr.AbbrNoList AndAlso objGroupAbbr.AbbrNoList.Count > 0 Then
						iCount = objGroupAbbr.AbbrNoList.Count

						' Items are read as Integer and matched through ToString, so a member
						' stored as "05" is not matched by 5.
						For Each errorAbbrNo As Integer In deleteAbbrNoList
							If objGroupAbbr.AbbrNoList.Contains(errorAbbrNo.ToString) Then
								objGroupAbbr.AbbrNoList.Remove(errorAbbrNo.ToString)
							End If
						Next

						If objGroupAbbr.AbbrNoList.Count <> iCount Then
							blnRemoveAbbr = True
						End If
					End If

					If blnRemoveAbbr = True Then
						If objGroupAbbr.AbbrNoList.Count > 0 Then
							objGroupAbbr.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edit
						Else
							' The flag is read before SetDefault so that the earlier state decides
							' the outcome. A group still flagged Add becomes Empty, and any other
							' becomes Delete and has its TSI link checked.
							Dim eOldEditFlag As DataObjectV751.Device.Common.CEnumDefine.EEditFlag = objGroupAbbr.EditFlag
							objGroupAbbr.SetDefault(False)
							If eOldEditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add Then
								objGroupAbbr.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Empty
							Else
								objGroupAbbr.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete
                                'CR-ZSPD-145 begins 
                                'If groupabbr is deleted in UI then the group is removed from TSI 
                                If IsLinkToTsi(TsiList, objGroupAbbr) Then
                                    RemoveTsiGroupAbbr(objGroupAbbr.GroupAbbrNo, TsiList)
                                End If
                                'CR-ZSPD-145 ends
                            End If

							' This runs for both the Empty and the Delete outcome, so program keys
							' that pointed at the now-empty group lose that reference.
							CProgramKey.RemoveGroupAbbrData(objProgramKeyCollection, objGroupAbbr.GroupAbbrNo)
						End If
					End If
				Next
			Catch
			End Try
		End Sub

		''' <summary>
		''' Reports whether any group's AbbrNoList contains strAbbrNo, comparing the values as
		''' integers.
		''' </summary>
		Public Shared Function IsFoundLinkAbbrData(ByVal objGroupAbbrCollection As DataObjectV751.Device.Address.CGroupAbbrCollection, ByVal strAbbrNo As String) As Boolean
			Dim bRetVal As Boolean = False

			Try
				' Uses the private IsNumeric below, so a non-numeric strAbbrNo returns False
				' without looking at any group.
				If IsNumeric(strAbbrNo) = True Then
					For Each objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr In objGroupAbbrCollection
						If Nothing IsNot objGroupAbbr.AbbrNoList AndAlso objGroupAbbr.AbbrNoList.Count > 0 Then
							For iIdx As Integer = objGroupAbbr.AbbrNoList.Count - 1 To 0 Step -1
								' Values are compared as integers, so "007" matches a member
								' stored as "7". A value that parses as Double but not as Int32,
								' such as "1.5", or a non-numeric member throws. The Catch then
								' returns the current bRetVal. Exit For leaves only this inner
								' loop; the outer loop keeps running, but the result stays True.
								If Convert.ToInt32(objGroupAbbr.AbbrNoList.Item(iIdx)) = Convert.ToInt32(strAbbrNo) Then
									bRetVal = True
									Exit For
								End If
							Next
						End If
					Next
				End If
			Catch
			End Try

			Return bRetVal
		End Function

		''' <summary>
		''' Create List Columns
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Shared Function CreateListColumns() As CListView.CListColumnCollection
			' Each column gets its subitem index, a header text read from resources, a width and
			' an alignment. The order of the Add calls sets the column order.
			Dim objListColumnCollection As CListView.CListColumnCollection

			'Create List Column Collection
			objListColumnCollection = New CListView.CListColumnCollection

			'Add Column
			objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No"), 40, HorizontalAlignment.Center, True))
			objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_GroupName"), 150, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ListColumn_Address"), -2, HorizontalAlignment.Left, True))
			objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_WELL_USE, CResource.GetResource("ListColumn_WellUse"), 55, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_SEARCH_KEY, CResource.GetResource("ListColumn_SearchKey"), 55, HorizontalAlignment.Left, True))

			'Return
			Return objListColumnCollection
		End Function

		''' <summary>
		''' Reset List Columns
		''' </summary>
		''' <param name="objListColumnCollection"></param>
		''' <param name="lstView"></param>
		''' <remarks></remarks>
		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
			' Clearing the ListView first removes both its items and its columns, so calling this
			' again rebuilds the headers instead of appending duplicates.
			Dim objColumnHeaderCollection As ListView.ColumnHeaderCollection

			'Reset List View
			lstView.Clear()

			objColumnHeaderCollection = lstView.Columns

			'Add Columns
			For Each objListColumn As CListView.CListColumn In objListColumnCollection
				objListColumn.AddColumn(objColumnHeaderCollection)
			Next
		End Sub

		Public Shared Function LinkCancelToProgram(ByVal objOriginalGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr, _
												 ByVal objEditGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr, _
												 ByVal objProgramKeyCollection As DataObjectV751.Device.Address.CProgramKeyCollection, _
												 ByVal objParameterInfo As CParameterInfo _
												 ) As DialogResult
			' Neither case prompts or changes anything: the edited group is Empty, or its send
			' group is the same as the original's. Both return OK.
			If DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Empty = objEditGroupAbbr.EditFlag Then
				Return DialogResult.OK
			ElseIf objEditGroupAbbr.WhatIsMySendGroup() = objOriginalGroupAbbr.WhatIsMySendGroup() Then
				Return DialogResult.OK
			End If

			Dim msgboxFaxGroup As Library.CMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)
			' Answering No returns No and leaves the program keys untouched. Yes goes on to delete
			' the conflicting fax program keys.
			Dim iResultCfm As DialogResult = msgboxFaxGroup.ShowYesNoMsg("Message_ComfirmChangeSendGroup")
			If iResultCfm = DialogResult.No Then Return DialogResult.No

			For Each objPK As DataObjectV751.Device.Address.CProgramKey In objProgramKeyCollection
				' A program key is deleted only when all of these hold: it is an entry or in
				' error, its send group differs from the edited group's, its send mode is Fax, and
				' its address refers to this group. Group numbers are compared as integers, so
				' "002" and "2" match.
				If objPK.IsEntry() Or objPK.IsError() Then
					If objPK.WhatIsMySendGroup() <> objEditGroupAbbr.WhatIsMySendGroup() Then
						If CEnumDefine.SendModeType.Fax = objPK.WhatIsMySendMode() Then
							If Convert.ToInt32(objPK.SendConfiguration.AddressInfo.GroupAbbrNo) = Convert.ToInt32(objEditGroupAbbr.GroupAbbrNo) Then
								Call CProgramKey.DeleteProgramKey(objPK)
							End If
						End If
					End If
				End If
			Next
			' The list view is refreshed once after the loop, whether or not any key was deleted.
			objParameterInfo.UpdateListViewByDeleteGroupAbbr()

			Return DialogResult.OK
		End Function

		''' <summary>
		''' Delete Group Abbr
		''' </summary>
		''' <param name="objGroupAbbr"></param>
		''' <param name="objProgramKeyCollection"></param>
		''' <remarks></remarks>
		Public Shared Sub DeleteGroupAbbr(ByVal objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr, ByVal objProgramKeyCollection As DataObjectV751.Device.Address.CProgramKeyCollection)
			' None and Edit become Delete, and Add, EditDelete and AddDelete become Empty. Any
			' other flag is left as it is. In every case the group is then reset and program key
			' references to its number are removed.
			Select Case objGroupAbbr.EditFlag
				Case CEnumDefine.EEditFlag.None, CEnumDefine.EEditFlag.Edit
					objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Delete
				Case CEnumDefine.EEditFlag.Add
					objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Empty
				Case CEnumDefine.EEditFlag.EditDelete, CEnumDefine.EEditFlag.AddDelete
					objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Empty
			End Select

			objGroupAbbr.SetDefault(False)

			CProgramKey.RemoveGroupAbbrData(objProgramKeyCollection, objGroupAbbr.GroupAbbrNo)
		End Sub

		Public Shared Function IsLinkToTsi(ByVal objTsiSetting As DataObjectV751.Device.AdminSetting.Permanent.CTsi, _
										   ByVal objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr, _
										   Optional ByVal IsChkAbbr As Boolean = False) As Boolean
			Dim blnCheck As Boolean = False

			' The first TSI list is scanned first. A "GroupAbbr" destination matches on the group
			' number as a string. "Abbr" destinations are checked against the group's members only
			' when IsChkAbbr is True.
			For index As Integer = 0 To objTsiSetting.TsiList.Count - 1
				If objTsiSetting.TsiList(index).Destination = "GroupAbbr" Then
					If objTsiSetting.TsiList(index).GroupAbbrNo.Equals(objGroupAbbr.GroupAbbrNo) Then
						blnCheck = True
						Exit For
					End If
				ElseIf IsChkAbbr AndAlso objTsiSetting.TsiList(index).Destination = "Abbr" Then
					' Exit For leaves only this inner loop, so the outer scan continues, but
					' blnCheck stays True.
					For iAbbr As Integer = 0 To objGroupAbbr.AbbrNoList.Count - 1
						If objTsiSetting.TsiList(index).AbbrNo.Equals(objGroupAbbr.AbbrNoList(iAbbr).ToString()) Then
							blnCheck = True
							Exit For
						End If
					Next
				End If
			Next

			' TsiConfiguration2 is searched with the same rules only when the first list found no
			' link.
			If blnCheck = False Then
				' Check Groupabbr use TsiConfiguration2
				For index As Integer = 0 To objTsiSetting.TsiConfiguration2.TsiList.Count - 1
					If objTsiSetting.TsiConfiguration2.TsiList(index).Destination = "GroupAbbr" Then
						If objTsiSetting.TsiConfiguration2.TsiList(index).GroupAbbrNo.Equals(objGroupAbbr.GroupAbbrNo) Then
							blnCheck = True
							Exit For
						End If
					ElseIf IsChkAbbr AndAlso objTsiSetting.TsiConfiguration2.TsiList(index).Destination = "Abbr" Then
						For iAbbr As Integer = 0 To objGroupAbbr.AbbrNoList.Count - 1
							If objTsiSetting.TsiConfiguration2.TsiList(index).AbbrNo.Equals(objGroupAbbr.AbbrNoList(iAbbr).ToString()) Then
								blnCheck = True
								Exit For
							End If
						Next
					End If
				Next
			End If

			Return blnCheck
		End Function

		Public Shared Function IsLinkToFaxForwarding(ByVal objFaxForwarding As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CForwarding, _
													 ByVal objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr, _
													 Optional ByVal IsChkAbbr As Boolean = False) As Boolean
			Dim blnCheck As Boolean = False

			' Check Fax forwarding setting
			If Not objFaxForwarding.Condition Is Nothing AndAlso Not objFaxForwarding.Condition.Equals("None") Then
				If objFaxForwarding.Kind.Equals("Group") Then
					If objFaxForwarding.TargetNo.Equals(objGroupAbbr.GroupAbbrNo) Then
						blnCheck = True
					End If
				ElseIf IsChkAbbr AndAlso objFaxForwarding.Kind.Equals("Abbr") Then
					For index As Integer = 0 To objGroupAbbr.AbbrNoList.Count - 1
						If objFaxForwarding.TargetNo.Equals(objGroupAbbr.AbbrNoList(index).ToString()) Then
							blnCheck = True
							Exit For
						End If
					Next
				End If
			End If
			Return blnCheck
		End Function

		''' <summary>
		''' Resets every TSI entry in both lists that routes to sTargetNo through a "GroupAbbr"
		''' destination. Destination becomes "None", the numbers become "1" and TsiInfo becomes
		''' empty. Entries with other destinations keep their values even when their GroupAbbrNo
		''' matches. Returns False if an exception occurs, and entries already reset stay reset.
		''' </summary>
		Private Shared Function RemoveTsiGroupAbbr(ByVal sTargetNo As String, ByRef TsiList As DataObjectV751.Device.AdminSetting.Permanent.CTsi) As Boolean
			Dim bRetVal As Boolean = True

			Try
				For iIdx As Integer = 0 To TsiList.TsiList.Count - 1
					If TsiList.TsiList.Item(iIdx).GroupAbbrNo.Equals(sTargetNo) Then
						If TsiList.TsiList.Item(iIdx).Destination.Equals("GroupAbbr") Then
							TsiList.TsiList.Item(iIdx).Destination = "None"
							TsiList.TsiList.Item(iIdx).AbbrNo = "1"
							TsiList.TsiList.Item(iIdx).BoxNo = "1"
							TsiList.TsiList.Item(iIdx).GroupAbbrNo = "1"
							TsiList.TsiList.Item(iIdx).TsiInfo = ""
						End If
					End If
				Next

				' Delete Tsi TsiConfiguration2
				For iIdx As Integer = 0 To TsiList.TsiConfiguration2.TsiList.Count - 1
					If TsiList.TsiConfiguration2.TsiList.Item(iIdx).GroupAbbrNo.Equals(sTargetNo) Then
						If TsiList.TsiConfiguration2.TsiList.Item(iIdx).Destination.Equals("GroupAbbr") Then
							TsiList.TsiConfiguration2.TsiList.Item(iIdx).Destination = "None"
							TsiList.TsiConfiguration2.TsiList.Item(iIdx).AbbrNo = "1"
							TsiList.TsiConfiguration2.TsiList.Item(iIdx).BoxNo = "1"
							TsiList.TsiConfiguration2.TsiList.Item(iIdx).GroupAbbrNo = "1"
							TsiList.TsiConfiguration2.TsiList.Item(iIdx).TsiInfo = ""
						End If
					End If
				Next
			Catch
				bRetVal = False
			End Try

			Return bRetVal
		End Function

		''' <summary>
		''' Returns the first group whose number equals nGropNo as an integer, or Nothing if none
		''' does. A non-numeric GroupAbbrNo throws, because nothing here catches it.
		''' </summary>
		Public Shared Function GetGroupAbbrFromNo(ByVal objGroupAbbrCollection As DataObjectV751.Device.Address.CGroupAbbrCollection, ByVal nGropNo As Integer) As DataObjectV751.Device.Address.CGroupAbbr
			For Each objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr In objGroupAbbrCollection
				If Convert.ToInt32(objGroupAbbr.GroupAbbrNo) = nGropNo Then
					Return objGroupAbbr
				End If
			Next
			Return Nothing
		End Function
		''' <summary>
		''' Within this class, this hides the Visual Basic IsNumeric. It accepts any string that
		''' Double.TryParse accepts under the current culture, so "1.5" passes.
		''' </summary>
		Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
			Dim dNumber As Double = 0

			Return Double.TryParse(sCheck, dNumber)
		End Function

	End Class

    Public Class CommonBase
        ''' <summary>
        ''' Each status listed here maps to the same resource key. Any other value gives an empty
        ''' string.
        ''' </summary>
        Protected Shared Function getResource(ByVal enumErrorStatus As Define.Constant.Fixed.ERR_STATUS, ByVal strFormatPatternValue As String) As String
            '-- get ErrorResource
            Select Case enumErrorStatus
                Case Define.Constant.Fixed.ERR_STATUS.EnumValue
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.FormatPattern
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.MaxLength
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.MaxValue
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.MinLength
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.MinValue
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.Necessary
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.Numeric
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.System
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.Type
                    Return "ValidateError_Neccesary"
            End Select
            Return String.Empty
        End Function
    End Class
End Namespace
