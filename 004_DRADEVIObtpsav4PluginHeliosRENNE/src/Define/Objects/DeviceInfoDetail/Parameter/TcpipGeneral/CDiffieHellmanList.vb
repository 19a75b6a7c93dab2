' Pairs an array-size item with a single Diffie-Hellman info entry. It offers a Copy to duplicate
' the pair and a typed Equals that compares the two members one by one.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class CDiffieHellmanList
        Public Property ArraySize As New Defines.Parameter.CDefineItem
        Public Property DiffieHellmanInfo As New CDiffieHellmanInfo

        ''' <summary>
        ''' ArraySize is assigned as is, while DiffieHellmanInfo goes through its own Copy.
        ''' </summary>
        Public Function Copy() As CDiffieHellmanList

            Return New CDiffieHellmanList With {
                .ArraySize = Me.ArraySize,
                .DiffieHellmanInfo = Me.DiffieHellmanInfo.Copy()
            }

        End Function

        Public Overloads Function Equals(objInfo As CDiffieHellmanList) As Boolean

            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False

            If Me.DiffieHellmanInfo.Equals(objInfo.DiffieHellmanInfo) = False Then Return False

            Return True

        End Function
    End Class
End Namespace
