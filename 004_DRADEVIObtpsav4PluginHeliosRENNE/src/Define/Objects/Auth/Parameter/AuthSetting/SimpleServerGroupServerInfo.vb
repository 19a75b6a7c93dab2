' Four holder classes each wrap exactly one settings object: a simple server group server entry,
' an ICC server group server entry, an ICC server group, or an authentication server. Each
' holder's field initializer creates its inner object. Copy builds a new holder around the inner
' object's own Copy, and Equals hands the comparison to the inner object, so a holder's copying
' and equality follow entirely from the type it wraps. Although named as lists, each holder keeps
' one element, not a collection.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting


Namespace Define.Objects.Auth.Parameter.AuthSetting
''' <summary>
''' サーバーグループサーバー情報
''' </summary>
Public Class CSimpleServerGroupServerInfoList

    ''' <summary>
    ''' サーバーグループサーバー情報
    ''' </summary>
    Private mySimpleServerGroupServerInfo As New CSimpleServerGroupServerInfo
    ''' <summary>
    ''' サーバーグループサーバー情報
    ''' </summary>
    Public Property SimpleServerGroupServerInfo() As CSimpleServerGroupServerInfo
        Get
            Return Me.mySimpleServerGroupServerInfo
        End Get
        Set(ByVal value As CSimpleServerGroupServerInfo)
            Me.mySimpleServerGroupServerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' This adds no logic of its own beyond the inner object's Copy. A Nothing inner object throws
    ''' here.
    ''' </summary>
    Public Function Copy() As CSimpleServerGroupServerInfoList
        Return New CSimpleServerGroupServerInfoList With {.SimpleServerGroupServerInfo = Me.SimpleServerGroupServerInfo.Copy()}
    End Function

    ''' <summary>
    ''' As with the wrapped types, this overload is used only when the argument is statically this
    ''' holder type. A Nothing argument throws when its member is read.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CSimpleServerGroupServerInfoList) As Boolean

        'サーバーグループサーバー情報が異なる場合
        If Not Me.SimpleServerGroupServerInfo.Equals(objInfo.SimpleServerGroupServerInfo) Then
            Return False
        End If

        Return True
    End Function
End Class

''' <summary>
''' サーバーグループサーバー情報
''' </summary>
Public Class CIccServerGroupServerInfoList

    ''' <summary>
    ''' サーバーグループサーバー情報
    ''' </summary>
    Private myIccServerGroupServerInfo As New CIccServerGroupServerInfo
    ''' <summary>
    ''' サーバーグループサーバー情報
    ''' </summary>
    Public Property IccServerGroupServerInfo() As CIccServerGroupServerInfo
        Get
            Return Me.myIccServerGroupServerInfo
        End Get
        Set(ByVal value As CIccServerGroupServerInfo)
            Me.myIccServerGroupServerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The new holder receives a fresh CIccServerGroupServerInfo from that class's Copy, which also
    ''' duplicates its verification strength and login user.
    ''' </summary>
    Public Function Copy() As CIccServerGroupServerInfoList
        Return New CIccServerGroupServerInfoList With {.IccServerGroupServerInfo = Me.IccServerGroupServerInfo.Copy()}
    End Function

    ''' <summary>
    ''' This resolves to CIccServerGroupServerInfo's typed Equals, so the result is that class's
    ''' twenty-two-member comparison.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CIccServerGroupServerInfoList) As Boolean

        'サーバーグループサーバー情報が異なる場合
        If Not Me.IccServerGroupServerInfo.Equals(objInfo.IccServerGroupServerInfo) Then
            Return False
        End If

        Return True
    End Function
End Class
''' <summary>
''' サーバーグループ情報
''' </summary>
Public Class CIccServerGroupInfoList

    ''' <summary>
    ''' サーバーグループ情報
    ''' </summary>
    Private myIccServerGroupInfo As New CIccServerGroupInfo
    ''' <summary>
    ''' サーバーグループ情報
    ''' </summary>
    Public Property IccServerGroupInfo() As CIccServerGroupInfo
        Get
            Return Me.myIccServerGroupInfo
        End Get
        Set(ByVal value As CIccServerGroupInfo)
            Me.myIccServerGroupInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The group is duplicated through CIccServerGroupInfo.Copy, which copies its reconnect and
    ''' card write settings.
    ''' </summary>
    Public Function Copy() As CIccServerGroupInfoList
        Return New CIccServerGroupInfoList With {.IccServerGroupInfo = Me.IccServerGroupInfo.Copy()}
    End Function

    ''' <summary>
    ''' The result is the nine-member group comparison, including the group number.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CIccServerGroupInfoList) As Boolean

        'サーバーグループ情報が異なる場合
        If Not Me.IccServerGroupInfo.Equals(objInfo.IccServerGroupInfo) Then
            Return False
        End If

        Return True
    End Function
End Class
''' <summary>
''' 認証サーバー
''' </summary>
Public Class CAuthenticationServerInfoList

    ''' <summary>
    ''' 認証サーバー
    ''' </summary>
    Private myAuthenticationServerInfo As New CAuthenticationServerInfo
    ''' <summary>
    ''' 認証サーバー
    ''' </summary>
    Public Property AuthenticationServerInfo() As CAuthenticationServerInfo
        Get
            Return Me.myAuthenticationServerInfo
        End Get
        Set(ByVal value As CAuthenticationServerInfo)
            Me.myAuthenticationServerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' This relies on CAuthenticationServerInfo.Copy, which duplicates the Active Directory, NTLM
    ''' and LDAP sub-objects.
    ''' </summary>
    Public Function Copy() As CAuthenticationServerInfoList
        Return New CAuthenticationServerInfoList With {.AuthenticationServerInfo = Me.AuthenticationServerInfo.Copy()}
    End Function

    ''' <summary>
    ''' The result is the seven-member server comparison, with the list number included.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CAuthenticationServerInfoList) As Boolean

        '認証サーバーが異なる場合
        If Not Me.AuthenticationServerInfo.Equals(objInfo.AuthenticationServerInfo) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
