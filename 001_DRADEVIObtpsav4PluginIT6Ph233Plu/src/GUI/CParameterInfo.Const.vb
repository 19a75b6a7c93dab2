Namespace GUI
    Partial Public Class CParameterInfo
        ''' <summary>The text shown for a value that has no display text.</summary>
        Public Const EMPTY As String = ""
    End Class
End Namespace
