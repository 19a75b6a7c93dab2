' Wraps a single Enable CDefineItem; Copy places that same item in a new instance, and Equals
' returns the outcome of CDefineItem's own Equals on the two Enable members.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CHeaderFooterUserTrackName
    Private myEnable As New CDefineItem

    Public Property Enable As CDefineItem
        Get
            Return myEnable
        End Get
        Set(value As CDefineItem)
            myEnable = value
        End Set
    End Property

    Public Function Copy() As CHeaderFooterUserTrackName
        Dim cls As New CHeaderFooterUserTrackName()
        cls.Enable = Enable
        Return cls
    End Function
    Public Function Equals(ByVal objInfo As CHeaderFooterUserTrackName) As Boolean
        If Not Enable.Equals(objInfo.Enable) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
