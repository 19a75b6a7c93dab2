' Stand-in for the maker's converters DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.<From>to<To>:
' CConvertDevice makes the older format's device (DeviceToVxx: the device object; DataDataToVxx: one
' data set) by copying the same-named members (CSameNameCopy). The app options and the mono flag the
' caller passes are what the data is converted under; the same-named copy needs neither.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV745
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV745(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV745.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV745.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV745.CDevice)
        End Function
        Public Shared Function DataDataToV745(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV745.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV745.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV745.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV742
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV742(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV742.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV742.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV742.CDevice)
        End Function
        Public Shared Function DataDataToV742(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV742.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV742.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV742.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV734
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV734(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV734.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV734.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV734.CDevice)
        End Function
        Public Shared Function DataDataToV734(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV734.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV734.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV734.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV727
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV727(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV727.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV727.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV727.CDevice)
        End Function
        Public Shared Function DataDataToV727(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV727.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV727.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV727.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV722
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV722(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV722.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV722.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV722.CDevice)
        End Function
        Public Shared Function DataDataToV722(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV722.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV722.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV722.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV719
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV719(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)
        End Function
        Public Shared Function DataDataToV719(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV716
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV716(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV716.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV716.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV716.CDevice)
        End Function
        Public Shared Function DataDataToV716(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV711
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV711(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV711.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV711.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV711.CDevice)
        End Function
        Public Shared Function DataDataToV711(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV79
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV79(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV79.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV79.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV79.CDevice)
        End Function
        Public Shared Function DataDataToV79(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV77
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV77(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV77.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV77.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV77.CDevice)
        End Function
        Public Shared Function DataDataToV77(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV74
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV74(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV74.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV74.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV74.CDevice)
        End Function
        Public Shared Function DataDataToV74(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV71
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV71(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV71.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV71.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV71.CDevice)
        End Function
        Public Shared Function DataDataToV71(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV70
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV70(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV70.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV70.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV70.CDevice)
        End Function
        Public Shared Function DataDataToV70(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV613
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV613(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV613.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV613.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV613.CDevice)
        End Function
        Public Shared Function DataDataToV613(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV612
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV612(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV612.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV612.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV612.CDevice)
        End Function
        Public Shared Function DataDataToV612(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV612.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV612.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV612.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV611
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV611(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV611.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV611.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV611.CDevice)
        End Function
        Public Shared Function DataDataToV611(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV611.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV611.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV611.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV67
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV67(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV67.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV67.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV67.CDevice)
        End Function
        Public Shared Function DataDataToV67(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV67.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV67.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV67.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV66s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV66s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV66s.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV66s.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV66s.CDevice)
        End Function
        Public Shared Function DataDataToV66s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV66
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV66(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV66.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV66.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV66.CDevice)
        End Function
        Public Shared Function DataDataToV66(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV66.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV66.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV66.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV65
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV65(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV65.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV65.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV65.CDevice)
        End Function
        Public Shared Function DataDataToV65(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV65.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV65.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV65.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV64
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV64(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV64.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV64.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV64.CDevice)
        End Function
        Public Shared Function DataDataToV64(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV64.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV64.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV64.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV63
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV63(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV63.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV63.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV63.CDevice)
        End Function
        Public Shared Function DataDataToV63(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV63.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV63.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV63.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV62
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV62(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV62.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV62.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV62.CDevice)
        End Function
        Public Shared Function DataDataToV62(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV62.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV62.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV62.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV61
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV61(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV61.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV61.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV61.CDevice)
        End Function
        Public Shared Function DataDataToV61(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV61.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV61.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV61.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV60
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV60(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV60.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV60.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV60.CDevice)
        End Function
        Public Shared Function DataDataToV60(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV60.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV60.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV60.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV55
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV55(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV55.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV55.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV55.CDevice)
        End Function
        Public Shared Function DataDataToV55(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV55.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV55.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV55.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV54
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV54(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV54.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV54.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV54.CDevice)
        End Function
        Public Shared Function DataDataToV54(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV54.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV54.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV54.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV53
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV53(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV53.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV53.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV53.CDevice)
        End Function
        Public Shared Function DataDataToV53(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV53.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV53.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV53.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV521
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV521(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV521.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV521.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV521.CDevice)
        End Function
        Public Shared Function DataDataToV521(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV52
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV52(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV52.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV52.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV52.CDevice)
        End Function
        Public Shared Function DataDataToV52(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV52.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV52.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV52.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV51
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV51(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV51.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV51.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV51.CDevice)
        End Function
        Public Shared Function DataDataToV51(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV51.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV51.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV51.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV50
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV50(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV50.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV50.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV50.CDevice)
        End Function
        Public Shared Function DataDataToV50(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV50.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV50.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV50.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV515s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV515s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV515s.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV515s.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV515s.CDevice)
        End Function
        Public Shared Function DataDataToV515s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV512s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV512s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV512s.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV512s.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV512s.CDevice)
        End Function
        Public Shared Function DataDataToV512s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV512s.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV512s.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV512s.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV511s
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV511s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
        End Function
        Public Shared Function DataDataToV511s(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV422
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV422(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV422.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV422.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV422.CDevice)
        End Function
        Public Shared Function DataDataToV422(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV422.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV422.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV422.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV421
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV421(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV421.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV421.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV421.CDevice)
        End Function
        Public Shared Function DataDataToV421(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV421.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV421.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV421.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV42
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV42(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV42.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV42.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV42.CDevice)
        End Function
        Public Shared Function DataDataToV42(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV41
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV41(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV41.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV41.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV41.CDevice)
        End Function
        Public Shared Function DataDataToV41(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV41.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV41.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV41.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV401
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV401(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV401.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV401.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV401.CDevice)
        End Function
        Public Shared Function DataDataToV401(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV401.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV401.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV401.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV345
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV345(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV345.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV345.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV345.CDevice)
        End Function
        Public Shared Function DataDataToV345(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV34
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV34(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV34.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV34.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV34.CDevice)
        End Function
        Public Shared Function DataDataToV34(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV34.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV34.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV34.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV322
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV322(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV322.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV322.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV322.CDevice)
        End Function
        Public Shared Function DataDataToV322(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV20
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV20(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice) As Global.DRADEVIO.bt.psa.v2.DataObject.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v2.DataObject.CDevice)), Global.DRADEVIO.bt.psa.v2.DataObject.CDevice)
        End Function
        Public Shared Function DataDataToV20(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData, ByVal appOption As CAppOption) As Global.DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V34toV40
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV40(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV34.CDevice) As Global.DRADEVIO.bt.psa.v4.DataObjectV40.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV40.CDevice)), Global.DRADEVIO.bt.psa.v4.DataObjectV40.CDevice)
        End Function
        Public Shared Function DataDataToV40(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV34.Device.CDeviceData) As Global.DRADEVIO.bt.psa.v4.DataObjectV40.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV40.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v4.DataObjectV40.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V40toV32
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV32(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV40.CDevice) As Global.DRADEVIO.bt.psa.v3.DataObjectV32.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v3.DataObjectV32.CDevice)), Global.DRADEVIO.bt.psa.v3.DataObjectV32.CDevice)
        End Function
        Public Shared Function DataDataToV32(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV40.Device.CDeviceData) As Global.DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V32toV31
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV31(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV32.CDevice) As Global.DRADEVIO.bt.psa.v3.DataObjectV31.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v3.DataObjectV31.CDevice)), Global.DRADEVIO.bt.psa.v3.DataObjectV31.CDevice)
        End Function
        Public Shared Function DataDataToV31(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData) As Global.DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V31toV30
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV30(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV31.CDevice) As Global.DRADEVIO.bt.psa.v3.DataObjectV30.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v3.DataObjectV30.CDevice)), Global.DRADEVIO.bt.psa.v3.DataObjectV30.CDevice)
        End Function
        Public Shared Function DataDataToV30(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData) As Global.DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V30toV23
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV23(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV30.CDevice) As Global.DRADEVIO.bt.psa.v2.DataObjectV23.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v2.DataObjectV23.CDevice)), Global.DRADEVIO.bt.psa.v2.DataObjectV23.CDevice)
        End Function
        Public Shared Function DataDataToV23(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData) As Global.DRADEVIO.bt.psa.v2.DataObjectV23.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v2.DataObjectV23.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v2.DataObjectV23.Device.CDeviceData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V30toV20
    Public NotInheritable Class CConvertDevice
        Public Shared Function DeviceToV20(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV30.CDevice) As Global.DRADEVIO.bt.psa.v2.DataObject.CDevice
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v2.DataObject.CDevice)), Global.DRADEVIO.bt.psa.v2.DataObject.CDevice)
        End Function
        Public Shared Function DataDataToV20(ByVal source As Global.DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData) As Global.DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData)), Global.DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData)
        End Function
    End Class
End Namespace
