Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of NetworkFaxMode (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CNetworkFaxMode

        Public Function Copy() As CNetworkFaxMode
            Dim objCopy As New CNetworkFaxMode
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CNetworkFaxMode) As Boolean
            Return True
        End Function
    End Class
End Namespace
