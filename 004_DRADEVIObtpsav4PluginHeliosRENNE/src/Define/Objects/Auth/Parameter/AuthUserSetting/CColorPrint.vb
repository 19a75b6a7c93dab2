Namespace Define.Objects.Auth.Parameter.AuthUserSetting


''' <summary>
''' 認証ユーザー設定情報の個別情報カラー印刷制限情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CColorPrint
	''' <summary>
	''' 印刷枚数制限するか
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myLimitOn As Defines.Parameter.CDefineItem
	''' <summary>
	''' 印刷枚数制限するか プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks>V4.5追加</remarks>
	Public Property LimitOn() As Defines.Parameter.CDefineItem
		Get
			Return myLimitOn
        End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myLimitOn = Value
		End Set
	End Property

    ''' <summary>
    ''' カラー印刷(対象：MFP)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myPrint As Defines.Parameter.CDefineItem
	''' <summary>
	''' カラー印刷(対象：MFP) プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property Print() As Defines.Parameter.CDefineItem
		Get
			Return myPrint
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myPrint = Value
		End Set
	End Property

    ''' <summary>
    ''' カラー印刷カラー枚数(対象：LP)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myLimit As Defines.Parameter.CDefineItem
	''' <summary>
	''' カラー印刷カラー枚数(対象：LP) プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property Limit() As Defines.Parameter.CDefineItem
		Get
			Return myLimit
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myLimit = Value
		End Set
    End Property
	''' <summary>
	''' 初期化
	''' </summary>
	''' <remarks></remarks>
	Public Sub New()
		' Each of the three items starts as a new instance, so Equals can call Equals on a fresh
		' object's properties without a null check. A property set to Nothing makes Equals throw.
		myLimitOn = New Defines.Parameter.CDefineItem()
		myPrint = New Defines.Parameter.CDefineItem()
		myLimit = New Defines.Parameter.CDefineItem()

	End Sub

    ''' <summary>
    ''' Equals
    ''' </summary>
    ''' <param name="objInfo">比較元オブジェクト</param>
    ''' <returns>True:一致、False:不一致</returns>
    ''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CColorPrint) As Boolean
		'項目数分比較を行う
		'印刷枚数制限するか
		If Me.LimitOn.Equals(objInfo.LimitOn) = False Then
			' Equals returns at the first item that differs; the order only decides where it
			' stops. objInfo must not be Nothing. A new item must be added here, in New and in
			' Copy.
			Return False
		End If
		'カラー印刷(対象：MFP)
		If Me.Print.Equals(objInfo.Print) = False Then
			Return False
		End If
		'カラー印刷カラー枚数(対象：LP)
		If Me.Limit.Equals(objInfo.Limit) = False Then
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
	Public Function Copy() As CColorPrint
		' The items New creates are replaced by direct assignment from this object. None of them
		' goes through a Copy call.
		Dim objNew As New CColorPrint()

		'項目数分コピーを行う
		'印刷枚数制限するか
		objNew.LimitOn = LimitOn
		'カラー印刷(対象：MFP)
		objNew.Print = Print
		'カラー印刷カラー枚数(対象：LP)
		objNew.Limit = Limit

		Return objNew
	End Function
End Class
End Namespace
