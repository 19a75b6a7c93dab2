Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of BindCreate (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBindCreate

        Public Function Copy() As CBindCreate
            Dim objCopy As New CBindCreate
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CBindCreate) As Boolean
            Return True
        End Function
    End Class
End Namespace
