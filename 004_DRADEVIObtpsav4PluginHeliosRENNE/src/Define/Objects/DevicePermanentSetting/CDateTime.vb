' Combines the time and summer-time definition groups, reusing their types from the device-detail
' System parameters, and forwards Copy and Equals to each of them.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of DateTime (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CDateTime
        ''' <summary>
        ''' Global. anchors the full path at the root namespace, so the name resolves the same way
        ''' from inside this namespace.
        ''' </summary>
        Public Property Time As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.System.CTime
        Public Property SummerTime As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.System.CSummerTime

        Public Function Copy() As CDateTime
            Dim objCopy As New CDateTime
            objCopy.Time = Me.Time.Copy()
            objCopy.SummerTime = Me.SummerTime.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Time is compared before SummerTime, so a Time mismatch returns False without SummerTime
        ''' being compared.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CDateTime) As Boolean
            If Me.Time.Equals(objInfo.Time) = False Then Return False
            If Me.SummerTime.Equals(objInfo.SummerTime) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
