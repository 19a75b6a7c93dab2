Namespace Define.Objects.Auth.Parameter.AuthUserSetting


''' <summary>
''' 認証ユーザー設定情報の個別情報追跡ボックス制限クラス
''' </summary>
''' <remarks></remarks>
Public Class CTrackBoxLimit
	''' <summary>
	''' セキュリティ/外部接続追跡(操作ログを含む)抑制するか
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myLimitOn As Defines.Parameter.CDefineItem
	''' <summary>
	''' セキュリティ/外部接続追跡(操作ログを含む)抑制するか プロパティ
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
	''' DATA_BOX制限するか
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myLimit As Defines.Parameter.CDefineItem
	''' <summary>
	''' DATA_BOX制限するか プロパティ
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
		' Both items start as new instances, so Equals on a fresh object never calls Equals on
		' Nothing. Setting either property to Nothing makes Equals throw.
		myLimitOn = New Defines.Parameter.CDefineItem()
		myLimit = New Defines.Parameter.CDefineItem()

	End Sub

    ''' <summary>
    ''' Equals
    ''' </summary>
    ''' <param name="objInfo">比較元オブジェクト</param>
    ''' <returns>True:一致、False:不一致</returns>
    ''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CTrackBoxLimit) As Boolean
		'項目数分比較を行う
		'セキュリティ/外部接続追跡(操作ログを含む)抑制するか
		If Me.LimitOn.Equals(objInfo.LimitOn) = False Then
			' Equals stops at the first item that differs, and objInfo must not be Nothing. Any
			' new item has to be added here, in New and in Copy.
			Return False
		End If
		'DATA_BOX制限するか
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
	Public Function Copy() As CTrackBoxLimit
		' Both items are assigned directly from this object rather than through a Copy call.
		Dim objNew As New CTrackBoxLimit()

		'項目数分コピーを行う
		'セキュリティ/外部接続追跡(操作ログを含む)抑制するか
		objNew.LimitOn = LimitOn
		'DATA_BOX制限するか
		objNew.Limit = Limit

		Return objNew
	End Function
End Class
End Namespace
