' Stand-in for the maker's converters DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.<From>to<To>:
' CConvertDevice makes the other format's device (DeviceToVxx: the device object; DataDataToVxx: one
' data set) by copying the same-named members (CSameNameCopy). The older formats' types are found by
' name (CVersionTypes); the app options and mono flag are what the data is converted under, the
' same-named copy needs neither.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V23toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV20
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV20(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV20(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV23
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV23(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObjectV23.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV23(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObjectV23.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V31toV30
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV30(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV30(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV30.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V31toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V322toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V32toV31
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV31(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV31(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV31.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V32toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V345toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V34toV40
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV40(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV40.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV40(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV40.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V34toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V401toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V40toV32
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV32(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV32(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV32.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V40toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V41toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V421toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V422toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V42toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V511stoV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V512stoV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V515stoV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V51toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V521toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V52toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V53toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V54toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V55toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V60toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V611toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V612toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V613toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V61toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V62toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V63toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V64toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V65toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66stoV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V67toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V70toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V711toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V716toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV20(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV20(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV322
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV322(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV322(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV322.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV34
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV34(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV34.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV34(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV34.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV345
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV345(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV345(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV345.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV401
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV401(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV401.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV401(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV401.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV41
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV41(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV41.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV41(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV41.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV42
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV42(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV42(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV42.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV421
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV421(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV421.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV421(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV421.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV422
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV422(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV422.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV422(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV422.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV50
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV50(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV50.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV50(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV50.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV51
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV51(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV51.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV51(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV51.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV511s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatov511s(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData"))
        End Function
        Public Shared Function Devicetov511s(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV512s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatov512s(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV512s.Device.CDeviceData"))
        End Function
        Public Shared Function Devicetov512s(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV512s.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV515s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV515s(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV515s(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV515s.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV52
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV52(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV52.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV52(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV52.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV521
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV521(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV521(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV521.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV53
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV53(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV53.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV53(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV53.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV54
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV54(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV54.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV54(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV54.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV55
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV55(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV55.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV55(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV55.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV60
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV60(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV60.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV60(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV60.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV61
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDataToV61(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV61.Device.CDeviceData"))
        End Function
        Public Shared Function DeviceToV61(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV61.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV611
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV611(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV611.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV611(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV611.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV612
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV612(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV612.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV612(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV612.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV613
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV613(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV613(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV613.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV62
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV62(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV62.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV62(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV62.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV63
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV63(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV63.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV63(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV63.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV64
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV64(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV64.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV64(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV64.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV65
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV65(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV65.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV65(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV65.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV66(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV66(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV66s(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV66s(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66s.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV67
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV67(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV67.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV67(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV67.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV70
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV70(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV70(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV70.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV71
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV71(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV71(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV71.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV711
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV711(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV711(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV711.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV716
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV716(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV716(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV716.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV74
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV74(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV74(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV74.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV77
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV77(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV77(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV77.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV79
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV79(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData"))
        End Function
        Public Shared Function DevicetoV79(ByVal source As Object) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV79.CDevice"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V71toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V74toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V77toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V79toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DataDatatoV719(ByVal source As Object, Optional ByVal appOption As CAppOption = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

