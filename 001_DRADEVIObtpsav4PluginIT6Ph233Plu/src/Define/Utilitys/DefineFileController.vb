Namespace Define.Utilitys
    ''' <summary>
    ''' Where the plugin's define files are (&lt;data folder&gt;Define\IT6Ph233Plugin, with DefineFiles.xml
    ''' naming each model's WSDL folder, icon and item define file), and which WSDL folder each
    ''' device uses.
    ''' </summary>
    Public Class DefineFileController

        Private Shared myDefineFolderPath As String = ""
        Private Shared myWSDLFolderPath As String = ""
        Private Shared myWSDLFolders As New Dictionary(Of String, String)

        ''' <summary>The define folder, set by Validater.Init from the data folder.</summary>
        Public Shared Property DefineFolderPath() As String
            Get
                Return myDefineFolderPath
            End Get
            Set(ByVal Value As String)
                myDefineFolderPath = Value.TrimEnd("\"c, "/"c)
            End Set
        End Property

        ''' <summary>The WSDL folder of the model the validator was set up for.</summary>
        Public Shared Property WSDLFolderPath() As String
            Get
                Return myWSDLFolderPath
            End Get
            Set(ByVal Value As String)
                myWSDLFolderPath = Value
            End Set
        End Property

        ''' <summary>
        ''' wsdlファイルパスの設定: the device at strHostAddress is served from the current model's
        ''' WSDL folder.
        ''' </summary>
        Public Shared Sub SetWSDLFile(ByVal strHostAddress As String)
            myWSDLFolders(strHostAddress) = myWSDLFolderPath
        End Sub
    End Class
End Namespace
