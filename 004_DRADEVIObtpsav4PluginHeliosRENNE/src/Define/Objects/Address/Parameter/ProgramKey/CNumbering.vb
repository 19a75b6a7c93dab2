Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of Numbering (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CNumbering

        Public Function Copy() As CNumbering
            Dim objCopy As New CNumbering
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CNumbering) As Boolean
            Return True
        End Function
    End Class
End Namespace
