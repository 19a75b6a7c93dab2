' Holds a fold setting as two CDefineItem members, Enable and Type, and serves as the Folding
' member of CFinishing, whose Copy and Equals call into the Copy and Equals here.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFolding
    Private myEnable As New CDefineItem
    Private myType As New CDefineItem


    Public Property Enable() As CDefineItem
        Get
            Return (myEnable)
        End Get
        Set(ByVal value As CDefineItem)
            myEnable = value
        End Set
    End Property

    Public Property Type() As CDefineItem
        Get
            Return (myType)
        End Get
        Set(ByVal value As CDefineItem)
            myType = value
        End Set
    End Property


    ''' <summary>
    ''' Both items are assigned as they are, so whether the copy is independent of this object
    ''' depends on CDefineItem.
    ''' </summary>
    Public Function Copy() As CFolding
        Dim objInfo As New CFolding
        objInfo.Enable = Me.Enable
        objInfo.Type = Me.Type
        Return (objInfo)
    End Function

    ''' <summary>
    ''' Enable is checked first, and Type is compared only if Enable matches.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFolding) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Enable.Equals(objInfo.Enable) = False) Then
            Return (False)

        End If

        If (Me.Type.Equals(objInfo.Type) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class
End Namespace
