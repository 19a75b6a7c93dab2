Namespace Define.Objects.Auth.Parameter.AuthUserSetting


''' <summary>
''' 認証ユーザー設定情報の個別情報Admin権限詳細情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CAdminEx
    ''' <summary>
    ''' Admin権限詳細種別
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myAdminType As Defines.Parameter.CDefineItem
    ''' <summary>
    ''' Admin権限詳細種別 プロパティ
    ''' </summary>
    ''' <value>設定値</value>
    ''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property AdminType() As Defines.Parameter.CDefineItem
        Get
            Return myAdminType
        End Get
        Set(ByVal Value As Defines.Parameter.CDefineItem)
            myAdminType = Value
        End Set
    End Property
    ''' <summary>
    ''' Admin権限詳細情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myDetailMode As CDetailMode
    ''' <summary>
    ''' Admin権限詳細情報 プロパティ
    ''' </summary>
    ''' <value>設定値</value>
    ''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property DetailMode() As CDetailMode
        Get
            Return myDetailMode
        End Get
        Set(dtmode As CDetailMode)
            myDetailMode = dtmode
        End Set
    End Property

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        myAdminType = New Defines.Parameter.CDefineItem()
        ' DetailMode starts as a new object, so Equals and Copy can call into it without a null
        ' check. Both throw if DetailMode is later set to Nothing.
        myDetailMode = New CDetailMode()

    End Sub

    ''' <summary>
    ''' Equals
    ''' </summary>
    ''' <param name="objInfo">比較元オブジェクト</param>
    ''' <returns>True:一致、False:不一致</returns>
    ''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CAdminEx) As Boolean
        '項目数分比較を行う
        'Admin権限詳細種別
        If Me.AdminType.Equals(objInfo.AdminType) = False Then
            Return False
        End If
        'Admin権限詳細情報
        If Me.DetailMode.Equals(objInfo.DetailMode) = False Then
            ' This defers to CDetailMode.Equals, so the result is True only when every item inside
            ' the detail object matches too. objInfo must not be Nothing.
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
    Public Function Copy() As CAdminEx
        ' AdminType is assigned directly, while DetailMode goes through its own Copy, so the
        ' result holds a separate CDetailMode instead of this object's one.
        Dim objNew As New CAdminEx()

        '項目数分コピーを行う
        'Admin権限詳細種別
        objNew.AdminType = AdminType
        'Admin権限詳細情報
        objNew.DetailMode = DetailMode.Copy()

        Return objNew
    End Function

End Class
End Namespace
