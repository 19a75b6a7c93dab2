' Wraps a single CDefineItem, Type. Copy carries it over to a new instance, and Equals defers to
' that item's own Equals.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class COriginalImage
    Private myType As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property Type() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myType
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myType = value
        End Set
    End Property


    Public Sub New()

    End Sub

    Public Function Copy() As COriginalImage
        Return New COriginalImage With {
            .Type = Me.Type
        }
    End Function

    ''' <summary>
    ''' With only one member, the result is exactly Type.Equals(objInfo.Type). objInfo must not be
    ''' Nothing. Being Overloads, this method is not reached through an Object-typed call.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COriginalImage) As Boolean
        If Type.Equals(objInfo.Type) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
