Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of InterSheet (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CInterSheet

        Public Function Copy() As CInterSheet
            Dim objCopy As New CInterSheet
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CInterSheet) As Boolean
            Return True
        End Function
    End Class
End Namespace
