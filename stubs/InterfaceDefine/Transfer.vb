' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer (host interface library): the data a
' plugin puts on the host's clipboard, one object per data version, keyed by its VersionKey.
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
            eAbbr
            eTrack
            eUser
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
    End Class
End Namespace
