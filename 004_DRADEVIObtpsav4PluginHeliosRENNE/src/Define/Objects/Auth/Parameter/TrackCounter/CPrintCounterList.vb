Namespace Define.Objects.Auth.Parameter.TrackCounter

''' <summary>
''' プリントカウンタ追跡リストクラス
''' </summary>
''' <remarks></remarks>
Public Class CPrintCounterList
	''' <summary>
	''' 配列数
	''' </summary>
	''' <value></value>
	''' <returns></returns>
    ''' <remarks></remarks>
    Private myArraySize As Defines.Parameter.CDefineItem
	''' <summary>
	''' 配列数 プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property ArraySize() As Defines.Parameter.CDefineItem
		Get
			Return myArraySize
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myArraySize = Value
		End Set
	End Property

	''' <summary>
	''' プリントカウンタ追跡情報
	''' </summary>
	''' <value></value>
	''' <returns></returns>
    ''' <remarks></remarks>
    Private myCounter As CPrintCounter
	''' <summary>
	''' プリントカウンタ追跡情報 プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property Counter() As CPrintCounter
		Get
			Return myCounter
		End Get
		Set(ByVal Value As CPrintCounter)
			myCounter = Value
		End Set
	End Property

	''' <summary>
	''' 初期化
	''' </summary>
    ''' <remarks></remarks>
	Public Sub New()
		' ArraySize and the single counter start as new objects. Nothing here ties ArraySize's
		' value to the one Counter held.
		myArraySize = New Defines.Parameter.CDefineItem()
		myCounter = New CPrintCounter()

	End Sub

    ''' <summary>
    ''' Equals
    ''' </summary>
    ''' <param name="objInfo">比較元オブジェクト</param>
    ''' <returns>True:一致、False:不一致</returns>
    ''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CPrintCounterList) As Boolean
		'項目数分比較を行う
		'配列ｎ
		If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
			Return False
		End If
		'プリント系追跡情報リスト
		If Me.Counter.Equals(objInfo.Counter) = False Then
			' This defers to CPrintCounter.Equals, so CounterType and Count must match as well as
			' ArraySize. objInfo must not be Nothing.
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
    Public Function Copy() As CPrintCounterList
        ' ArraySize is assigned directly. Counter goes through its Copy, so the result holds a new
        ' CPrintCounter built from this one's items.
        Dim objNew As New CPrintCounterList()

        '項目数分コピーを行う
        '配列数
        objNew.ArraySize = ArraySize
        'プリントカウンタ追跡情報プロパティ
        objNew.Counter = Counter.Copy()

        Return objNew
    End Function
End Class
End Namespace
