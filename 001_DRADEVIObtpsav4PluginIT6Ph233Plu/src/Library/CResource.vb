Namespace Library
    ''' <summary>
    ''' リソース取得: the plugin's texts from My.Resources (manifest DRADEVIO.bt.psa.v4.Plugin.Resources).
    ''' A key is the dotted name under the plugin's namespace ("MarketArea.Japan",
    ''' "&lt;form type&gt;.pnlFooter.btnOK"), or a full name starting with "DRADEVIO."; dots become
    ''' underscores, as in the designer's property names.
    ''' </summary>
    Public Class CResource

        Private Const RESOURCE_PREFIX As String = "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin."

        ''' <summary>
        ''' Keys asked for and not found are written here (see CreateLogFile); empty: none.
        ''' </summary>
        Private Shared m_LogFileName As String = ""

        ''' <summary>
        ''' 文言取得
        ''' </summary>
        ''' <param name="strKey">resource key</param>
        ''' <param name="strTag">the control's Tag (its old text code); unused for the lookup</param>
        ''' <param name="strDefault">text kept when the key has no resource (e.g. the control's designer text)</param>
        Public Shared Function GetResource(ByVal strKey As String, Optional ByVal strTag As String = "", Optional ByVal strDefault As String = "") As String
            If String.IsNullOrEmpty(strKey) Then
                Return strDefault
            End If
            Dim strName As String = strKey
            If Not strName.StartsWith("DRADEVIO.") AndAlso Not strName.StartsWith("DRADEVIO_") Then
                strName = RESOURCE_PREFIX & strName
            End If
            Dim strText As String = My.Resources.ResourceManager.GetString(strName.Replace("."c, "_"c), My.Resources.Culture)
            If strText Is Nothing Then
                WriteLog(strKey)
                Return If(strDefault, "")
            End If
            Return strText
        End Function

        ''' <summary>
        ''' ログファイル作成: starts the log of keys without a resource. An empty path puts it in the
        ''' temp folder as IT6Ph233Plugin_Resource.log.
        ''' </summary>
        Public Shared Sub CreateLogFile(ByVal strLogFileName As String)
            If strLogFileName = "" Then
                strLogFileName = IO.Path.Combine(IO.Path.GetTempPath(), "IT6Ph233Plugin_Resource.log")
            End If
            Try
                IO.File.WriteAllText(strLogFileName, "")
                m_LogFileName = strLogFileName
            Catch ex As Exception
                m_LogFileName = ""
            End Try
        End Sub

        Private Shared Sub WriteLog(ByVal strKey As String)
            If m_LogFileName = "" Then
                Return
            End If
            Try
                IO.File.AppendAllText(m_LogFileName, DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss") & vbTab & strKey & Environment.NewLine)
            Catch ex As Exception
            End Try
        End Sub

    End Class
End Namespace
