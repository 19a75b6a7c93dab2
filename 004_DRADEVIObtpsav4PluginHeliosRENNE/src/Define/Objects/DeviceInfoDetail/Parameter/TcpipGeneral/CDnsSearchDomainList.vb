' Pairs an array-size item with one CDnsSearchDomain entry. CDns copies and compares this list
' through the methods here.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class CDnsSearchDomainList
        Public Property ArraySize As New Defines.Parameter.CDefineItem
        Public Property DnsSearchDomain As New CDnsSearchDomain

        ''' <summary>
        ''' Unlike CDiffieHellmanList, ArraySize is duplicated here through its own Copy rather than
        ''' assigned as is.
        ''' </summary>
        Public Function Copy() As CDnsSearchDomainList

            Return New CDnsSearchDomainList With {
                .ArraySize = Me.ArraySize.Copy(),
                .DnsSearchDomain = Me.DnsSearchDomain.Copy()
            }

        End Function

        Public Overloads Function Equals(objInfo As CDnsSearchDomainList) As Boolean

            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False

            If Me.DnsSearchDomain.Equals(objInfo.DnsSearchDomain) = False Then Return False

            Return True

        End Function
    End Class

End Namespace
