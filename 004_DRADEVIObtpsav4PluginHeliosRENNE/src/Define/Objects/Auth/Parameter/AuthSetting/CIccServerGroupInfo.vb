' Holds one server group entry. Its number, registered entry number, name, the list numbers of its
' two selected servers, the synchronized server and the card search attribute are CDefineItem
' values. Reconnect and card write settings are held as sub-objects. Each field starts as a new
' instance from its initializer. Copy and Equals handle the same nine members, and Equals stops at
' the first member that differs, so any member added here must go into both methods.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
''' <summary>
''' サーバーグループ情報
''' </summary>
Public Class CIccServerGroupInfo

    ''' <summary>
    ''' サーバーグループ番号
    ''' </summary>
    Private myIndex As New CDefineItem
    ''' <summary>
    ''' サーバーグループ番号
    ''' </summary>
    Public Property Index() As CDefineItem
        Get
            Return Me.myIndex
        End Get
        Set(ByVal value As CDefineItem)
            Me.myIndex = value
        End Set
    End Property

    ''' <summary>
    ''' サーバーグループ情報登録済みエントリー番号
    ''' </summary>
    Private myEntry As New CDefineItem
    ''' <summary>
    ''' サーバーグループ情報登録済みエントリー番号
    ''' </summary>
    Public Property Entry() As CDefineItem
        Get
            Return Me.myEntry
        End Get
        Set(ByVal value As CDefineItem)
            Me.myEntry = value
        End Set
    End Property

    ''' <summary>
    ''' サーバーグループ名
    ''' </summary>
    Private myServerGroupName As New CDefineItem
    ''' <summary>
    ''' サーバーグループ名
    ''' </summary>
    Public Property ServerGroupName() As CDefineItem
        Get
            Return Me.myServerGroupName
        End Get
        Set(ByVal value As CDefineItem)
            Me.myServerGroupName = value
        End Set
    End Property

    ''' <summary>
    ''' サーバ指定番号1のサーバーリスト番号
    ''' </summary>
    Private myServerSelect1 As New CDefineItem
    ''' <summary>
    ''' サーバ指定番号1のサーバーリスト番号
    ''' </summary>
    Public Property ServerSelect1() As CDefineItem
        Get
            ' ServerSelect1 and ServerSelect2 are compared position by position. A group selecting
            ' 1 then 2 and one selecting 2 then 1 fail the ServerSelect1 check and compare
            ' unequal.
            Return Me.myServerSelect1
        End Get
        Set(ByVal value As CDefineItem)
            Me.myServerSelect1 = value
        End Set
    End Property

    ''' <summary>
    ''' サーバ指定番号2のサーバーリスト番号
    ''' </summary>
    Private myServerSelect2 As New CDefineItem
    ''' <summary>
    ''' サーバ指定番号2のサーバーリスト番号
    ''' </summary>
    Public Property ServerSelect2() As CDefineItem
        Get
            Return Me.myServerSelect2
        End Get
        Set(ByVal value As CDefineItem)
            Me.myServerSelect2 = value
        End Set
    End Property

    ''' <summary>
    ''' 同期サーバ
    ''' </summary>
    Private mySynchronizedServer As New CDefineItem
    ''' <summary>
    ''' 同期サーバ
    ''' </summary>
    Public Property SynchronizedServer() As CDefineItem
        Get
            Return Me.mySynchronizedServer
        End Get
        Set(ByVal value As CDefineItem)
            Me.mySynchronizedServer = value
        End Set
    End Property

    ''' <summary>
    ''' カード検索属性
    ''' </summary>
    Private myCardSearchAttribute As New CDefineItem
    ''' <summary>
    ''' カード検索属性
    ''' </summary>
    Public Property CardSearchAttribute() As CDefineItem
        Get
            Return Me.myCardSearchAttribute
        End Get
        Set(ByVal value As CDefineItem)
            Me.myCardSearchAttribute = value
        End Set
    End Property

    ''' <summary>
    ''' サーバー再接続設定
    ''' </summary>
    Private myServerReconnectSetting As New CServerReconnectSetting
    ''' <summary>
    ''' サーバー再接続設定
    ''' </summary>
    Public Property ServerReconnectSetting() As CServerReconnectSetting
        Get
            Return Me.myServerReconnectSetting
        End Get
        Set(ByVal value As CServerReconnectSetting)
            Me.myServerReconnectSetting = value
        End Set
    End Property

    ''' <summary>
    ''' カード情報書込設定
    ''' </summary>
    Private myCardInformationWriteSetting As New CCardInformationWriteSetting
    ''' <summary>
    ''' カード情報書込設定
    ''' </summary>
    Public Property CardInformationWriteSetting() As CCardInformationWriteSetting
        Get
            Return Me.myCardInformationWriteSetting
        End Get
        Set(ByVal value As CCardInformationWriteSetting)
            Me.myCardInformationWriteSetting = value
        End Set
    End Property

    ''' <summary>
    ''' The initializer first builds default members, and the setters then overwrite them. The seven
    ''' CDefineItem members are passed over as they stand. Only ServerReconnectSetting and
    ''' CardInformationWriteSetting are duplicated through their own Copy, and a Nothing in either
    ''' throws here.
    ''' </summary>
    Public Function Copy() As CIccServerGroupInfo
        Return New CIccServerGroupInfo With {.Index = Me.Index, _
                                            .Entry = Me.Entry, _
                                            .ServerGroupName = Me.ServerGroupName, _
                                            .ServerSelect1 = Me.ServerSelect1, _
                                            .ServerSelect2 = Me.ServerSelect2, _
                                            .SynchronizedServer = Me.SynchronizedServer, _
                                            .CardSearchAttribute = Me.CardSearchAttribute, _
                                            .ServerReconnectSetting = Me.ServerReconnectSetting.Copy(), _
                                            .CardInformationWriteSetting = Me.CardInformationWriteSetting.Copy()
                                            }
    End Function

    ''' <summary>
    ''' This typed overload is used only when the argument is statically a CIccServerGroupInfo; it
    ''' does not replace Object.Equals. Checks run from the group number down to the card write
    ''' settings and return False at the first difference. A Nothing argument therefore throws at
    ''' the first check, and a Nothing member throws when its turn comes. Index and Entry take part,
    ''' so the same settings stored under another group number compare unequal.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CIccServerGroupInfo) As Boolean

        'サーバーグループ番号が異なる場合
        If Not Me.Index.Equals(objInfo.Index) Then
            Return False
        End If

        'サーバーグループ情報登録済みエントリー番号が異なる場合
        If Not Me.Entry.Equals(objInfo.Entry) Then
            Return False
        End If

        'サーバーグループ名が異なる場合
        If Not Me.ServerGroupName.Equals(objInfo.ServerGroupName) Then
            Return False
        End If

        'サーバ指定番号1のサーバーリスト番号が異なる場合
        If Not Me.ServerSelect1.Equals(objInfo.ServerSelect1) Then
            Return False
        End If

        'サーバ指定番号2のサーバーリスト番号が異なる場合
        If Not Me.ServerSelect2.Equals(objInfo.ServerSelect2) Then
            Return False
        End If

        '同期サーバが異なる場合
        If Not Me.SynchronizedServer.Equals(objInfo.SynchronizedServer) Then
            Return False
        End If

        'カード検索属性が異なる場合
        If Not Me.CardSearchAttribute.Equals(objInfo.CardSearchAttribute) Then
            Return False
        End If

        'サーバー再接続設定が異なる場合
        If Not Me.ServerReconnectSetting.Equals(objInfo.ServerReconnectSetting) Then
            ' The comparison of the two sub-objects is delegated to their own Equals methods.
            Return False
        End If

        'カード情報書込設定が異なる場合
        If Not Me.CardInformationWriteSetting.Equals(objInfo.CardInformationWriteSetting) Then
            Return False
        End If

        ' True only when all nine members match.
        Return True
    End Function
End Class
End Namespace
