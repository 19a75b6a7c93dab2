' Bundles two definition items, Mode and Color, and gives them a member-by-member Copy and a typed
' Equals, each of which calls the matching CDefineItem method on Mode first and then on Color.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of MonoColor (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CMonoColor
        Public Property Mode As New CDefineItem
        Public Property Color As New CDefineItem

        Public Function Copy() As CMonoColor
            Dim objCopy As New CMonoColor
            objCopy.Mode = Me.Mode.Copy()
            objCopy.Color = Me.Color.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing, since its members are read without a check; Color is
        ''' compared only when Mode already matches.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CMonoColor) As Boolean
            If Me.Mode.Equals(objInfo.Mode) = False Then Return False
            If Me.Color.Equals(objInfo.Color) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
