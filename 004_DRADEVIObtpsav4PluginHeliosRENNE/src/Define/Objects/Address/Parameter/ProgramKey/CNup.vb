Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of Nup (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CNup

        Public Function Copy() As CNup
            Dim objCopy As New CNup
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CNup) As Boolean
            Return True
        End Function
    End Class
End Namespace
