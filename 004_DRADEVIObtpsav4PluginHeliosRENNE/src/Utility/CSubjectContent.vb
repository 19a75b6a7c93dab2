' Backs the scan subject, mail text and page name lists of the permanent admin settings. The
' Validator overloads run the shared Define.Validater on one object and turn its error status into
' a resource string. ImportDataValidator applies the page name overload to each entered item of a
' list and flags the failures. IsSubjectEdited and IsContentEdited compare the selected subject or
' content number between current and original settings, then fall back to the current list's
' edited state. The column builders share the three SUBITEM indexes and feed ResetListColumns,
' which rebuilds a ListView's headers.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace Utility
''' <summary>
''' Class for CSubjectContent.
''' </summary>
Public Class CSubjectContent

#Region "Variable"

    ''' <summary>
    ''' Column indexes used by all three column builders: 0 is the status column, 1 the number and 2
    ''' the subject, text or page name.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    Public Const SUBITEM_NUMBER As Integer = 1
    Public Const SUBITEM_NAME As Integer = 2

#End Region

#Region "Validate Function"

    ''' <summary>
    ''' Check Validate.
    ''' </summary>
    ''' <param name="objScan">[in] Instance of CScan.</param>
    ''' <param name="strErrorResource">[out] ErrorResource.</param>
    ''' <returns>[out] Result of Validate.</returns>
    Public Shared Function Validator(ByVal objScan As CScan, ByRef strErrorResource As String) As Boolean

        ' Cleared first so a successful check hands back an empty resource string.
        strErrorResource = ""

        ' The error details are read from the shared validator immediately after Execute, before
        ' any other validation can replace them.
        If Not Define.Validater.Execute(objScan) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Check Validate.
    ''' </summary>
    ''' <param name="objPageName">[in] Instance of CProgramPageName.</param>
    ''' <param name="strErrorResource">[out] ErrorResource.</param>
    ''' <returns>[out] Result of Validate.</returns>
    Public Shared Function Validator(ByVal objPageName As DataObjectV719.Device.Address.Parameter.CProgramPageName, ByRef strErrorResource As String) As Boolean

        strErrorResource = ""

        ' Page names go through Executes rather than Execute, a separate entry point on the same
        ' shared validator whose ErrorStatus is read on the next line.
        If Not Define.Validater.Executes(objPageName) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        Return True

    End Function

    ' V21修正課題 #27184 Page Name項目のインポート時のチェック強化対応
    ''' <summary>
    ''' Check Validate.
    ''' </summary>
    ''' <param name="objPageNameList">[in] Instance of CProgramPageNameList.</param>
    Public Shared Sub ImportDataValidator(ByVal objPageNameList As DataObjectV719.Device.Address.Parameter.CProgramPageNameList)

        ' Validator resets this to empty on every call, so each item's message replaces the
        ' previous one; only the EditFlag keeps a record of each failure.
        Dim strErrorResource As String = ""

        ' An empty list gives an upper bound of -1, so the loop body never runs.
        For intCount As Integer = 0 To objPageNameList.Count - 1

            ' Items with IsEntry False are skipped. A passing item keeps whatever EditFlag it
            ' already had, because only failures change the flag here.
            If objPageNameList(intCount).IsEntry = True Then
                If Not Validator(objPageNameList(intCount), strErrorResource) Then
                    objPageNameList(intCount).EditFlag = CEnumDefine.EEditFlag.Error
                End If
            End If

        Next
    End Sub

#End Region

#Region "Function"

    ''' <summary>
    ''' Check Edited.
    ''' </summary>
    ''' <param name="objDevicePermanentSetting">[in] Instance of CDevicePermanentSetting.</param>
    ''' <param name="objOriginalDevicePermanentSetting">[in] Instance of Original CDevicePermanentSetting.</param>
    ''' <returns>[out] Result of check.</returns>
    Public Shared Function IsSubjectEdited(ByVal objDevicePermanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting, ByVal objOriginalDevicePermanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting) As Boolean

        Dim intTmpSubjectNo As Integer

        ' Uses the class's own IsNumeric, which is Double.TryParse. A number of "3" gives 3, while
        ' an empty string or Nothing fails the parse and counts as 0.
        If IsNumeric(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo) Then
            intTmpSubjectNo = Convert.ToInt32(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo)
        Else
            intTmpSubjectNo = 0
        End If

        Dim intOrgSubjectNo As Integer

        ' The original setting is parsed the same way, so "" on one side and "0" on the other both
        ' end up as 0 and compare equal.
        If IsNumeric(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo) Then
            intOrgSubjectNo = Convert.ToInt32(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo)
        Else
            intOrgSubjectNo = 0
        End If

        ' A changed selection counts as an edit on its own; for example, current "2" against
        ' original "" gives 2 versus 0 and returns True without looking at the list.
        If intTmpSubjectNo <> intOrgSubjectNo Then
            Return True
        End If

        ' With equal numbers, the answer comes only from the current setting's SubjectSettingList;
        ' the original setting contributes nothing but its subject number.
        Return objDevicePermanentSetting.Scan.SubjectSettingList.IsEdited()
    End Function

    ''' <summary>
    ''' Check Error.
    ''' </summary>
    ''' <param name="objSubjectSettingCollection">[in] Instance of CSubjectSettingCollection.</param>
    ''' <returns>[out] Result of check.</returns>
    Public Shared Function IsSubjectError(ByVal objSubjectSettingCollection As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection) As Boolean
        ' The collection decides what counts as an error; this only forwards its answer.
        Return objSubjectSettingCollection.IsError()
    End Function

    ''' <summary>
    ''' Check Edited.
    ''' </summary>
    ''' <param name="objDevicePermanentSetting">[in] Instance of CDevicePermanentSetting.</param>
    ''' <param name="objOriginalDevicePermanentSetting">[in] Instance of Original CDevicePermanentSetting.</param>
    ''' <returns>[out] Result of check.</returns>
    Public Shared Function IsContentEdited(ByVal objDevicePermanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting, ByVal objOriginalDevicePermanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting) As Boolean

        Dim intTmpContentNo As Integer

        ' Same parsing as for SubjectNo: values that Double.TryParse rejects, including empty and
        ' Nothing, become 0.
        If IsNumeric(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo) Then
            intTmpContentNo = Convert.ToInt32(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo)
        Else
            intTmpContentNo = 0
        End If

        Dim intOrgContentNo As Integer

        If IsNumeric(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo) Then
            intOrgContentNo = Convert.ToInt32(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo)
        Else
            intOrgContentNo = 0
        End If

        ' A change of the selected content number alone is enough to report an edit.
        If intTmpContentNo <> intOrgContentNo Then
            Return True
        End If

        ' Otherwise only the current ContentSettingList's own edited state is consulted.
        Return objDevicePermanentSetting.Scan.ContentSettingList.IsEdited()
    End Function

    ''' <summary>
    ''' Check Error.
    ''' </summary>
    ''' <param name="objContentSettingCollection">[in] Instance of CContentSettingCollection.</param>
    ''' <returns>[out] Result of check.</returns>
    Public Shared Function IsContentError(ByVal objContentSettingCollection As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection) As Boolean
        Return objContentSettingCollection.IsError()
    End Function


    ''' <summary>
    ''' Create CListColumnCollection.
    ''' </summary>
    ''' <returns>[out] Instance of CListColumnCollection.</returns>
    Public Shared Function CreateListContentColumns() As MainControl.CListView.CListColumnCollection

        ' The name column gets width -2, unlike the fixed widths of the status and number columns;
        ' this builder differs from CreateListSubjectColumns only in the ListColumn_MailText
        ' header key.
        Return New MainControl.CListView.CListColumnCollection() From {
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True),
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_NAME, CResource.GetResource("ListColumn_MailText", "", ""), -2, HorizontalAlignment.Left, True)
    }
    End Function

    ''' <summary>
    ''' Create CListColumnCollection.
    ''' </summary>
    ''' <returns>[out] Instance of CListColumnCollection.</returns>
    Public Shared Function CreateListSubjectColumns() As MainControl.CListView.CListColumnCollection

        ' Identical to the content columns apart from the ListColumn_MailTitle header key, so both
        ' lists fill their subitems with the same indexes.
        Return New MainControl.CListView.CListColumnCollection() From {
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True),
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_NAME, CResource.GetResource("ListColumn_MailTitle", "", ""), -2, HorizontalAlignment.Left, True)
    }
    End Function

    ''' <summary>
    ''' Set ListColumns.
    ''' </summary>
    ''' <param name="objListColumnCollection">[in] Instance of CListColumnCollection.</param>
    ''' <param name="lstView">[in] Instance of ListView.</param>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)

        ' ListView.Clear drops the items together with the columns, so callers must refill the
        ' rows after rebuilding the headers.
        lstView.Clear()

        'ScanSubject LetterContent List
        For Each objCListColumn As MainControl.CListView.CListColumn In objListColumnCollection

            objCListColumn.AddColumn(lstView.Columns)

        Next

    End Sub

    ''' <summary>
    ''' Create CListColumnCollection.
    ''' </summary>
    ''' <returns>[out] Instance of CListColumnCollection.</returns>
    Public Shared Function CreateListPageNameColumns() As MainControl.CListView.CListColumnCollection

        ' Same layout as the subject and content columns, but the number column is 70 wide instead
        ' of 40.
        Return New MainControl.CListView.CListColumnCollection() From {
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 70, HorizontalAlignment.Center, True),
        New MainControl.CListView.CListColumn(CSubjectContent.SUBITEM_NAME, CResource.GetResource("ListColumn_PageName", "", ""), -2, HorizontalAlignment.Left, True)
    }
    End Function

    ''' <summary>
    ''' Check Error.
    ''' </summary>
    ''' <param name="objPageNameSettingCollection">[in] Instance of CProgramPageNameList.</param>
    ''' <returns>[out] Result of check.</returns>
    Public Shared Function IsPageNameError(ByVal objPageNameSettingCollection As DataObjectV719.Device.Address.Parameter.CProgramPageNameList) As Boolean
        ' Reports the list's own error state, which ImportDataValidator can have raised by setting
        ' EditFlag to Error on failing items.
        Return objPageNameSettingCollection.IsError()
    End Function

    ''' <summary>
    ''' Check Edited.
    ''' </summary>
    ''' <param name="objPageNameSetting">[in] Instance of CProgramPageNameList.</param>
    ''' <returns>[out] Result of check.</returns>
    Public Shared Function IsPageNameEdited(ByVal objPageNameSetting As DataObjectV719.Device.Address.Parameter.CProgramPageNameList) As Boolean

        ' Forwards the list's own edited state; unlike subjects and contents, no selected number
        ' is compared here.
        Return objPageNameSetting.IsEdited()

    End Function

    ''' <summary>
    ''' Check Numeric.
    ''' </summary>
    ''' <param name="sCheck">[in] Value of string.</param>
    ''' <returns>[out] Result of check.</returns>
    Private Shared Function IsNumeric(sCheck As String) As Boolean

        ' Inside this class, this private helper replaces the Visual Basic IsNumeric. It accepts
        ' whatever Double.TryParse accepts under the current culture and throws the parsed value
        ' away, so Nothing and "" give False.
        Dim dNum As Double = 0

        Return Double.TryParse(sCheck, dNum)
    End Function

#End Region

End Class
End Namespace
