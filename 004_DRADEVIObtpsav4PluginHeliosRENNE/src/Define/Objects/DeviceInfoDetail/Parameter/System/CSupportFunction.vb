Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.System
    ''' <summary>
    ''' Definition items of SupportFunction (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CSupportFunction

        Public Function Copy() As CSupportFunction
            Dim objCopy As New CSupportFunction
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CSupportFunction) As Boolean
            Return True
        End Function
    End Class
End Namespace
