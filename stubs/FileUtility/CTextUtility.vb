' Stand-in for the library DRADEVIO.bt.psa.v2.Library.FileUtility: writes the text a plugin built
' (exports) to a file in the given encoding.
Imports System.IO
Imports System.Text

Namespace DRADEVIO.bt.psa.v2.Library.FileUtility
    Public NotInheritable Class CTextUtility
        Public Shared Function WriteStringBuilderFile(ByVal fileName As String, ByVal text As StringBuilder, ByVal encoding As Encoding) As Boolean
            File.WriteAllText(fileName, text.ToString(), encoding)
            Return True
        End Function
    End Class
End Namespace
