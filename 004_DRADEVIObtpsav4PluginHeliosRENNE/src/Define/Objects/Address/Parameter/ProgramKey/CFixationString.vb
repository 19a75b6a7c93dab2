' Pairs two CDefineItem settings, Enable and FixedID. Copy assigns both items to a new instance
' without copying them, and Equals compares them in that order and stops at the first mismatch.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFixationString
    Private myEnable As New CDefineItem
    Private myFixedID As New CDefineItem


    Public Property Enable() As CDefineItem
        Get
            Return (myEnable)
        End Get
        Set(ByVal value As CDefineItem)
            myEnable = value
        End Set
    End Property

    Public Property FixedID() As CDefineItem
        Get
            Return (myFixedID)
        End Get
        Set(ByVal value As CDefineItem)
            myFixedID = value
        End Set
    End Property


    Public Function Copy() As CFixationString
        Dim objInfo As New CFixationString
        objInfo.Enable = Me.Enable
        objInfo.FixedID = Me.FixedID
        Return (objInfo)
    End Function

    ''' <summary>
    ''' A Nothing argument throws NullReferenceException when objInfo.Enable is read.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFixationString) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Enable.Equals(objInfo.Enable) = False) Then
            Return (False)

        End If

        If (Me.FixedID.Equals(objInfo.FixedID) = False) Then
            Return (False)

        End If

        ' Reached only when both items compare equal.
        Return (True)
    End Function

End Class
End Namespace
