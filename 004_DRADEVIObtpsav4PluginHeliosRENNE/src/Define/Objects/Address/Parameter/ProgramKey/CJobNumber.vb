Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of JobNumber (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CJobNumber

        Public Function Copy() As CJobNumber
            Dim objCopy As New CJobNumber
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CJobNumber) As Boolean
            Return True
        End Function
    End Class
End Namespace
