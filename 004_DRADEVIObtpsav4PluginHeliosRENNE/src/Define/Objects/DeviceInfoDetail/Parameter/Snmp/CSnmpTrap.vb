Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Snmp
    ''' <summary>
    ''' Definition items of SnmpTrap (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CSnmpTrap

        Public Function Copy() As CSnmpTrap
            Dim objCopy As New CSnmpTrap
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CSnmpTrap) As Boolean
            Return True
        End Function
    End Class
End Namespace
