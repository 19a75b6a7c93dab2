' Holds a single CDefineItem, ToInfo. Copy assigns that item to the new object as it is, and
' Equals returns False only when ToInfo.Equals reports a difference; it throws
' NullReferenceException if objInfo is Nothing.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CIfaxMode
    Private myToInfo As New CDefineItem
    Public Property ToInfo As CDefineItem
        Get
            Return myToInfo
        End Get
        Set(value As CDefineItem)
            myToInfo = value
        End Set
    End Property
    Public Function Copy() As CIfaxMode
        Dim cls As New CIfaxMode()
        cls.ToInfo = ToInfo
        Return cls
    End Function
    Public Function Equals(ByVal objInfo As CIfaxMode) As Boolean
        If Not ToInfo.Equals(objInfo.ToInfo) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
