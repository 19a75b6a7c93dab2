' Shared helpers for an authentication-server settings list. CreateListColumns defines the
' ListView columns, and ResetListColumns rebuilds a ListView from them. The combo box item lists
' of authentication methods drop some methods when FIPS mode is on. AllValidator walks the server
' info list and runs Validator on each entry flagged IsEntry, marking failures with the error edit
' flag. Validator reads Validater.ErrorStatus and ErrorFormatPatternValue only after
' Validater.Execute has failed.
Option Strict On
Option Explicit On
Option Infer Off

Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace Utility
Public Class CAuthServerSetting

#Region "Const"
    ''' <summary>
    ''' Subitem indices that each CListColumn is built with, tying a column to its data slot in a
    ''' row.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0                              'edit mode
    Public Const SUBITEM_NUMBER As Integer = 1                                 'Number
    Public Const SUBITEM_NAME As Integer = 2                                 'Name
    Public Const SUBITEM_SERVER_TYPE As Integer = 3                                 'ServerType
#End Region

    ''' <summary>
    ''' Delegates to the list's own edited flag, so it reflects every entry in the group's server
    ''' list.
    ''' </summary>
    Public Shared Function IsEdited(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
        Return (objServerGroupSetting.AuthenticationServerInfoList.IsEdited)
    End Function

    ''' <summary>
    ''' Delegates to the list's IsError, so one failing entry is enough for the group to report an
    ''' error.
    ''' </summary>
    Public Shared Function IsError(ByVal objServerGroupSetting As CServerGroupSetting) As Boolean
        Return (objServerGroupSetting.AuthenticationServerInfoList.IsError())
    End Function

    Public Shared Function CreateListColumns() As CListView.CListColumnCollection
        ' Only the status, number and server type columns are created; the last one gets -2
        ' instead of a pixel width.
        Return New CListColumnCollection() From {
                New CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left, True),
                New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No"), 40, HorizontalAlignment.Center, True),
                New CListColumn(SUBITEM_SERVER_TYPE, CResource.GetResource("ListColumn_ServerType"), -2, HorizontalAlignment.Left, True)
        }
    End Function

    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
        '一旦リストクリア
        lstView.Clear()
        Dim columns As ListView.ColumnHeaderCollection = lstView.Columns
        For Each objListColumn As CListView.CListColumn In objListColumnCollection
            objListColumn.AddColumn(columns)
        Next
    End Sub

#Region "Authentication"

    ''' <summary>
    ''' Simple is always offered and Sasl only outside FIPS mode, so FIPS mode yields a single item.
    ''' </summary>
    Public Shared Function GetLdapAuthenticationItemList(ByVal IsFipsMode As Boolean) As ArrayList
        Dim objControlSource As New ArrayList()
        objControlSource.Add(New CComboBoxListItem("Simple", CResource.GetResource("AuthenticationMethod_Simple")))

        If Not IsFipsMode Then
            objControlSource.Add(New CComboBoxListItem("Sasl", CResource.GetResource("AuthenticationMethod_Sasl")))
        End If

        Return objControlSource
    End Function

    ''' <summary>
    ''' Outside FIPS mode this yields five items in the order Simple, DigestMd5, GssSpnego, Ntlmv1,
    ''' Ntlmv2; in FIPS mode only Simple and GssSpnego remain. DigestMd5 reuses the Sasl display
    ''' resource.
    ''' </summary>
    Public Shared Function GetIccAuthenticationItemList(ByVal IsFipsMode As Boolean) As ArrayList
        Dim objControlSource As New ArrayList()
        objControlSource.Add(New CComboBoxListItem("Simple", CResource.GetResource("AuthenticationMethod_Simple")))
        If Not IsFipsMode Then
            objControlSource.Add(New CComboBoxListItem("DigestMd5", CResource.GetResource("AuthenticationMethod_Sasl")))
        End If
        objControlSource.Add(New CComboBoxListItem("GssSpnego", CResource.GetResource("AuthenticationMethod_ActiveDirectory")))
        If Not IsFipsMode Then
            objControlSource.Add(New CComboBoxListItem("Ntlmv1", CResource.GetResource("AuthenticationMethod_Ntlmv1")))
            objControlSource.Add(New CComboBoxListItem("Ntlmv2", CResource.GetResource("AuthenticationMethod_Ntlmv2")))
        End If

        Return objControlSource
    End Function

    ''' <summary>
    ''' Produces the same values, labels and FIPS filtering as GetIccAuthenticationItemList.
    ''' </summary>
    Public Shared Function GetSimpleAuthenticationItemList(ByVal IsFipsMode As Boolean) As ArrayList
        Dim objControlSource As New ArrayList()
        objControlSource.Add(New CComboBoxListItem("Simple", CResource.GetResource("AuthenticationMethod_Simple")))
        If Not IsFipsMode Then
            objControlSource.Add(New CComboBoxListItem("DigestMd5", CResource.GetResource("AuthenticationMethod_Sasl")))
        End If
        objControlSource.Add(New CComboBoxListItem("GssSpnego", CResource.GetResource("AuthenticationMethod_ActiveDirectory")))
        If Not IsFipsMode Then
            objControlSource.Add(New CComboBoxListItem("Ntlmv1", CResource.GetResource("AuthenticationMethod_Ntlmv1")))
            objControlSource.Add(New CComboBoxListItem("Ntlmv2", CResource.GetResource("AuthenticationMethod_Ntlmv2")))
        End If

        Return objControlSource
    End Function
#End Region


    ''' <summary>
    ''' 設定値チェックを行う
    ''' </summary>
    Public Shared Function Validator(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo _
                           , ByVal intListIndex As Integer _
                           , ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList _
                           , ByRef strErrorResource As String) As Boolean
        ' Cleared first, so a caller gets an empty string whenever the entry passes.
        strErrorResource = ""

        If Not Validater.Execute(objAuthenticationServerInfo) Then
            ' Turns the failure status and its format pattern into the resource text returned
            ' through the ByRef parameter.
            strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
            Return False
        End If

        ' Reached only after Execute succeeded, while strErrorResource is still empty.
        If strErrorResource = "" Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 未処理チェック(ダイアログExit用)
    ''' </summary>
    Public Shared Sub AllValidator(ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList)
        ' One string is shared by all iterations; Validator resets it on each call, so it holds at
        ' most the last failure's text.
        Dim strErrorResource As String = ""
        For intCount As Integer = 0 To objAuthenticationServerInfoList.Count - 1
            ' Entries without IsEntry are skipped. Passing entries keep their current flag, so an
            ' earlier eError is not cleared here.
            If objAuthenticationServerInfoList(intCount).IsEntry Then
                '該当Index行に対してチェック処理を行う
                If Not Validator(objAuthenticationServerInfoList(intCount), intCount, objAuthenticationServerInfoList, strErrorResource) Then
                    'Errorの場合
                    objAuthenticationServerInfoList(intCount).EditFlag = EEditFlag.eError
                End If
            End If
        Next
    End Sub

End Class
End Namespace
