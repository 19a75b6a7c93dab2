Imports System.IO

Namespace Library
''' <summary>
''' Reads the plugin's texts from My.Resources (DRADEVIO.bt.psa.v4.Plugin.Resources).
''' A key is either a full dotted name ("DRADEVIO.bt.psa...") or a name relative to the plugin's
''' namespace ("GUI.Main.FDeviceView", "Message_LoadError"); the resource name is the full name
''' with the dots turned into "_", as the designer properties are named.
''' </summary>
Public Class CResource

    Private Const RESOURCE_ROOT As String = "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin."

    ''' <summary>
    ''' File that keys not found are written to; empty writes nothing.
    ''' </summary>
    Private Shared m_LogFile As String = ""

    ''' <summary>
    ''' Starts the log of keys not found in the resources. An empty name keeps it off.
    ''' </summary>
    Public Shared Sub CreateLogFile(ByVal strLogFile As String)
        m_LogFile = If(strLogFile, "")
        If m_LogFile <> "" Then
            File.WriteAllText(m_LogFile, "")
        End If
    End Sub

    ''' <summary>
    ''' Text of a key. When the key is not found the message number in strTag is tried,
    ''' then strDefault (the control's own text) is returned.
    ''' </summary>
    Public Shared Function GetResource(ByVal strResource As String, Optional ByVal strTag As String = "", Optional ByVal strDefault As String = "") As String
        Dim strText As String = FindResource(strResource)
        If strText Is Nothing AndAlso Not String.IsNullOrEmpty(strTag) Then
            strText = FindResource(strTag)
        End If
        If strText Is Nothing Then
            If m_LogFile <> "" Then
                File.AppendAllText(m_LogFile, strResource & Environment.NewLine)
            End If
            strText = strDefault
        End If
        Return strText
    End Function

    Private Shared Function FindResource(ByVal strResource As String) As String
        If String.IsNullOrEmpty(strResource) Then Return Nothing
        Dim strName As String = strResource.Trim()
        If Not strName.StartsWith("DRADEVIO.") AndAlso Not strName.StartsWith("DRADEVIO_") Then
            strName = RESOURCE_ROOT & strName
        End If
        Return My.Resources.ResourceManager.GetString(strName.Replace(".", "_"), My.Resources.Culture)
    End Function

End Class
End Namespace
