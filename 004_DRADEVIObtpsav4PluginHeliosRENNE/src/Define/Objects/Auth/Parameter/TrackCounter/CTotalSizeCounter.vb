Namespace Define.Objects.Auth.Parameter.TrackCounter


''' <summary>
''' セキュリティ追跡情報総用紙数追跡情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CTotalSizeCounter
	''' <summary>
	''' 用紙サイズコード
	''' </summary>
	''' <value></value>
	''' <returns></returns>
    ''' <remarks></remarks>
    Private mySizeCode As Defines.Parameter.CDefineItem
	''' <summary>
	''' 用紙サイズコード プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property SizeCode() As Defines.Parameter.CDefineItem
        Get
            Return mySizeCode
        End Get
        Set(ByVal Value As Defines.Parameter.CDefineItem)
            mySizeCode = Value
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
        ' SizeCode and Count start as new instances, so Equals on a fresh object never calls
        ' Equals on Nothing. Setting either to Nothing makes Equals throw.
        mySizeCode = New Defines.Parameter.CDefineItem()
        myCount = New Defines.Parameter.CDefineItem()

    End Sub

    ''' <summary>
    ''' equals
    ''' </summary>
    ''' <param name="objInfo">比較元オブジェクト</param>
    ''' <returns>True:一致、False:不一致</returns>
    ''' <remarks></remarks>
    Public Function Equals(ByVal objInfo As CTotalSizeCounter) As Boolean
        '項目数分比較を行う
        '用紙サイズコード
        If Me.SizeCode.Equals(objInfo.SizeCode) = False Then
            ' Equals compares the size code first and then the count, returning at the first
            ' mismatch. objInfo must not be Nothing. CTotalSizeCounterList.Equals relies on this
            ' method.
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
    Public Function Copy() As CTotalSizeCounter
        ' Both items are assigned directly. CTotalSizeCounterList.Copy calls this method to give
        ' its result a separate counter object.
        Dim objNew As New CTotalSizeCounter()

		'項目数分コピーを行う
		'用紙サイズコード
        objNew.SizeCode = SizeCode
		'カウンター
		objNew.Count = Count

		Return objNew
	End Function
End Class
End Namespace
