Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of BookletMode (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBookletMode

        Public Function Copy() As CBookletMode
            Dim objCopy As New CBookletMode
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CBookletMode) As Boolean
            Return True
        End Function
    End Class
End Namespace
