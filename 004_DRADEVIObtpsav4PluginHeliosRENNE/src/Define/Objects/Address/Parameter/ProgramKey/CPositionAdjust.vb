' Pairs a CHorizontal and a CVertical object. CPageStamp holds one of these, and its Copy and
' Equals reach Horizontal and Vertical through the methods here.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CPositionAdjust
    Private myHorizontal As New CHorizontal
    Private myVertical As New CVertical

    Public Property Horizontal() As CHorizontal
        Get
            Return Me.myHorizontal
        End Get
        Set(ByVal value As CHorizontal)
            Me.myHorizontal = value
        End Set
    End Property

    Public Property Vertical() As CVertical
        Get
            Return Me.myVertical
        End Get
        Set(ByVal value As CVertical)
            Me.myVertical = value
        End Set
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' Builds the new instance from Horizontal.Copy() and Vertical.Copy(), so both members must be
    ''' non-Nothing.
    ''' </summary>
    Public Function Copy() As CPositionAdjust
        Return New CPositionAdjust With {
            .Horizontal = Me.Horizontal.Copy(),
            .Vertical = Me.Vertical.Copy()
        }
    End Function

    ''' <summary>
    ''' Compares Horizontal before Vertical. objInfo must not be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPositionAdjust) As Boolean
        If Horizontal.Equals(objInfo.Horizontal) = False Then
            Return False
        End If
        If Vertical.Equals(objInfo.Vertical) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
