Namespace Define.Objects.Auth.Parameter.AuthUserSetting


''' <summary>
''' 認証ユーザー設定情報の個別情報機能制限情報クラス
''' </summary>
''' <remarks></remarks>
Public Class CFunctionLimit
	''' <summary>
	''' 印刷機能を制限するか
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myEnablePrint As Defines.Parameter.CDefineItem
	''' <summary>
	''' 印刷機能を制限するか プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property EnablePrint() As Defines.Parameter.CDefineItem
		Get
			Return myEnablePrint
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myEnablePrint = Value
		End Set
	End Property

	''' <summary>
	''' スキャン機能を制限するか
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myEnableScan As Defines.Parameter.CDefineItem
	''' <summary>
	''' スキャン機能を制限するか プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property EnableScan() As Defines.Parameter.CDefineItem
		Get
			Return myEnableScan
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myEnableScan = Value
		End Set
	End Property

	''' <summary>
	''' E-mail(E-mail/内部PC)・Gate-Box(外部メモリー)機能＆プリント送信
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myEnablePrintSend As Defines.Parameter.CDefineItem
	''' <summary>
	''' E-mail(E-mail/内部PC)・Gate-Box(外部メモリー)機能＆プリント送信 プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property EnablePrintSend() As Defines.Parameter.CDefineItem
		Get
			Return myEnablePrintSend
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myEnablePrintSend = Value
		End Set
    End Property

    ''' <summary>
    ''' コピー機能を制限するか
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myEnableCopy As Defines.Parameter.CDefineItem
    ''' <summary>
	''' コピー機能を制限するか プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property EnableCopy() As Defines.Parameter.CDefineItem
		Get
			Return myEnableCopy
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myEnableCopy = Value
		End Set
	End Property

    ''' <summary>
    ''' Fax機能を制限するか
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myEnableFaxSend As Defines.Parameter.CDefineItem
    ''' <summary>
	''' Fax機能を制限するか プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property EnableFaxSend() As Defines.Parameter.CDefineItem
		Get
			Return myEnableFaxSend
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myEnableFaxSend = Value
		End Set
	End Property

	''' <summary>
	''' BOX機能を制限するか
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Private myEnableBox As Defines.Parameter.CDefineItem
	''' <summary>
	''' BOX機能を制限するか プロパティ
	''' </summary>
	''' <value>設定値</value>
	''' <returns>取得値</returns>
	''' <remarks></remarks>
	Public Property EnableBox() As Defines.Parameter.CDefineItem
		Get
			Return myEnableBox
		End Get
		Set(ByVal Value As Defines.Parameter.CDefineItem)
			myEnableBox = Value
		End Set
	End Property

    ''' <summary>
    ''' Scan to USBを制限するか
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private myEnableScanToUsb As Defines.Parameter.CDefineItem
    ''' <summary>
    ''' Scan to USBを制限するか プロパティ
    ''' </summary>
    ''' <value>設定値</value>
    ''' <returns>取得値</returns>
    ''' <remarks></remarks>
    Public Property EnableScanToUsb() As Defines.Parameter.CDefineItem
        Get
            Return myEnableScanToUsb
        End Get
        Set(ByVal Value As Defines.Parameter.CDefineItem)
            myEnableScanToUsb = Value
        End Set
    End Property

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
		' All seven items start as new instances, so Equals and Copy can use each property of a
		' fresh object without a null check. A property set to Nothing makes Equals throw.
		myEnablePrint = New Defines.Parameter.CDefineItem()
		myEnableScan = New Defines.Parameter.CDefineItem()
		myEnablePrintSend = New Defines.Parameter.CDefineItem()
		myEnableCopy = New Defines.Parameter.CDefineItem()
		myEnableFaxSend = New Defines.Parameter.CDefineItem()
        myEnableBox = New Defines.Parameter.CDefineItem()
        ' EnableScanToUsb is handled in Equals and Copy like the other six items. Any further item
        ' must be added in all three places, or copies and comparisons drop it silently.
        myEnableScanToUsb = New Defines.Parameter.CDefineItem()
    End Sub

	''' <summary>
	''' Equals
	''' </summary>
	''' <param name="objInfo">比較元オブジェクト</param>
	''' <returns>True:一致、False:不一致</returns>
	''' <remarks></remarks>
	Public Function Equals(ByVal objInfo As CFunctionLimit) As Boolean
		'項目数分比較を行う
		'印刷機能を制限するか
		If Me.EnablePrint.Equals(objInfo.EnablePrint) = False Then
			' Equals checks the seven items in their declared order and returns at the first one
			' that differs. The order changes only where it stops, not the result. objInfo must
			' not be Nothing, or reading its properties throws.
			Return False
		End If
		'スキャン機能を制限するか
		If Me.EnableScan.Equals(objInfo.EnableScan) = False Then
			Return False
		End If
		'E-mail(E-mail/内部PC)・Gate-Box(外部メモリー)機能＆プリント送信
		If Me.EnablePrintSend.Equals(objInfo.EnablePrintSend) = False Then
			Return False
		End If
		'コピー機能を制限するか
		If Me.EnableCopy.Equals(objInfo.EnableCopy) = False Then
			Return False
		End If
		'Fax機能を制限するか
		If Me.EnableFaxSend.Equals(objInfo.EnableFaxSend) = False Then
			Return False
		End If
		'Box機能を制限するか
		If Me.EnableBox.Equals(objInfo.EnableBox) = False Then
			Return False
        End If
        'Scan to USBを制限するか
        If Me.EnableScanToUsb.Equals(objInfo.EnableScanToUsb) = False Then
            ' Reaching the end means all seven items matched. An item left out of this list would
            ' be ignored, and two objects differing only in it would compare equal.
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
	Public Function Copy() As CFunctionLimit
		' Each item is assigned directly from this object. The instances New creates for objNew
		' are replaced, and no item goes through a Copy call. Copy must list the same seven items
		' as Equals.
		Dim objNew As New CFunctionLimit()

		'項目数分コピーを行う
		'印刷機能を制限するか
		objNew.EnablePrint = EnablePrint
		'スキャン機能を制限するか
		objNew.EnableScan = EnableScan
		'E-mail(E-mail/内部PC)・Gate-Box(外部メモリー)機能＆プリント送信
		objNew.EnablePrintSend = EnablePrintSend
		'コピー機能を制限するか
		objNew.EnableCopy = EnableCopy
		'Fax機能を制限するか
		objNew.EnableFaxSend = EnableFaxSend
		'Box機能を制限するか
		objNew.EnableBox = EnableBox
        'Scan to USBを制限するか
        objNew.EnableScanToUsb = EnableScanToUsb

        Return objNew
	End Function
End Class
End Namespace
