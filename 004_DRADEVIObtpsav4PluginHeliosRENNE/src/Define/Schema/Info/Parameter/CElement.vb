Namespace Define.Schema.Info.Parameter
    ''' <summary>
    ''' スキーマ定義情報ノード要素情報: the schema element a definition item was read from
    ''' (CDefineItem.SetElement takes its occurrence, type name and facets from it).
    ''' </summary>
    Public Class CElement
        Public Property SchemaElement As System.Xml.Schema.XmlSchemaElement

        Public Sub New()
        End Sub

        Public Sub New(ByVal objSchemaElement As System.Xml.Schema.XmlSchemaElement)
            Me.SchemaElement = objSchemaElement
        End Sub
    End Class
End Namespace
