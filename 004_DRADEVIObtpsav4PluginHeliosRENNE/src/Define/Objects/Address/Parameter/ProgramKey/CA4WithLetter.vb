Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of A4WithLetter (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CA4WithLetter

        Public Function Copy() As CA4WithLetter
            Dim objCopy As New CA4WithLetter
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CA4WithLetter) As Boolean
            Return True
        End Function
    End Class
End Namespace
