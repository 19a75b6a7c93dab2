' Wraps a single CDefineItem, Direction, which its field initializer creates, so a new instance
' always starts with a value. Copy moves that value to a new instance, and Equals defers to the
' item's own Equals.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class COriginalOrientation
    Private myDirection As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property Direction() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myDirection
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myDirection = value
        End Set
    End Property


    Public Sub New()

    End Sub

    Public Function Copy() As COriginalOrientation
        Return New COriginalOrientation With {
            .Direction = Me.Direction
        }
    End Function

    ''' <summary>
    ''' Returns Direction.Equals(objInfo.Direction). objInfo must not be Nothing, because its
    ''' property is read without a check.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COriginalOrientation) As Boolean
        If Direction.Equals(objInfo.Direction) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
