Option Strict On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace Utility
    ''' <summary>
    ''' Shared helpers for the scan prefix and suffix lists: validation of the CScan object,
    ''' separate edit and error checks for each list, and list-view columns.
    ''' </summary>
    Public Class CPrefixSuffix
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
        ''' Sub item in [Prefix] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_PREFIX As Integer = 2

        ''' <summary>
        ''' Sub item in [Suffix] column
        ''' </summary>
        ''' <remarks></remarks>
        Public Const SUBITEM_SUFFIX As Integer = 3

#Region " Validator Function"
        ''' <summary>
        ''' Check validate [prefixSuffix] item
        ''' </summary>
        ''' <param name="objScan"></param>
        ''' <param name="strErrorResource"></param>
        ''' <returns>True: if is valid; False: if is invalid</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(objScan As CScan, ByRef strErrorResource As String) As Boolean

            strErrorResource = ""
            ' The whole CScan object is passed to the validator, not only the prefix and suffix
            ' lists.
            If Not Define.Validater.Execute(objScan) Then
                ' The error values come from Define.Validater itself, so they must be read right
                ' after Execute and before any other validation runs.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
                Return False
            End If

            Return True
        End Function

#End Region

#Region " Common"

        ''' <summary>
        ''' Check Prefix data is edit by checking IsEditFlag of objPrefixSettingCollection
        ''' </summary>
        ''' <param name="objPrefixSettingCollection">objPrefixSettingCollection</param>
        ''' <returns>True: if data is edited; False: if data is not edited </returns>
        ''' <remarks></remarks>
        Public Shared Function IsPrefixEdited(objPrefixSettingCollection As CPrefixSettingCollection) As Boolean

            Dim isEditFlag As Boolean = False

            ' Prefix and suffix are checked separately. A caller that needs the state of both
            ' lists must call both functions.
            isEditFlag = objPrefixSettingCollection.IsEdited

            Return isEditFlag

        End Function

        ''' <summary>
        ''' Check Prefix data is error by checking IsError of objPrefixSettingCollection
        ''' </summary>
        ''' <param name="objPrefixSettingCollection">objPrefixSettingCollection</param>
        ''' <returns>True: if data is error; False: if data is not error </returns>
        ''' <remarks></remarks>
        Public Shared Function IsPrefixError(objPrefixSettingCollection As CPrefixSettingCollection) As Boolean

            Dim isError As Boolean = False

            isError = objPrefixSettingCollection.IsError

            Return isError

        End Function

        ''' <summary>
        ''' Check Suffix data is edit by checking IsEditFlag of objSuffixSettingCollection
        ''' </summary>
        ''' <param name="objSuffixSettingCollection">objSuffixSettingCollection</param>
        ''' <returns>True: if data is edited; False: if data is not edited </returns>
        ''' <remarks></remarks>
        Public Shared Function IsSuffixEdited(objSuffixSettingCollection As CSuffixSettingCollection) As Boolean

            Dim isEditFlag As Boolean = False

            isEditFlag = objSuffixSettingCollection.IsEdited

            Return isEditFlag

        End Function

        ''' <summary>
        ''' Check Suffix data is error by checking IsError of objSuffixSettingCollection
        ''' </summary>
        ''' <param name="objSuffixSettingCollection">objSuffixSettingCollection</param>
        ''' <returns>True: if data is error; False: if data is not error </returns>
        ''' <remarks></remarks>
        Public Shared Function IsSuffixError(objSuffixSettingCollection As CSuffixSettingCollection) As Boolean

            Dim isError As Boolean = False

            isError = objSuffixSettingCollection.IsError

            Return isError

        End Function

#End Region

#Region " ListView Function"

        ''' <summary>
        ''' Create list column for listview
        ''' </summary>
        ''' <returns>CListColumnCollection</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection

            ' Each column index comes from a SUBITEM constant, so sub-items in every row must
            ' follow the same order. Prefix and suffix columns share a width of 100.
            Dim objListColumnCollection As New CListView.CListColumnCollection From {
                New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True),
                New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True),
                New CListView.CListColumn(SUBITEM_PREFIX, CResource.GetResource("ListColumn_Prefix", "", ""), 100, HorizontalAlignment.Left, True),
                New CListView.CListColumn(SUBITEM_SUFFIX, CResource.GetResource("ListColumn_Suffix", "", ""), 100, HorizontalAlignment.Left, True)
            }

            Return objListColumnCollection
        End Function

        ''' <summary>
        ''' Reset list column
        ''' </summary>
        ''' <param name="objListColumnCollection"></param>
        ''' <param name="lstView"></param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)

            Dim objListColumnHeader As ListView.ColumnHeaderCollection

            ' ListView.Clear removes both items and columns, so rows must be loaded again after
            ' the columns are rebuilt.
            lstView.Clear()


            objListColumnHeader = lstView.Columns

            For Each objColumn As CListView.CListColumn In objListColumnCollection
                objColumn.AddColumn(objListColumnHeader)
            Next

        End Sub

#End Region

    End Class
End Namespace
