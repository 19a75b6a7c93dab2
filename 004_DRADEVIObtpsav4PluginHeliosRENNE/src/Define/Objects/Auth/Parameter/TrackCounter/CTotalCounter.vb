Namespace Define.Objects.Auth.Parameter.TrackCounter

''' <summary>
''' セキュリティ追跡情報トータル追跡情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CTotalCounter
	''' <summary>
	''' カウンタータイプ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
    ''' <remarks></remarks>
    Private myCounterType As Defines.Parameter.CDefineItem
	''' <summary>
	''' カウンタータイプ プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property CounterType() As Defines.Parameter.CDefineItem
		Get
			Return myCounterType
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myCounterType = Value
		End Set
	End Property

	''' <summary>
	''' カウンター
	''' </summary>
	''' <value></value>
	''' <returns></returns>
    ''' <remarks></remarks>
    Private myCount As Defines.Parameter.CDefineItem
	''' <summary>
	''' カウンター プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property Count() As Defines.Parameter.CDefineItem
		Get
			Return myCount
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myCount = Value
		End Set
	End Property

	''' <summary>
	''' 初期化
	''' </summary>
    ''' <remarks></remarks>
	Public Sub New()
		' CounterType and Count start as new instances, so Equals on a fresh object never calls
		' Equals on Nothing. Setting either to Nothing makes Equals throw.
		myCounterType = New Defines.Parameter.CDefineItem()
		myCount = New Defines.Parameter.CDefineItem()

	End Sub

	''' <summary>
	''' equals
	''' </summary>
	''' <param name="objInfo">比較元オブジェクト</param>
	''' <returns>True:一致、False:不一致</returns>
	''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CTotalCounter) As Boolean
		'項目数分比較を行う
		'カウンタータイプ
		If Me.CounterType.Equals(objInfo.CounterType) = False Then
			' Equals returns at the first item that differs. objInfo must not be Nothing.
			' CTotalCounterList.Equals relies on this method for its counter.
			Return False
		End If
		'カウンター
		If Me.Count.Equals(objInfo.Count) = False Then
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
    Public Function Copy() As CTotalCounter
        ' Both items are assigned directly. CTotalCounterList.Copy calls this method to give its
        ' result a separate counter object.
        Dim objNew As New CTotalCounter()

        '項目数分コピーを行う
        'カウンタータイプ
        objNew.CounterType = CounterType
        'カウンター
        objNew.Count = Count

        Return objNew
	End Function
End Class
End Namespace
