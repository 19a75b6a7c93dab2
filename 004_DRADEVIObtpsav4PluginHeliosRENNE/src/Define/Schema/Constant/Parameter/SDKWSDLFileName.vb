Namespace Define.Schema.Constant.Parameter
    ''' <summary>
    ''' Names of the definition files kept in the WSDL folder (DefineFileController.WSDLFolderPath)
    ''' that the validator reads.
    ''' </summary>
    Public Class SDKWSDLFileName
        ''' <summary>Definition items: one row per item, tab separated (see Validater).</summary>
        Public Const DefineItems As String = "DefineItems.txt"
    End Class
End Namespace
