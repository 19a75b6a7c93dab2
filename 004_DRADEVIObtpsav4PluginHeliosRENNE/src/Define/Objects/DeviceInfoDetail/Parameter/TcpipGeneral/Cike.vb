' Collects IKE settings: a nested IKE info list plus effective-time and Diffie-Hellman group
' items, with a Copy and a member-wise Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class Cike
        Public Property IkeInfoList As New CIkeInfoList

        Public Property EffectiveTime As New Defines.Parameter.CDefineItem

        Public Property DiffieHellmanGroup As New Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Only IkeInfoList is duplicated through its Copy; the two items are assigned as is.
        ''' </summary>
        Public Function Copy() As Cike

            Return New Cike With {
                    .IkeInfoList = Me.IkeInfoList.Copy(),
                    .EffectiveTime = Me.EffectiveTime,
                    .DiffieHellmanGroup = Me.DiffieHellmanGroup
                }

        End Function

        ''' <summary>
        ''' Compares the list first, then the two items, returning False at the first mismatch.
        ''' </summary>
        Public Overloads Function Equals(objInfo As Cike) As Boolean

            If Me.IkeInfoList.Equals(objInfo.IkeInfoList) = False Then Return False

            If Me.EffectiveTime.Equals(objInfo.EffectiveTime) = False Then Return False

            If Me.DiffieHellmanGroup.Equals(objInfo.DiffieHellmanGroup) = False Then Return False

            Return True

        End Function

    End Class
End Namespace
