' Holds the image list of authentication icons and maps edit-tracked entries to indexes in it.
' Each Shared GetImageIndex overload reads the entry's EditFlag. Entries that were new and then
' deleted get the delete icon, entries requested for deletion get the no-entry icon, and the rest
' get an icon for their kind, chosen by server type for servers. The address-range overload and
' the bare EEditFlag overload also give the no-entry icon for MODIFY_DELETED and fall back to the
' packet-filtering icon. Callers pair these indexes with the Items image list, so the constants
' must follow its image order.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlIconListAuth

#Region "定数"

    ''' <summary>
    ''' 対象なしまたは変更なしを示すイメージインデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 0
    ''' <summary>
    ''' 新規削除済み
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    ''' <summary>
    ''' Track
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_Track As Integer = 2
    ''' <summary>
    ''' User
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_User As Integer = 3
    ''' <summary>
    ''' Active Directory
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_ActiveDirectory As Integer = 4
    ''' <summary>
    ''' NTLMv1
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_NTLMv1 As Integer = 5
    ''' <summary>
    ''' NTLMv2
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_NTLMv2 As Integer = 6
    ''' <summary>
    ''' LDAP
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_LDAP As Integer = 7

    ''' <summary>
    ''' パケットフィルタリング
    ''' </summary>
    ''' <remarks></remarks>
    Private Const IMAGE_INDEX_PacketFiltering As Integer = 8

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' イメージリストを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Items() As ImageList
        Get
            Return imgAuthSetting
        End Get
    End Property

    ''' <summary>
    ''' 対象なしまたは変更なしを示すイメージインデックスを取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ImageIndexNoEntry() As Integer
        Get
            ' Exposed so callers can show the blank icon for rows with no entry, the same value
            ' the overloads return for deleted entries.
            Return IMAGE_INDEX_NO_ENTRY
        End Get
    End Property

#End Region

#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub
#End Region

#Region "Shared"

#Region "イメージインデックスを取得する"
    ''' <summary>
    ''' 内部の対象イメージインデックスを取得します
    ''' </summary>
    ''' <param name="objTrackInfo">対象</param>
    ''' <returns>イメージインデックス</returns>
    ''' <remarks></remarks>
    Public Shared Function GetImageIndex(ByVal objTrackInfo As CTrackInfo) As Integer
        Dim iReturn As Integer
        ' MODIFY_DELETED is not listed here, so such a track falls to Case Else and keeps the
        ' track icon.
        Select Case objTrackInfo.EditFlag
            Case EEditFlag.NEW_DELETED
                '新規削除済み
                iReturn = IMAGE_INDEX_DELETE
            Case EEditFlag.REQUEST_DELETED
                '削除済み
                iReturn = IMAGE_INDEX_NO_ENTRY
            Case Else
                '変更なし または 新規
                iReturn = IMAGE_INDEX_Track
        End Select
        Return iReturn
    End Function

    ''' <summary>
    ''' 内部の対象イメージインデックスを取得します
    ''' </summary>
    ''' <param name="objUserInfo">対象</param>
    ''' <returns>イメージインデックス</returns>
    ''' <remarks></remarks>
    Public Shared Function GetImageIndex(ByVal objUserInfo As CUserInfo) As Integer
        Dim iReturn As Integer
        ' As with tracks, any flag other than the two deleted ones, MODIFY_DELETED included, shows
        ' the user icon.
        Select Case objUserInfo.EditFlag
            Case EEditFlag.NEW_DELETED
                '新規削除済み
                iReturn = IMAGE_INDEX_DELETE
            Case EEditFlag.REQUEST_DELETED
                '削除済み
                iReturn = IMAGE_INDEX_NO_ENTRY
            Case Else
                '変更なし または 新規
                iReturn = IMAGE_INDEX_User
        End Select
        Return iReturn
    End Function

    ''' <summary>
    ''' 内部の対象イメージインデックスを取得します
    ''' </summary>
    ''' <param name="objAuthenticationServerInfo">対象</param>
    ''' <returns>イメージインデックス</returns>
    ''' <remarks></remarks>
    Public Shared Function GetImageIndex(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo) As Integer
        Dim iReturn As Integer
        Select Case objAuthenticationServerInfo.EditFlag
            Case EEditFlag.NEW_DELETED
                '新規削除済み
                iReturn = IMAGE_INDEX_DELETE
            Case EEditFlag.REQUEST_DELETED
                '削除済み
                iReturn = IMAGE_INDEX_NO_ENTRY
            Case Else
                '変更なし または 新規
                Select Case objAuthenticationServerInfo.WhatIsMyServerType()
                    Case AuthServerType.ACTIVE_DIRECTORY
                        iReturn = IMAGE_INDEX_ActiveDirectory
                    Case AuthServerType.NTLMv1
                        iReturn = IMAGE_INDEX_NTLMv1
                    Case AuthServerType.NTLMv2
                        iReturn = IMAGE_INDEX_NTLMv2
                    Case AuthServerType.LDAP
                        iReturn = IMAGE_INDEX_LDAP
                    Case Else
                        iReturn = IMAGE_INDEX_NO_ENTRY
                End Select
        End Select
        Return iReturn
    End Function

    ''' <summary>
    ''' 内部の対象イメージインデックスを取得します
    ''' </summary>
    ''' <param name="objAddressRangeInfo">対象</param>
    ''' <returns>イメージインデックス</returns>
    ''' <remarks></remarks>
    Public Shared Function GetImageIndex(ByVal objAddressRangeInfo As CAddressRange) As Integer
        Dim iReturn As Integer
        Select Case objAddressRangeInfo.EditFlag
            ' Unlike the track, user and server overloads, this one also gives the no-entry icon
            ' for MODIFY_DELETED.
            Case EEditFlag.REQUEST_DELETED, EEditFlag.MODIFY_DELETED
                '削除済み
                iReturn = IMAGE_INDEX_NO_ENTRY
            Case EEditFlag.NEW_DELETED
                '新規削除済み
                iReturn = IMAGE_INDEX_DELETE
            Case Else
                '変更なし または 新規
                iReturn = IMAGE_INDEX_PacketFiltering
        End Select
        Return iReturn
    End Function

    ''' <summary>
    ''' Uses the same mapping as the address-range overload but takes a bare flag, for callers that
    ''' hold only the EditFlag. For example, NEW_DELETED gives 1 and an unchanged flag gives 8.
    ''' </summary>
    Public Shared Function GetImageIndex(ByVal objEditFlag As v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag) As Integer
        Dim iReturn As Integer
        Select Case objEditFlag
            Case EEditFlag.REQUEST_DELETED, EEditFlag.MODIFY_DELETED
                '削除済み
                iReturn = IMAGE_INDEX_NO_ENTRY
            Case EEditFlag.NEW_DELETED
                '新規削除済み
                iReturn = IMAGE_INDEX_DELETE
            Case Else
                '変更なし または 新規
                iReturn = IMAGE_INDEX_PacketFiltering
        End Select
        Return iReturn
    End Function

#End Region

#End Region

End Class
End Namespace
