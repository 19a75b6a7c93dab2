' Supports the authentication server list screen: the list-view column layout,
' authentication-method combo lists that shrink in FIPS mode, and validation of server entries.
' Validator runs the shared Validater on one CAuthenticationServerInfo and turns a failure status
' into a resource key. AllValidator walks the whole list, skips positions where IsEntry is false,
' and sets EditFlag to Error on each entry that fails. IsEdited and IsError only read the state
' kept by the list itself.
#Region " Imports "

Imports System.Collections
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

#End Region

Namespace Utility
''' <summary>
''' 1.0.0.20 サーバー設定共通処理のための共有クラス
''' 1.0.1.2 (No.07)サーバー情報設定時のサーバー種類の選択方法対応に伴う修正
''' </summary>
''' <remarks></remarks>
''' <histroy>
''' 1.0.0.20 Created
''' </histroy>
Public Class CAuthServerSetting
#Region " Constants "

    ''' <summary>
    ''' Column indexes for the list view; CreateListColumns builds columns for edit mode, number and
    ''' server type.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    Public Const SUBITEM_NUMBER As Integer = 1
    Public Const SUBITEM_NAME As Integer = 2
    Public Const SUBITEM_SERVER_TYPE As Integer = 3

#End Region

#Region " Shared Methods "

    ''' <summary>
    ''' サーバー設定用編集時コントロール表示制御
    ''' </summary>
    ''' <param name="objServerGroupSetting"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' 1.0.0.20 Created
    ''' 1.0.1.2 リソース取得処理を外部化.メッセージ変更対応 (No.07)
    ''' </histroy>
    Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
        ' Edit state comes from the authentication server list's own tracking.
        Return objServerGroupSetting.AuthenticationServerInfoList.IsEdited
    End Function 'IsEdited

    ''' <summary>
    ''' サーバー設定用エラー情報設定
    ''' </summary>
    ''' <param name="objServerGroupSetting"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' 1.0.0.20 Created
    ''' </histroy>
    Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
        Return objServerGroupSetting.AuthenticationServerInfoList.IsError
    End Function 'IsError

    ''' <summary>
    ''' カラムヘッダの作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' 1.0.0.20 Created
    ''' 1.0.1.2 リソース取得処理を外部化.メッセージ変更対応 (No.07)
    ''' </histroy>
    Public Shared Function CreateListColumns() As CListView.CListColumnCollection
        ' Builds three columns; here the number column is centered and its width is 40.
        Return New CListView.CListColumnCollection From {
            New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left, True), 'Status
            New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No"), 40, HorizontalAlignment.Center, True), 'No
            New CListView.CListColumn(SUBITEM_SERVER_TYPE, CResource.GetResource("ListColumn_ServerType"), -2, HorizontalAlignment.Left, True) 'ServerType SMD_HA-5-0063 add
        }
    End Function 'CreateListColumns

    ''' <summary>
    ''' カラムヘッダの再構築
    ''' </summary>
    ''' <param name="objListColumnCollection">カラムコレクション</param>
    ''' <param name="lstView">リストビュー</param>
    ''' <remarks></remarks>
    ''' <hisotry>
    ''' 1.0.0.22 Created
    ''' </hisotry>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
        ' ListView.Clear drops both the columns and the items, then the columns are re-added in
        ' the collection's order.
        lstView.Clear()
        Dim clmCollection As ListView.ColumnHeaderCollection = lstView.Columns
        For Each ListColumn As CListView.CListColumn In objListColumnCollection
            ListColumn.AddColumn(clmCollection)
        Next
    End Sub 'ResetListColumns

    ''' <summary>
    ''' Select
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' 1.0.0.20 Created
    ''' 1.0.1.2 リソース取得処理を外部化.メッセージ変更対応 (No.07)
    ''' </histroy>
    Public Shared Function GetLdapAuthenticationItemList(ByVal IsFipsMode As Boolean) As ArrayList
        Dim aryList As New ArrayList

        ' Simple is always the first item. Sasl is added only outside FIPS mode, so in FIPS mode
        ' the list has one item.
        aryList.Add(New CComboBoxListItem(
            "Simple",
            CResource.GetResource("AuthenticationMethod_Simple")
        ))
        If Not (IsFipsMode) Then
            aryList.Add(New CComboBoxListItem(
                "Sasl",
                CResource.GetResource("AuthenticationMethod_Sasl")
            ))
        End If

        Return aryList
    End Function

    ''' <summary>
    ''' Select
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' 1.0.0.20 Created
    ''' 1.0.1.2 リソース取得処理を外部化.メッセージ変更対応 (No.07)
    ''' </histroy>
    Public Shared Function GetIccAuthenticationItemList(ByVal IsFipsMode As Boolean) As ArrayList
        Dim aryList As New ArrayList

        ' Outside FIPS mode the list has five items: Simple, DigestMd5, GssSpnego, Ntlmv1 and
        ' Ntlmv2. In FIPS mode it has two: Simple and GssSpnego. The DigestMd5 key is shown with
        ' the Sasl label.
        aryList.Add(New CComboBoxListItem(
            "Simple",
            CResource.GetResource("AuthenticationMethod_Simple")
        ))
        If Not (IsFipsMode) Then
            aryList.Add(New CComboBoxListItem(
                "DigestMd5",
                CResource.GetResource("AuthenticationMethod_Sasl")
            ))
        End If
        aryList.Add(New CComboBoxListItem(
            "GssSpnego",
            CResource.GetResource("AuthenticationMethod_ActiveDirectory")
        ))

        If Not (IsFipsMode) Then
            aryList.Add(New CComboBoxListItem(
                "Ntlmv1",
                CResource.GetResource("AuthenticationMethod_Ntlmv1")
            ))
            aryList.Add(New CComboBoxListItem(
                "Ntlmv2",
                CResource.GetResource("AuthenticationMethod_Ntlmv2")
            ))
        End If

        Return aryList
    End Function

    ''' <summary>
    ''' Simple
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' 1.0.0.20 Created
    ''' </histroy>
    Public Shared Function GetSimpleAuthenticationItemList(ByVal IsFipsMode As Boolean) As ArrayList
        ' Builds the same five-item or two-item list as GetIccAuthenticationItemList, with the
        ' same keys and labels.
        Dim aryList As New ArrayList

        aryList.Add(New CComboBoxListItem(
            "Simple",
            CResource.GetResource("AuthenticationMethod_Simple")
        ))
        If Not (IsFipsMode) Then
            aryList.Add(New CComboBoxListItem(
                "DigestMd5",
                CResource.GetResource("AuthenticationMethod_Sasl")
            ))
        End If
        aryList.Add(New CComboBoxListItem(
            "GssSpnego",
            CResource.GetResource("AuthenticationMethod_ActiveDirectory")
        ))

        If Not (IsFipsMode) Then
            aryList.Add(New CComboBoxListItem(
                "Ntlmv1",
                CResource.GetResource("AuthenticationMethod_Ntlmv1")
            ))
            aryList.Add(New CComboBoxListItem(
                "Ntlmv2",
                CResource.GetResource("AuthenticationMethod_Ntlmv2")
            ))
        End If

        Return aryList
    End Function

    ''' <summary>
    ''' サーバー設定用Validator
    ''' </summary>
    ''' <param name="objAuthenticationServerInfo">対象オブジェクト</param>
    ''' <param name="intListIndex">リストインデックス</param>
    ''' <param name="objAuthenticationServerInfoList">リスト</param>
    ''' <param name="strErrorResource">エラーリソース</param>
    ''' <returns>エラー有無</returns>
    ''' <remarks>
    ''' 全項目チェック
    ''' </remarks>
    ''' <histroy>
    ''' 1.0.0.20 Created
    ''' 1.0.1.12 サーバー名重複時のエラーをListCommonClass.Validatorに移動 (No.004 対応)
    ''' </histroy>
    Public Shared Function Validator(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo,
                                     ByVal intListIndex As Integer,
                                     ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList,
                                     ByRef strErrorResource As String) As Boolean

        '画面情報を個々に定義する為、特別処理なし
        strErrorResource = ""

        'Validate実行
        If Validater.Execute(objAuthenticationServerInfo) = False Then
            ' The format pattern is passed to ToResource along with the error status and then
            ' written back to Validater, keeping the two in step.
            Dim strFormat As String = Validater.ErrorFormatPatternValue
            'エラーコードの変換を行う
            strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, strFormat)
            Validater.ErrorFormatPatternValue = strFormat
            Return False
        End If

        ' The only failure path returns early, so strErrorResource is empty here and True is
        ' returned.
        If strErrorResource = "" Then
            'エラーがない
            Return True
        Else
            'エラーあり
            Return False
        End If
    End Function 'Validator

    ''' <summary>
    ''' 全選択チェック
    ''' </summary>
    ''' <param name="objAuthenticationServerInfoList">判定対象リスト</param>
    ''' <remarks></remarks>
    ''' <histroy>
    ''' 1.0.0.22 Created
    ''' </histroy>
    Public Shared Sub AllValidator(ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList)
        ' One variable receives the error key from every call, and its value is not read after
        ' each call.
        Dim strErrorResource As String = ""

        For i As Integer = 0 To objAuthenticationServerInfoList.Count - 1
            ' Positions where IsEntry returns false are skipped and keep their current EditFlag.
            If Not (objAuthenticationServerInfoList(i).IsEntry()) Then
                Continue For
            End If

            ' The loop counter is passed as the list index, so each entry is validated against its
            ' own position.
            If Not (Utility.CAuthServerSetting.Validator(
                    objAuthenticationServerInfoList(i),
                    i,
                    objAuthenticationServerInfoList,
                    strErrorResource
                )) Then
                ' Only failing entries are changed. A passing entry keeps whatever flag it already
                ' had, so an Error flag set on an earlier run is not cleared here.
                objAuthenticationServerInfoList(i).EditFlag = CEnumDefine.EEditFlag.Error
            End If
        Next i
    End Sub
#End Region

End Class 'CAuthServerSetting
End Namespace
