' Wraps the single NtlmDomain definition item so it can be copied and compared like the other
' setting groups.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Definition items of NtlmInfo (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CNtlmInfo
        Public Property NtlmDomain As New CDefineItem

        Public Function Copy() As CNtlmInfo
            Dim objCopy As New CNtlmInfo
            objCopy.NtlmDomain = Me.NtlmDomain.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' With only one member, the result is exactly that member's Equals result; the argument
        ''' must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CNtlmInfo) As Boolean
            If Me.NtlmDomain.Equals(objInfo.NtlmDomain) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
