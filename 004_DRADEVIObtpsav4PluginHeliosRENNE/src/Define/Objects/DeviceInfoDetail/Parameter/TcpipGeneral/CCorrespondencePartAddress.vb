Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of CorrespondencePartAddress (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CCorrespondencePartAddress

        Public Function Copy() As CCorrespondencePartAddress
            Dim objCopy As New CCorrespondencePartAddress
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CCorrespondencePartAddress) As Boolean
            Return True
        End Function
    End Class
End Namespace
