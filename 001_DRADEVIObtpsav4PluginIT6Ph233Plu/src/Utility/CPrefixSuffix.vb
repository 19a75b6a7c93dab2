' Static helpers for the scan prefix and suffix settings. Validator checks the whole scan setting
' through the shared validator and turns a failure into an error resource key. Four pass-throughs
' report the edited and error state of the prefix and suffix collections separately.
' CreateListColumns produces the four column definitions, and ResetListColumns clears a ListView
' and adds them, so the collection returned by the first is the input to the second.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI

Namespace Utility
    Public Class CPrefixSuffix
#Region "TargetList"
        ''' <summary>
        ''' Subitem indexes for the prefix and suffix list. CreateListColumns adds the columns in
        ''' this order, so each constant is also that column's position.
        ''' </summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        Public Const SUBITEM_NUMBER As Integer = 1
        Public Const SUBITEM_PREFIX As Integer = 2
        Public Const SUBITEM_SUFFIX As Integer = 3
#End Region

        ''' <summary>
        ''' Validate Scan setting
        ''' </summary>
        ''' <param name="objScan"></param>
        ''' <param name="strErrorResource"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objScan As DataObjectV751.Device.AdminSetting.Permanent.CScan, ByRef strErrorResource As String) As Boolean
            strErrorResource = ""

            ' The whole scan setting is validated, not only its prefix and suffix collections. On
            ' failure strErrorResource receives the key built from the validator's last status and
            ' format pattern; on success it stays empty.
            If Not Define.Validater.Execute(objScan) Then
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' check edit
        ''' </summary>
        ''' <param name="objPrefixSettingCollection"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsPrefixEdited(ByVal objPrefixSettingCollection As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection) As Boolean
            ' The prefix and suffix collections report their edited and error state independently,
            ' each through its own pair of functions.
            Return objPrefixSettingCollection.IsEdited
        End Function

        ''' <summary>
        ''' check error
        ''' </summary>
        ''' <param name="objPrefixSettingCollection"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsPrefixError(ByVal objPrefixSettingCollection As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection) As Boolean
            Return objPrefixSettingCollection.IsError()
        End Function

        ''' <summary>
        ''' check edit
        ''' </summary>
        ''' <param name="objSuffixSettingCollection"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsSuffixEdited(ByVal objSuffixSettingCollection As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection) As Boolean
            Return objSuffixSettingCollection.IsEdited
        End Function

        ''' <summary>
        ''' check error
        ''' </summary>
        ''' <param name="objSuffixSettingCollection"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsSuffixError(ByVal objSuffixSettingCollection As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection) As Boolean
            Return objSuffixSettingCollection.IsError()
        End Function

        ''' <summary>
        ''' Create List Columns
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection
            ' There are four columns: status, number, prefix and suffix, each with a header text
            ' from resources. Prefix and suffix are 100 wide and left aligned, and the number
            ' column is centered.
            Dim objListColumnCollection As CListView.CListColumnCollection

            'Create List Column Collection
            objListColumnCollection = New CListView.CListColumnCollection

            'Add Column
            objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No"), 40, HorizontalAlignment.Center, True))
            objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_PREFIX, CResource.GetResource("ListColumn_Prefix"), 100, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListView.CListColumn(SUBITEM_SUFFIX, CResource.GetResource("ListColumn_Suffix"), 100, HorizontalAlignment.Left, True))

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
            ' Clearing the ListView first removes its existing items and columns, so repeated
            ' calls rebuild the headers instead of appending to them.
            Dim objColumnHeaderCollection As ListView.ColumnHeaderCollection

            'Reset List View
            lstView.Clear()

            objColumnHeaderCollection = lstView.Columns

            'Add Columns
            For Each objListColumn As CListView.CListColumn In objListColumnCollection
                objListColumn.AddColumn(objColumnHeaderCollection)
            Next
        End Sub
    End Class
End Namespace
