Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of IpsecSa (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CIpsecSa

        Public Function Copy() As CIpsecSa
            Dim objCopy As New CIpsecSa
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CIpsecSa) As Boolean
            Return True
        End Function
    End Class
End Namespace
