' Holds the image list for authentication setting lists and maps entries to positions in it. Each
' shared GetImageIndex overload first checks the entry's edit flag. Delete_FDK gives the delete
' image, Nothing_FDK the no-entry image, and other flags an image for the kind of entry. Callers
' use Items as a list's image source and assign the returned numbers, so the IMAGE_INDEX_ values
' must follow the order of images in imgAuthSetting.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter

Namespace GUI.Setting.Authentication.UserControl
    Public Class UCtlIconListAuth

        ''' <summary>
        ''' Positions of images in imgAuthSetting; 0 also serves as the fallback when no other image
        ''' applies.
        ''' </summary>
        Private Const IMAGE_INDEX_NO_ENTRY As Integer = 0                       ' 0:未登録
        Private Const IMAGE_INDEX_DELETE As Integer = 1                         ' 1:削除
        Private Const IMAGE_INDEX_Track As Integer = 2                          ' 2:ICカード
        Private Const IMAGE_INDEX_User As Integer = 3                           ' 3:ユーザー
        Private Const IMAGE_INDEX_ActiveDirectory As Integer = 4                ' 4:ADサーバ
        Private Const IMAGE_INDEX_NTLMv1 As Integer = 5
        Private Const IMAGE_INDEX_NTLMv2 As Integer = 6
        Private Const IMAGE_INDEX_LDAP As Integer = 7
        Private Const IMAGE_INDEX_PacketFiltering As Integer = 8

        Public Sub New()

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

        End Sub

        ''' <summary>
        ''' Exposes the image list that the returned indexes point into.
        ''' </summary>
        Public ReadOnly Property Items() As ImageList
            Get
                Return Me.imgAuthSetting
            End Get
        End Property

        ''' <summary>
        ''' Lets callers reach the fallback index without the private constant.
        ''' </summary>
        Public ReadOnly Property ImageIndexNoEntry() As Integer
            Get
                Return IMAGE_INDEX_NO_ENTRY
            End Get
        End Property

        Public Shared Function GetImageIndex(ByVal objTrackInfo As CTrackInfo) As Integer
            Dim iImageIndex As Integer = IMAGE_INDEX_NO_ENTRY

            ' Any flag other than delete or nothing, such as create or edit, shows the track image
            ' (2).
            Select Case objTrackInfo.EditFlag
                Case CEnumDefine.EEditFlag.Delete_FDK
                    iImageIndex = IMAGE_INDEX_DELETE
                Case CEnumDefine.EEditFlag.Nothing_FDK
                    iImageIndex = IMAGE_INDEX_NO_ENTRY
                Case Else
                    iImageIndex = IMAGE_INDEX_Track
            End Select

            Return iImageIndex
        End Function

        Public Shared Function GetImageIndex(ByVal objUserInfo As CUserInfo) As Integer
            Dim iImageIndex As Integer = IMAGE_INDEX_NO_ENTRY

            ' Same rule as the track overload, but live entries get the user image (3).
            Select Case objUserInfo.EditFlag
                Case CEnumDefine.EEditFlag.Delete_FDK
                    iImageIndex = IMAGE_INDEX_DELETE
                Case CEnumDefine.EEditFlag.Nothing_FDK
                    iImageIndex = IMAGE_INDEX_NO_ENTRY
                Case Else
                    iImageIndex = IMAGE_INDEX_User
            End Select

            Return iImageIndex
        End Function

        Public Shared Function GetImageIndex(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo) As Integer
            Dim iImageIndex As Integer = IMAGE_INDEX_NO_ENTRY

            Select Case objAuthenticationServerInfo.EditFlag
                Case CEnumDefine.EEditFlag.Delete_FDK
                    iImageIndex = IMAGE_INDEX_DELETE
                Case CEnumDefine.EEditFlag.Nothing_FDK
                    iImageIndex = IMAGE_INDEX_NO_ENTRY
                Case Else
                    ' For live entries, the server type picks the image: ActiveDirectory 4, NTLM1
                    ' 5, NTLM2 6, LDAP 7; any other type falls back to 0.
                    Select Case objAuthenticationServerInfo.WhatIsMyServerType()
                        Case CEnumDefine.AuthServerType.ActiveDirectory
                            iImageIndex = IMAGE_INDEX_ActiveDirectory
                        Case CEnumDefine.AuthServerType.NTLM1
                            iImageIndex = IMAGE_INDEX_NTLMv1
                        Case CEnumDefine.AuthServerType.NTLM2
                            iImageIndex = IMAGE_INDEX_NTLMv2
                        Case CEnumDefine.AuthServerType.LDAP
                            iImageIndex = IMAGE_INDEX_LDAP
                        Case Else
                            iImageIndex = IMAGE_INDEX_NO_ENTRY
                    End Select
            End Select

            Return iImageIndex
        End Function

        Public Shared Function GetImageIndex(ByVal objAddressRangeInfo As CAddressRange) As Integer
            Dim iImageIndex As Integer = IMAGE_INDEX_NO_ENTRY

            Select Case objAddressRangeInfo.EditFlag
                Case CEnumDefine.EEditFlag.Delete_FDK
                    iImageIndex = IMAGE_INDEX_DELETE
                ' Unlike the track, user and server overloads, Create_FDK also maps to 0 here, so
                ' only entries with other flags show the packet filtering image (8).
                Case CEnumDefine.EEditFlag.Nothing_FDK, CEnumDefine.EEditFlag.Create_FDK
                    iImageIndex = IMAGE_INDEX_NO_ENTRY
                Case Else
                    iImageIndex = IMAGE_INDEX_PacketFiltering
            End Select

            Return iImageIndex
        End Function

        ''' <summary>
        ''' Same mapping as the address range overload, for callers holding only an edit flag:
        ''' Delete_FDK gives 1, Create_FDK gives 0, and anything else 8.
        ''' </summary>
        Public Shared Function GetImageIndex(ByVal objEditFlag As CEnumDefine.EEditFlag) As Integer
            Dim iImageIndex As Integer = IMAGE_INDEX_NO_ENTRY

            Select Case objEditFlag
                Case CEnumDefine.EEditFlag.Delete_FDK
                    iImageIndex = IMAGE_INDEX_DELETE
                Case CEnumDefine.EEditFlag.Nothing_FDK, CEnumDefine.EEditFlag.Create_FDK
                    iImageIndex = IMAGE_INDEX_NO_ENTRY
                Case Else
                    iImageIndex = IMAGE_INDEX_PacketFiltering
            End Select

            Return iImageIndex
        End Function

    End Class
End Namespace
