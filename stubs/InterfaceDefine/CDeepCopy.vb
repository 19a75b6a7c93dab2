' Helper of the InterfaceDefine stand-in: deep copy of a serializable object graph.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Library
    Public NotInheritable Class CDeepCopy
        Public Shared Function Copy(ByVal source As Object) As Object
            If source Is Nothing Then Return Nothing
            Using ms As New MemoryStream
                Dim bf As New BinaryFormatter
                bf.Serialize(ms, source)
                ms.Position = 0
                Return bf.Deserialize(ms)
            End Using
        End Function
    End Class
End Namespace
