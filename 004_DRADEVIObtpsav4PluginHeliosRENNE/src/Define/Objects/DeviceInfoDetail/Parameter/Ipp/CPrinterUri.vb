' Models IPP printer URI entries: CPrinterUri holds an index item and a URI item, and
' CPrinterUriList pairs a count with one CPrinterUri. Both constructors create every member. Copy
' builds a new object at each level, and Equals compares members in order, stopping at the first
' difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' プリンターURI定義
    ''' </summary>
    Public Class CPrinterUri

#Region "メンバー変数宣言"

        ''' <summary>
        ''' The index range and URI length noted here are not checked anywhere in this class; the
        ''' setters store whatever item they are given.
        ''' </summary>
        Private myIndex As CDefineItem 'アウトプットのindex (0-4)
        Private myUri As CDefineItem 'アウトプットのURI(最大259桁)

#End Region

#Region "プロパティー宣言"

        Property Index As CDefineItem
            Get
                Return myIndex
            End Get
            Set(value As CDefineItem)
                myIndex = value
            End Set
        End Property

        Property Uri As CDefineItem
            Get
                Return myUri
            End Get
            Set(value As CDefineItem)
                myUri = value
            End Set
        End Property

#End Region

        Public Sub New()
            myIndex = New CDefineItem
            myUri = New CDefineItem
        End Sub

        ''' <summary>
        ''' Both members are assigned from Me as they are; only the CPrinterUri object itself is
        ''' new.
        ''' </summary>
        Public Function Copy() As CPrinterUri
            Dim myCopy As New CPrinterUri
            myCopy.Index = Me.Index
            myCopy.Uri = Me.Uri
            Return myCopy
        End Function

        Public Function Equals(objInfo As CPrinterUri) As Boolean
            If Not Me.Index.Equals(objInfo.Index) Then Return False
            If Not Me.Uri.Equals(objInfo.Uri) Then Return False
            Return True
        End Function

    End Class

    ''' <summary>
    ''' プリンターURI一覧
    ''' (1ファイルで定義すると、メソッドでアクセスした場合、一覧の数だけ
    ''' オブジェクトを用意する必要があり、不便なため、プリンターURIと
    ''' プリンターURI一覧を別々のオブジェクトにする。)
    ''' </summary>
    Public Class CPrinterUriList

#Region "メンバー変数宣言"

        ''' <summary>
        ''' The count and the single entry are set independently, and nothing here keeps ArraySize
        ''' in step with PrinterUri.
        ''' </summary>
        Private myArraySize As CDefineItem 'Printer-Uri一覧の数
        Private myPrinterUri As CPrinterUri 'Printer-Uri

#End Region

#Region "プロパティー宣言"

        Property ArraySize As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(value As CDefineItem)
                myArraySize = value
            End Set
        End Property

        Property PrinterUri As CPrinterUri
            Get
                Return myPrinterUri
            End Get
            Set(value As CPrinterUri)
                myPrinterUri = value
            End Set
        End Property

#End Region

        Public Sub New()
            myArraySize = New CDefineItem
            myPrinterUri = New CPrinterUri
        End Sub

        Public Function Copy() As CPrinterUriList
            Dim myCopy As New CPrinterUriList
            myCopy.ArraySize = Me.ArraySize
            ' CPrinterUri.Copy gives the copy its own CPrinterUri object, so assigning a new Index
            ' or Uri on one list's entry leaves the other list unchanged.
            myCopy.PrinterUri = Me.PrinterUri.Copy
            Return myCopy
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing. The count is compared before the entry, so lists with
        ''' different counts return False without the URIs being compared.
        ''' </summary>
        Public Function Equals(objInfo As CPrinterUriList) As Boolean
            If Not Me.ArraySize.Equals(objInfo.ArraySize) Then Return False
            If Not Me.PrinterUri.Equals(objInfo.PrinterUri) Then Return False
            Return True
        End Function

    End Class

End Namespace
