' Stand-in for the maker's file import library DRADEVIO.bt.psa.v2.Library.FileImportLib: the request
' a plugin hands the host for a file import and the result it gets back.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib.Data

    Public Class CRequest
        Public Property VersionKey As String = ""
    End Class

    Public Class CResult
        Private ReadOnly m_Devices As New Dictionary(Of String, Object)

        Public Function ContainsDevice(ByVal key As String) As Boolean
            Return m_Devices.ContainsKey(key)
        End Function

        Public Function GetDevice(ByVal key As String) As Object
            Dim d As Object = Nothing
            m_Devices.TryGetValue(key, d)
            Return d
        End Function

        Public Sub AddDevice(ByVal key As String, ByVal device As Object)
            m_Devices(key) = device
        End Sub
    End Class
End Namespace
