Namespace Define.Objects.Auth.Parameter.AuthUserSetting

''' <summary>
''' 認証ユーザー設定情報の個別情報Admin権限詳細情報情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CDetailMode
    ''' <summary>
    ''' 画像セキュリティ設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private mySecurity As Defines.Parameter.CDefineItem
    ''' <summary>
    ''' 画像セキュリティ設定 プロパティ
    ''' </summary>
    ''' <value>設定値</value>
    ''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property Security() As Defines.Parameter.CDefineItem
        Get
            Return mySecurity
        End Get
        Set(ByVal Value As Defines.Parameter.CDefineItem)
            mySecurity = Value
        End Set
    End Property
    ''' <summary>
    ''' ネットワーク設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myNetwork As Defines.Parameter.CDefineItem
    ''' <summary>
    ''' ネットワーク設定 プロパティ
    ''' </summary>
    ''' <value>設定値</value>
    ''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property Network() As Defines.Parameter.CDefineItem
        Get
            Return myNetwork
        End Get
        Set(ByVal Value As Defines.Parameter.CDefineItem)
            myNetwork = Value
        End Set
    End Property
    ''' <summary>
    ''' 認証/アカウント、カウンター設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myAuthentication As Defines.Parameter.CDefineItem
    ''' <summary>
    ''' 認証/アカウント、カウンター設定 プロパティ
    ''' </summary>
    ''' <value>設定値</value>
    ''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property Authentication() As Defines.Parameter.CDefineItem
        Get
            Return myAuthentication
        End Get
        Set(ByVal Value As Defines.Parameter.CDefineItem)
            myAuthentication = Value
        End Set
    End Property

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' All three items start as new instances. CAdminEx calls Equals and Copy on this object,
        ' and those call Equals on each item, so none may be Nothing.
        mySecurity = New Defines.Parameter.CDefineItem()
        myNetwork = New Defines.Parameter.CDefineItem()
        myAuthentication = New Defines.Parameter.CDefineItem()

    End Sub

    ''' <summary>
    ''' Equals
    ''' </summary>
    ''' <param name="objInfo">比較元オブジェクト</param>
    ''' <returns>True:一致、False:不一致</returns>
    ''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CDetailMode) As Boolean
        '項目数分比較を行う
        '画像セキュリティ設定
        If Me.Security.Equals(objInfo.Security) = False Then
            ' Equals returns at the first item that differs. The result is the same for any check
            ' order. objInfo must not be Nothing, or reading its Security throws.
            Return False
        End If
        'ネットワーク設定
        If Me.Network.Equals(objInfo.Network) = False Then
            Return False
        End If
        '認証/アカウント、カウンター設定
        If Me.Authentication.Equals(objInfo.Authentication) = False Then
            Return False
        End If


        '全ての項目に一致したら
        Return True
    End Function

    ''' <summary>
    ''' コピー
    ''' </summary>
    ''' <returns>コピー結果</returns>
    ''' <remarks></remarks>
    Public Function Copy() As CDetailMode
        ' Copy assigns the items directly from this object rather than copying them through a Copy
        ' call. CAdminEx.Copy relies on this method to build its own separate CDetailMode. A new
        ' item has to be added here, in New and in Equals.
        Dim objNew As New CDetailMode()

        '項目数分コピーを行う
        '画像セキュリティ設定
        objNew.Security = Security
        'ネットワーク設定
        objNew.Network = Network
        '認証/アカウント、カウンター設定
        objNew.Authentication = Authentication

        Return objNew
    End Function
End Class
End Namespace
