' Combines a horizontal and a vertical shift value as CHorizontal and CVertical sub-objects.
' Unlike the flat setting classes it holds no CDefineItem directly, so Copy calls Copy on both
' members and Equals defers to each member's Equals, horizontal first.
Option Strict On
Option Explicit On

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFrontShiftValue
    Private myHorizontal As New CHorizontal
    Private myVertical As New CVertical


    Public Property Horizontal() As CHorizontal
        Get
            Return (myHorizontal)
        End Get
        Set(ByVal value As CHorizontal)
            myHorizontal = value
        End Set
    End Property

    Public Property Vertical() As CVertical
        Get
            Return (myVertical)
        End Get
        Set(ByVal value As CVertical)
            myVertical = value
        End Set
    End Property

    Public Function Copy() As CFrontShiftValue
        Dim objInfo As New CFrontShiftValue
        objInfo.Horizontal = Me.Horizontal.Copy
        objInfo.Vertical = Me.Vertical.Copy
        Return (objInfo)
    End Function

    ''' <summary>
    ''' Vertical is compared only when Horizontal matches, and a Nothing argument throws
    ''' NullReferenceException.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFrontShiftValue) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Horizontal.Equals(objInfo.Horizontal) = False) Then
            Return (False)

        End If

        If (Me.Vertical.Equals(objInfo.Vertical) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class
End Namespace
