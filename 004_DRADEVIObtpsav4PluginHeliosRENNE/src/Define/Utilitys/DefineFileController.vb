Namespace Define.Utilitys
    ''' <summary>
    ''' Where the validator's definition files are: DefineFolderPath is the plugin's folder under
    ''' the data folder (Define\HeliosRENNEVOPh21MRPlugin, beside the plugin assembly until
    ''' Validater.Init names a data folder that holds them), WSDLFolderPath its WSDL folder, or the device's own
    ''' WSDL\&lt;host&gt; folder once SetWSDLFile names a host that has one.
    ''' </summary>
    Public Class DefineFileController

        Private Shared ReadOnly DEFINE_FOLDER As String = IO.Path.Combine("Define", "HeliosRENNEVOPh21MRPlugin")
        Private Const WSDL_FOLDER As String = "WSDL"

        Private Shared m_DefineFolderPath As String = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(DefineFileController).Assembly.CodeBase).LocalPath), DEFINE_FOLDER)
        Private Shared m_HostAddress As String = ""

        ''' <summary>定義ファイルフォルダ</summary>
        Public Shared ReadOnly Property DefineFolderPath() As String
            Get
                Return m_DefineFolderPath
            End Get
        End Property

        ''' <summary>WSDL保存先 (the device's folder when it has one, else the common one)</summary>
        Public Shared ReadOnly Property WSDLFolderPath() As String
            Get
                Dim strCommon As String = IO.Path.Combine(m_DefineFolderPath, WSDL_FOLDER)
                If m_HostAddress <> "" AndAlso IO.Directory.Exists(IO.Path.Combine(strCommon, m_HostAddress)) Then
                    Return IO.Path.Combine(strCommon, m_HostAddress)
                End If
                Return strCommon
            End Get
        End Property

        ''' <summary>Takes the definition folder under the given data folder, when it holds the definitions (a folder without them is not taken).</summary>
        Public Shared Sub SetDataFolder(ByVal strDataFolderPath As String)
            If String.IsNullOrEmpty(strDataFolderPath) Then Exit Sub
            Dim strPath As String = IO.Path.Combine(strDataFolderPath, DEFINE_FOLDER)
            If IO.File.Exists(IO.Path.Combine(strPath, WSDL_FOLDER, Schema.Constant.Parameter.SDKWSDLFileName.DefineItems)) Then
                m_DefineFolderPath = strPath
            End If
        End Sub

        ''' <summary>WSDL保存先を取得して設定する: the definitions of the device at this host are used from now on.</summary>
        Public Shared Sub SetWSDLFile(ByVal strHostAddress As String)
            m_HostAddress = If(strHostAddress, "").Trim()
        End Sub

        ''' <summary>Full path of a definition file: the device's WSDL folder first, then the common one.</summary>
        Public Shared Function GetDefineFilePath(ByVal strFileName As String) As String
            Dim strPath As String = IO.Path.Combine(WSDLFolderPath, strFileName)
            If Not IO.File.Exists(strPath) Then
                strPath = IO.Path.Combine(IO.Path.Combine(m_DefineFolderPath, WSDL_FOLDER), strFileName)
            End If
            Return strPath
        End Function

    End Class
End Namespace
