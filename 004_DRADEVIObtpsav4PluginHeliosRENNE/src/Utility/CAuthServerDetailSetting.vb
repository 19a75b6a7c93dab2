' Supports the authentication server detail settings: the column layout of the selected server
' list, combo box choices for LDAP authentication and function limits, and checks on server
' settings. CreateListColumns and ResetListColumns are used together; the first builds four column
' descriptors keyed by the SUBITEM constants and the second rebuilds a ListView's headers from
' them. The first Validator overload and AllValidator check a CAuthMode's ServerSetting together
' with its IsAuthenticationCash flag through the shared Validater, while the other overload checks
' one CAuthenticationServerInfo. IsDuplicate compares a server entry's name against the rest of
' its list.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports System.Collections

Namespace Utility
    Public Class CAuthServerDetailSetting

        'Selected auth server item list view column
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        Public Const SUBITEM_NUMBER As Integer = 1
        Public Const SUBITEM_NAME As Integer = 2
        Public Const SUBITEM_SERVER_TYPE As Integer = 3

        ''' <summary>
        ''' Reads IsServerEdited and IsServerError of the CAuthSetting rather than general IsEdited
        ''' and IsError flags.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
            Return objServerSetting.IsServerEdited
        End Function

        Public Shared Function IsError(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
            Return objServerSetting.IsServerError
        End Function

        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection
            Dim objListColumns As New MainControl.CListView.CListColumnCollection
            ' Columns are added in SUBITEM order 0 to 3 with widths 65, 40 and 100; the server
            ' type column is given -2 instead of a fixed width, and only the number column is
            ' centered.
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthServerDetailSetting.SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left))
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthServerDetailSetting.SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No"), 40, HorizontalAlignment.Center))
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthServerDetailSetting.SUBITEM_NAME, Library.CResource.GetResource("ListColumn_DomainName"), 100, HorizontalAlignment.Left))
            objListColumns.Add(New MainControl.CListView.CListColumn(CAuthServerDetailSetting.SUBITEM_SERVER_TYPE, Library.CResource.GetResource("ListColumn_ServerType"), -2, HorizontalAlignment.Left))
            Return objListColumns
        End Function

        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)
            ' Clear also drops every existing column and item, so rows must be filled again after
            ' this call.
            lstView.Clear()

            Dim objColumnHeaderCollection As ListView.ColumnHeaderCollection = lstView.Columns
            For Each objListColumn As MainControl.CListView.CListColumn In objListColumnCollection
                objListColumn.AddColumn(objColumnHeaderCollection)
            Next
        End Sub

        Public Shared Function GetLdapAuthenticationItemList() As ArrayList
            Dim lstItemList As New ArrayList

            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Simple", Library.CResource.GetResource("AuthenticationMethod_Simple")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Sasl", Library.CResource.GetResource("AuthenticationMethod_Sasl")))
            Return lstItemList
        End Function

        Public Shared Function Validator(ByVal objServerSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode, _
                                         ByVal intListIndex As Integer, _
                                         ByRef strErrorResource As String) As Boolean

            ' Reset first so that on success the caller gets an empty string.
            strErrorResource = ""

            'Checker実行
            If Not Validater.Execute(objServerSetting.ServerSetting, objServerSetting.IsAuthenticationCash) Then
                ' The failing status and format pattern left on Validater by the Execute call are
                ' converted to the error resource.
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If

            Return True
        End Function

        Public Shared Function Validator(ByVal objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo, _
                                         ByVal intListIndex As Integer, _
                                         ByVal objAuthenticationServerInfoList As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList, _
                                         ByRef strErrorResource As String) As Boolean

            strErrorResource = ""

            'Checker実行
            If Not Validater.Execute(objAuthenticationServerInfo) Then
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If

            If strErrorResource = "" Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' Runs the same ServerSetting check as the first Validator but only raises the ByRef flag.
        ''' It never sets IsError back to False, so the caller starts it at False, and several calls
        ''' can share one flag, with any failure leaving it True.
        ''' </summary>
        Public Shared Sub AllValidator(ByVal objServerSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode, _
                                        ByRef IsError As Boolean)
            'Checker実行
            If Not Validater.Execute(objServerSetting.ServerSetting, objServerSetting.IsAuthenticationCash) Then
                IsError = True
            End If
        End Sub

        Public Shared Function IsDuplicate(ByVal objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo, _
                                           ByVal intListIndex As Integer, _
                                           ByVal objAuthenticationServerInfoList As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList) As Boolean
            ' Starts as not duplicated, so an empty list, or a list holding only the entry itself,
            ' returns False.
            Dim blnDuplicate As Boolean = False

            For i As Integer = 0 To objAuthenticationServerInfoList.Count - 1
                ' The entry's own position is skipped and list entries with an empty ServerName
                ' never match, so an unnamed server is never reported. For names A, empty, A with
                ' intListIndex 0 and name A, index 0 is skipped, index 1 is empty, and index 2
                ' matches, so the loop stops with True. An index of -1 skips nothing, so an entry
                ' not in the list is compared against every named entry.
                If i <> intListIndex AndAlso _
                    objAuthenticationServerInfoList(i).ServerName <> "" AndAlso _
                    objAuthenticationServerInfoList(i).ServerName = objAuthenticationServerInfo.ServerName Then
                    blnDuplicate = True
                    Exit For
                End If
            Next

            Return blnDuplicate
        End Function

        Public Shared Function GetFunctionLimit3Way() As ArrayList
            Dim lstItemList As New ArrayList

            ' The stored values are All, BlackOnly and Off; All is shown with the color and black
            ' text and Off with the non-permission text.
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("All", Library.CResource.GetResource("EnableColorBlack")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("BlackOnly", Library.CResource.GetResource("EnableBlackOnly")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("NonPermission")))

            Return lstItemList
        End Function

        Public Shared Function GetFunctionLimitAddressManualInput() As ArrayList
            Dim lstItemList As New ArrayList

            ' The values are On, FaxOnly and Off, with On shown as Permission.
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("FaxOnly", Library.CResource.GetResource("FaxOnly")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("NonPermission")))

            Return lstItemList
        End Function

        Public Shared Function GetFunctionLimitMonochrome2Way() As ArrayList
            Dim lstItemList As New ArrayList

            ' Only two choices here, All as Permission and Off as NonPermission, with no
            ' black-only middle value.
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("All", Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("NonPermission")))

            Return lstItemList
        End Function

    End Class
End Namespace
