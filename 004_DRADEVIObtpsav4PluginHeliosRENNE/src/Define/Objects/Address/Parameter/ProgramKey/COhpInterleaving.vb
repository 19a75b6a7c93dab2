Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of OhpInterleaving (limits read by Validater from the definition file).
    ''' </summary>
    Public Class COhpInterleaving

        Public Function Copy() As COhpInterleaving
            Dim objCopy As New COhpInterleaving
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As COhpInterleaving) As Boolean
            Return True
        End Function
    End Class
End Namespace
