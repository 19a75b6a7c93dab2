Namespace Define.Objects.Defines.Parameter
    ''' <summary>
    ''' パラメータ定義情報ノード-項目定義情報: the limits of one setting item (as plugin 004's
    ''' CDefineItem, without its schema element): values are kept as the text read from the define
    ''' file, and an empty text means no limit.
    ''' </summary>
    Public Class CDefineItem
        ''' <summary>タイプ名称</summary>
        Public Property TypeName As String = ""
        ''' <summary>項目チェック (False: the item is not checked)</summary>
        Public Property ItemCheck As Boolean = True
        ''' <summary>必須</summary>
        Public Property Necessary As Boolean = False
        ''' <summary>文字列長(最小文字数)</summary>
        Public Property MinLength As String = ""
        ''' <summary>文字列長(最大文字数)</summary>
        Public Property MaxLength As String = ""
        ''' <summary>最小値</summary>
        Public Property Min As String = ""
        ''' <summary>最大値</summary>
        Public Property Max As String = ""
        ''' <summary>列挙型</summary>
        Public Property EnumValue As System.Collections.ArrayList = New System.Collections.ArrayList
        ''' <summary>フォーマットチェック</summary>
        Public Property FormatCheckPattern As String = ""
        ''' <summary>正規表現パターン</summary>
        Public Property FormatPattern As ArrayList = New ArrayList

        ''' <summary>クラスコピー: the limits are copied; the enumeration and pattern lists are shared.</summary>
        Public Function Copy() As CDefineItem
            Return CType(Me.MemberwiseClone(), CDefineItem)
        End Function
    End Class
End Namespace
