' Pairs the Enable and Color definition items. Copy replaces both with their own copies, and
' Equals is True only when both match.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of BaseColor (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBaseColor
        Public Property Enable As New CDefineItem
        Public Property Color As New CDefineItem

        Public Function Copy() As CBaseColor
            Dim objCopy As New CBaseColor
            objCopy.Enable = Me.Enable.Copy()
            objCopy.Color = Me.Color.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Enable is checked first, so Color is compared only when Enable already matches.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CBaseColor) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.Color.Equals(objInfo.Color) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
