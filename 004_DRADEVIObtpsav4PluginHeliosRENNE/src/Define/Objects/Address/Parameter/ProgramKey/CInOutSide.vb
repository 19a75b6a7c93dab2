' Pairs an Enable item with a Side item, both CDefineItem values; Copy places the same two items
' in a new CInOutSide without calling any nested Copy.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CInOutSide
    Private myEnable As New CDefineItem
    Private mySide As New CDefineItem

    Public Property Enable As CDefineItem
        Get
            Return myEnable
        End Get
        Set(value As CDefineItem)
            myEnable = value
        End Set
    End Property
    Public Property Side As CDefineItem
        Get
            Return mySide
        End Get
        Set(value As CDefineItem)
            mySide = value
        End Set
    End Property
    Public Function Copy() As CInOutSide
        Dim cls As New CInOutSide()
        cls.Enable = Enable
        cls.Side = Side
        Return cls
    End Function
    ''' <summary>
    ''' Compares Enable first and Side second, returning False at the first difference and True when
    ''' both match. objInfo must not be Nothing, or the first access throws NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CInOutSide) As Boolean
        If Not Enable.Equals(objInfo.Enable) Then
            Return False
        End If
        If Not Side.Equals(objInfo.Side) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
