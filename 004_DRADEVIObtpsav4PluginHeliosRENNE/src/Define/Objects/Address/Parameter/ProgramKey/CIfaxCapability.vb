' Wraps one CCapability object. Copy gives the duplicate the result of Capability.Copy instead of
' the original member, and Equals returns the outcome of CCapability's own Equals on the two
' Capability members.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CIfaxCapability
    Private myCapability As New CCapability

    Public Property Capability As CCapability
        Get
            Return myCapability
        End Get
        Set(value As CCapability)
            myCapability = value
        End Set
    End Property

    Public Function Copy() As CIfaxCapability
        Dim cls As New CIfaxCapability()
        cls.Capability = Capability.Copy()
        Return cls
    End Function
    Public Function Equals(ByVal objInfo As CIfaxCapability) As Boolean
        If Not Capability.Equals(objInfo.Capability) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
