Namespace Define.Objects.Auth.Parameter.AuthUserSetting

''' <summary>
''' 認証ユーザー設定情報の個別情報アドミニ/ボックス権限情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CEmpowermentAuthority
	''' <summary>
	''' Admin権限
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myAdmin As Defines.Parameter.CDefineItem
	''' <summary>
	''' Admin権限 プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property Admin() As Defines.Parameter.CDefineItem
		Get
			Return myAdmin
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myAdmin = Value
		End Set
	End Property
	''' <summary>
	''' BOX管理者権限
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
    Private myBoxAdmin As Defines.Parameter.CDefineItem
    ''' <summary>
    ''' BOX管理者権限 プロパティ
    ''' </summary>
    ''' <value>設定値</value>
    ''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property BoxAdmin() As Defines.Parameter.CDefineItem
        Get
            Return myBoxAdmin
        End Get
        Set(ByVal Value As Defines.Parameter.CDefineItem)
            myBoxAdmin = Value
        End Set
    End Property
    ''' <summary>
    ''' Admin権限詳細情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myAdminEx As CAdminEx
	''' <summary>
	''' Admin権限詳細情報 プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property AdminEx() As CAdminEx
		Get
			Return myAdminEx
		End Get
		Set(ByVal admEx As CAdminEx)
			myAdminEx = admEx
		End Set
    End Property

	''' <summary>
	''' 初期化
	''' </summary>
	''' <remarks></remarks>
	Public Sub New()
		myAdmin = New Defines.Parameter.CDefineItem()
		myBoxAdmin = New Defines.Parameter.CDefineItem()
		' AdminEx starts as a new CAdminEx, and that constructor creates a CDetailMode, so a fresh
		' object has the whole nested chain set for Equals and Copy.
		myAdminEx = New CAdminEx()

	End Sub

	''' <summary>
	''' Equals
	''' </summary>
	''' <param name="objInfo">比較元オブジェクト</param>
	''' <returns>True:一致、False:不一致</returns>
	''' <remarks></remarks>
	Public Function Equals(ByVal objInfo As CEmpowermentAuthority) As Boolean
		'項目数分比較を行う
		'Admin権限
		If Me.Admin.Equals(objInfo.Admin) = False Then
			Return False
		End If
		'BOX管理者権限
		If Me.BoxAdmin.Equals(objInfo.BoxAdmin) = False Then
			Return False
		End If
        'Admin権限詳細情報
        If Me.AdminEx.Equals(objInfo.AdminEx) = False Then
			' This compares down through CAdminEx and CDetailMode. The result is True only when
			' Admin, BoxAdmin and every nested item all match. objInfo must not be Nothing.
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
	Public Function Copy() As CEmpowermentAuthority
		' Admin and BoxAdmin are assigned directly. AdminEx goes through its Copy, which in turn
		' copies DetailMode, so the result's nested objects are new instances.
		Dim objNew As New CEmpowermentAuthority()

		'項目数分コピーを行う
		'Admin権限
		objNew.Admin = Admin
		'BOX管理者権限
		objNew.BoxAdmin = BoxAdmin
		'Admin権限詳細情報
		objNew.AdminEx = AdminEx.Copy()

		Return objNew
	End Function
End Class
End Namespace
