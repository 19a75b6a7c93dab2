' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CDeviceKey / CDeviceKeyCollection / IExecutableTask
' (host interface library): the models a plugin serves, and a task the host runs without a window.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

    <Serializable()>
    Public Class CDeviceKey
        Public Property SysObjectId As String = ""
        Public Property FirmwareVersion As String = ""
        Public Property DeviceDisplayName As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal _SysObjectId As String, ByVal _FirmwareVersion As String, ByVal _DeviceDisplayName As String)
            SysObjectId = _SysObjectId
            FirmwareVersion = _FirmwareVersion
            DeviceDisplayName = _DeviceDisplayName
        End Sub

        Public Function Copy() As CDeviceKey
            Return New CDeviceKey(SysObjectId, FirmwareVersion, DeviceDisplayName)
        End Function

        Public Overrides Function ToString() As String
            Return SysObjectId & " " & FirmwareVersion & " " & DeviceDisplayName
        End Function
    End Class

    <Serializable()>
    Public Class CDeviceKeyCollection
        Inherits CollectionBase

        Default Public Property Item(ByVal index As Integer) As CDeviceKey
            Get
                Return CType(List(index), CDeviceKey)
            End Get
            Set(ByVal value As CDeviceKey)
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As CDeviceKey) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>True when a key of this SysObjectId is in the list.</summary>
        Public Function Contains(ByVal _SysObjectId As String) As Boolean
            For Each k As CDeviceKey In List
                If k.SysObjectId = _SysObjectId Then Return True
            Next
            Return False
        End Function

        Public Function Copy() As CDeviceKeyCollection
            Dim ret As New CDeviceKeyCollection
            For Each k As CDeviceKey In List
                ret.Add(k.Copy())
            Next
            Return ret
        End Function
    End Class

    ''' <summary>A job the host runs for a plugin without its window (bulk copy, admin check).</summary>
    Public Interface IExecutableTask
        Event NextProgress(ByVal percent As Double)
        Property DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo
        ''' <summary>The loaded device in the v2 format, and the same device in every format the plugin knows.</summary>
        ReadOnly Property Device As DRADEVIO.bt.psa.v2.DataObject.CDevice
        ReadOnly Property DeviceDataList As DRADEVIO.bt.psa.v2.DataObject.IDevice()
        Sub Execute()
    End Interface
End Namespace
