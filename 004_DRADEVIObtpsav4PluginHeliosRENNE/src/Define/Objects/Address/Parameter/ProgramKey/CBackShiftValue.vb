Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of BackShiftValue (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBackShiftValue

        Public Function Copy() As CBackShiftValue
            Dim objCopy As New CBackShiftValue
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CBackShiftValue) As Boolean
            Return True
        End Function
    End Class
End Namespace
