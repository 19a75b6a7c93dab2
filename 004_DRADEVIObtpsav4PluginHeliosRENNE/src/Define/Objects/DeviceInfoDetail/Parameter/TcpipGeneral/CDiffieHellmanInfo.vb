Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of DiffieHellmanInfo (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CDiffieHellmanInfo

        Public Function Copy() As CDiffieHellmanInfo
            Dim objCopy As New CDiffieHellmanInfo
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CDiffieHellmanInfo) As Boolean
            Return True
        End Function
    End Class
End Namespace
