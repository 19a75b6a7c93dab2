Namespace Define.Objects.Auth.Parameter.AuthUserSetting


''' <summary>
''' 認証ユーザー設定情報の個別情報トータル印刷制限情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CTotalPrint
	''' <summary>
	''' トータル印刷枚数
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myLimit As Defines.Parameter.CDefineItem
	''' <summary>
	''' トータル印刷枚数 プロパティ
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
	''' トータル印刷枚数制限の有無
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myLimitOn As Defines.Parameter.CDefineItem
	''' <summary>
	''' トータル印刷枚数制限の有無 プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property LimitOn() As Defines.Parameter.CDefineItem
		Get
			Return myLimitOn
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myLimitOn = Value
		End Set
	End Property

	''' <summary>
	''' 初期化
	''' </summary>
    ''' <remarks></remarks>
	Public Sub New()
		' Both items start as new instances, so Equals on a fresh object never calls Equals on
		' Nothing.
		myLimit = New Defines.Parameter.CDefineItem()
		myLimitOn = New Defines.Parameter.CDefineItem()

	End Sub

    ''' <summary>
    ''' Equals
    ''' </summary>
    ''' <param name="objInfo">比較元オブジェクト</param>
    ''' <returns>True:一致、False:不一致</returns>
    ''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CTotalPrint) As Boolean
		'項目数分比較を行う
		'トータル印刷枚数
		If Me.Limit.Equals(objInfo.Limit) = False Then
			' Limit is checked before LimitOn here. The order only affects where Equals stops, not
			' whether it returns True. objInfo must not be Nothing.
			Return False
		End If
		'トータル印刷枚数制限の有無
		If Me.LimitOn.Equals(objInfo.LimitOn) = False Then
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
	Public Function Copy() As CTotalPrint
		' Both items are assigned directly from this object. A new item needs adding here, in New
		' and in Equals.
		Dim objNew As New CTotalPrint()

		'項目数分コピーを行う
		'トータル印刷枚数
		objNew.Limit = Limit
		'トータル印刷枚数制限の有無
		objNew.LimitOn = LimitOn

		Return objNew
	End Function
End Class
End Namespace
