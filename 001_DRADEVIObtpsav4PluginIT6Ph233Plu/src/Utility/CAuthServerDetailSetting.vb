' Provides list-view columns, combo-box item lists and validation helpers for authentication
' server settings. Validator has two overloads. One checks a CAuthMode's server setting together
' with its authentication-cache flag; the other checks a single server info entry. Both go through
' the shared Define.Validater and turn its ErrorStatus into a resource name returned ByRef.
' AllValidator runs the first check only to raise an error flag. IsDuplicate compares server names
' across a list and is not called by either Validator.
Imports System.Windows.Forms

Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIOCOMMON = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIOAUTH = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIOAUTHPARAM = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports PSDefine = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView

Namespace Utility
    Public Class CAuthServerDetailSetting

        ''' <summary>
        ''' Sub-item indices passed as the first argument of each CListColumn in CreateListColumns.
        ''' </summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        Public Const SUBITEM_NUMBER As Integer = 1
        Public Const SUBITEM_NAME As Integer = 2
        Public Const SUBITEM_SERVER_TYPE As Integer = 3

        ''' <summary>
        ''' Reads IsServerEdited on the auth setting, so the rule for what counts as edited lives in
        ''' CAuthSetting.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objServerSetting As DRADEVIOAUTH.CAuthSetting) As Boolean
            Return objServerSetting.IsServerEdited
        End Function

        ''' <summary>
        ''' Reads IsServerError on the auth setting; this method adds no checks of its own.
        ''' </summary>
        Public Shared Function IsError(ByVal objServerSetting As DRADEVIOAUTH.CAuthSetting) As Boolean
            Return objServerSetting.IsServerError
        End Function

        ''' <summary>リストのカラムを作成します</summary>
        ''' <returns>ListColumnCollection</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListColumnCollection

            Dim objListColumnCollection As New CListColumnCollection
            ' Widths are 65, 40 and 100 for status, number and domain name, with only the number
            ' column centered. The server type column gets -2, which is passed to CListColumn as
            ' given.
            objListColumnCollection.Add(New CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            objListColumnCollection.Add(New CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_DomainName", "", ""), 100, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListColumn(SUBITEM_SERVER_TYPE, Library.CResource.GetResource("ListColumn_ServerType", "", ""), -2, HorizontalAlignment.Left, True))

            Return objListColumnCollection

        End Function

        ''' <summary>リストビューのカラムを作成します</summary>
        ''' <param name="objListColumnCollection">CListColumnCollectionオブジェクト</param>
        ''' <param name="lstView">Listviewコントロール</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As Listview)

            ' ListView.Clear removes both the existing items and the existing columns. Columns are
            ' then added back in collection order, and rows must be filled in again afterwards.
            lstView.Clear()
            Dim lvdColumnHeader As ListView.ColumnHeaderCollection = lstView.Columns
            For Each lcColumn As CListColumn In objListColumnCollection
                lcColumn.AddColumn(lvdColumnHeader)
            Next
            Return

        End Sub

        ''' <summary>ローカル認証LDAP認証方式の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetLdapAuthenticationItemList() As ArrayList
            Dim aryLdapAuthenticationItemList As ArrayList = New ArrayList

            ' The combo values Simple and Sasl are fixed strings; only the displayed text comes
            ' from resources.
            aryLdapAuthenticationItemList.Add(New CComboBoxListItem("Simple", Library.CResource.GetResource("AuthenticationMethod_Simple", "", "")))
            aryLdapAuthenticationItemList.Add(New CComboBoxListItem("Sasl", Library.CResource.GetResource("AuthenticationMethod_Sasl", "", "")))
            Return aryLdapAuthenticationItemList
        End Function

        ''' <summary>サーバー設定の検証（ドメイン名のチェック）</summary>
        ''' <param name="objServerSetting">CAuthModeオブジェクト</param>
        ''' <param name="intListIndex">CAuthModeオブジェクトを配列で受け取っている時、その配列位置を渡します</param>
        ''' <param name="strErrorResource">エラーリソース名</param>
        ''' <returns>True:検証成功 False:検証失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objServerSetting As DRADEVIOAUTHPARAM.CAuthMode, ByVal intListIndex As Integer, ByRef strErrorResource As String) As Boolean

            ' Cleared first so that the caller sees an empty resource name when validation passes.
            strErrorResource = ""
            'ドメイン名と認証キャッシュのチェック
            If Define.Validater.Execute(objServerSetting.ServerSetting, objServerSetting.IsAuthenticationCash) = False Then
                ' Runs when Execute fails. The shared validator's pattern is passed to ToResource
                ' with its ErrorStatus and then stored back, so later readers of
                ' ErrorFormatPatternValue see the value it has after that call.
                Dim strFormatPattern As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strFormatPattern)
                Define.Validater.ErrorFormatPatternValue = strFormatPattern
                Return False
            End If

            ' In this overload, only the shared validator decides the result.
            Return True

        End Function

        ''' <summary>サーバー設定の検証（サーバー情報のチェック）</summary>
        ''' <param name="objAuthenticationServerInfo">CAuthenticationServerInfo</param>
        ''' <param name="intListIndex">CAuthenticationServerInfoオブジェクトを配列で受け取っている時、その配列位置を渡します</param>
        ''' <param name="objAuthenticationServerInfoList">CAuthenticationServerInfoListオブジェクト</param>
        ''' <param name="strErrorResource">エラーリソース名</param>
        ''' <returns>True:検証成功 False:検証失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objAuthenticationServerInfo As DRADEVIOAUTHPARAM.CAuthenticationServerInfo, ByVal intListIndex As Integer, ByVal objAuthenticationServerInfoList As DRADEVIOAUTHPARAM.CAuthenticationServerInfoList, ByRef strErrorResource As String) As Boolean
            ' Cleared first so that a stale value from the caller never survives a passing run.
            strErrorResource = ""
            'データアイテムのチェック
            If Define.Validater.Execute(objAuthenticationServerInfo) = False Then
                'エラー発生の場合
                Dim strFormatPattern As String = Define.Validater.ErrorFormatPatternValue
                ' Same translation as the CAuthMode overload: ErrorStatus and the shared pattern
                ' give the resource name, and the pattern is written back afterwards.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strFormatPattern)
                Define.Validater.ErrorFormatPatternValue = strFormatPattern
                Return False
            End If

            ' Whenever this line is reached, strErrorResource is still empty, so the result is
            ' True. Duplicate server names are not checked here; IsDuplicate is a separate method.
            If strErrorResource = "" Then
                Return True
            Else
                Return False
            End If

        End Function

        ''' <summary>サーバー設定の検証（すべてのデータチェック）</summary>
        ''' <param name="objServerSetting">CAuthModeオブジェクト</param>
        ''' <param name="IsError">True:検証エラーが発生した</param>
        ''' <remarks></remarks>
        Public Shared Sub AllValidator(ByVal objServerSetting As DRADEVIOAUTHPARAM.CAuthMode, ByRef IsError As Boolean)
            'ドメイン名と認証キャッシュのチェック
            If Define.Validater.Execute(objServerSetting.ServerSetting, objServerSetting.IsAuthenticationCash) = False Then
                ' The flag is only ever set, never cleared. A caller can start with False, run
                ' this over several settings and read one combined result. No error resource is
                ' produced.
                IsError = True      'エラー発生
            End If
        End Sub

        ''' <summary>サーバー情報の重複チェック</summary>
        ''' <param name="objAuthenticationServerInfo">CAuthenticationServerInfoオブジェクト</param>
        ''' <param name="intListIndex">CAuthenticationServerInfoオブジェクトを配列で受け取っている時、その配列位置を渡します</param>
        ''' <param name="objAuthenticationServerInfoList">CAuthenticationServerInfoListオブジェクト</param>
        ''' <returns>True:重複している False:重複していない</returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicate(ByVal objAuthenticationServerInfo As DRADEVIOAUTHPARAM.CAuthenticationServerInfo, ByVal intListIndex As Integer, ByVal objAuthenticationServerInfoList As DRADEVIOAUTHPARAM.CAuthenticationServerInfoList) As Boolean

            Dim blnDuplicate As Boolean = False

            ' Scans the whole list and skips position intListIndex, so an entry is not compared
            ' with itself. An index outside the list, such as -1, compares against every item.
            For intCnt As Integer = 0 To objAuthenticationServerInfoList.Count - 1
                'CAuthenticationServerInfo同士の比較なので同じアイテムを除外する
                If intCnt <> intListIndex Then
                    'データをチェック
                    If objAuthenticationServerInfoList(intCnt).ServerName <> "" Then
                        ' Entries with an empty ServerName are skipped, so an empty candidate
                        ' never counts as a duplicate. Example: names S1, empty, S2, with
                        ' intListIndex 2 and candidate S1, match at position 0 and return True.
                        If objAuthenticationServerInfoList(intCnt).ServerName = objAuthenticationServerInfo.ServerName Then
                            '重複している
                            blnDuplicate = True
                            Exit For
                        End If
                    End If
                End If
            Next

            Return blnDuplicate
        End Function

        ''' <summary>三元制限の対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetFunctionLimit3Way() As ArrayList
            Dim arySafetyNetItemList As ArrayList = New ArrayList

            ' The values are All, BlackOnly and Off. All is paired with the EnableColorBlack text,
            ' and Off with NonPermission.
            arySafetyNetItemList.Add(New CComboBoxListItem("All", Library.CResource.GetResource("EnableColorBlack", "", "")))
            arySafetyNetItemList.Add(New CComboBoxListItem("BlackOnly", Library.CResource.GetResource("EnableBlackOnly", "", "")))
            arySafetyNetItemList.Add(New CComboBoxListItem("Off", Library.CResource.GetResource("NonPermission", "", "")))
            Return arySafetyNetItemList
        End Function


        ''' <summary>ファクスアドレス帳からの宛先手動入力の設定値対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetFunctionLimitAddressManualInput() As ArrayList
            Dim arySafetyNetItemList As ArrayList = New ArrayList

            ' The values are On, FaxOnly and Off. On shows the Permission text and Off shows
            ' NonPermission.
            arySafetyNetItemList.Add(New CComboBoxListItem("On", Library.CResource.GetResource("Permission", "", "")))
            arySafetyNetItemList.Add(New CComboBoxListItem("FaxOnly", Library.CResource.GetResource("FaxOnly", "", "")))
            arySafetyNetItemList.Add(New CComboBoxListItem("Off", Library.CResource.GetResource("NonPermission", "", "")))

            Return arySafetyNetItemList
        End Function

        ''' <summary>モノクロ制限の設定値対象リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetFunctionLimitMonochrome2Way() As ArrayList
            Dim arySafetyNetItemList As ArrayList = New ArrayList

            ' Two-way version of the list: All shows Permission, and Off shows NonPermission.
            arySafetyNetItemList.Add(New CComboBoxListItem("All", Library.CResource.GetResource("Permission", "", "")))
            arySafetyNetItemList.Add(New CComboBoxListItem("Off", Library.CResource.GetResource("NonPermission", "", "")))
            Return arySafetyNetItemList
        End Function
    End Class
End Namespace
