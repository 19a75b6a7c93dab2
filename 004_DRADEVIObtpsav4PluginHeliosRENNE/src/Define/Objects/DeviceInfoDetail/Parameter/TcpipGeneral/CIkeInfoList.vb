Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of IkeInfoList (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CIkeInfoList

        Public Function Copy() As CIkeInfoList
            Dim objCopy As New CIkeInfoList
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CIkeInfoList) As Boolean
            Return True
        End Function
    End Class
End Namespace
