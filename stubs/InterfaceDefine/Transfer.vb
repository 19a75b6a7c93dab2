' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer (host interface library): the data a
' plugin puts on the host's clipboard, one object per data version, keyed by its VersionKey. The host
' keeps it in a file, so that a window of another host run can paste it.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer

    <Serializable()>
    Public Class CDragData
        Public Enum ETransferDeviceType
            MFP
            Printer
        End Enum

        Public Enum ETransferDataType
            General
            Abbreviation
            AddressControl
            Track
            User
            ' The plugins name one kind under two names (the copy one, the count the other): one value.
            eAbbr = Abbreviation
            eTrack = Track
            eUser = User
            eSVGData
        End Enum

        Private m_Data As New Dictionary(Of String, Object)

        Public Property DeviceType As ETransferDeviceType = ETransferDeviceType.MFP
        Public Property DataType As ETransferDataType = ETransferDataType.General
        Public Property DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo
        Public Property PluginNativeData As Object
        Public Property V2Data As Object

        ''' <summary>The key an object is stored under: its VersionKey when it has one, else its type name.</summary>
        Public Shared Function KeyOf(ByVal data As Object) As String
            Dim p As Reflection.PropertyInfo = data.GetType().GetProperty("VersionKey")
            If p IsNot Nothing Then Return CStr(p.GetValue(data, Nothing))
            Return data.GetType().FullName
        End Function

        Public Sub AddData(ByVal data As Object)
            If data Is Nothing Then Return
            m_Data(KeyOf(data)) = data
        End Sub

        Public Function ContainsData(ByVal key As String) As Boolean
            Return m_Data.ContainsKey(key)
        End Function

        Public Function GetData(ByVal key As String) As Object
            Dim ret As Object = Nothing
            m_Data.TryGetValue(key, ret)
            Return ret
        End Function

        ' The data last saved or read in this process, and the file and write time it stands for.
        Private Shared s_Last As CDragData
        Private Shared s_LastFile As String
        Private Shared s_LastTime As DateTime

        Public Sub SaveTo(ByVal fileName As String)
            Using fs As New IO.FileStream(fileName, IO.FileMode.Create)
                Dim bf As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
                bf.Serialize(fs, Me)
            End Using
            Remember(Me, fileName)
        End Sub

        ''' <summary>The drag data a host run saved last, or Nothing when none was saved (read again only when the file changed).</summary>
        Public Shared Function LoadFrom(ByVal fileName As String) As CDragData
            If Not IO.File.Exists(fileName) Then Return Nothing
            If fileName = s_LastFile AndAlso IO.File.GetLastWriteTimeUtc(fileName) = s_LastTime Then Return s_Last
            Using fs As New IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
                Dim bf As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
                Remember(CType(bf.Deserialize(fs), CDragData), fileName)
            End Using
            Return s_Last
        End Function

        Private Shared Sub Remember(ByVal data As CDragData, ByVal fileName As String)
            s_Last = data
            s_LastFile = fileName
            s_LastTime = IO.File.GetLastWriteTimeUtc(fileName)
        End Sub
    End Class
End Namespace
