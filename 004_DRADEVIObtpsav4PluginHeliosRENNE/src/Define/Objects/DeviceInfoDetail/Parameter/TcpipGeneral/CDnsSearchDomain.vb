' Holds one search-domain entry as an index item and a domain-name item, with a Copy and a
' member-wise Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class CDnsSearchDomain
        Public Property Index As New Defines.Parameter.CDefineItem
        Public Property DomainName As New Defines.Parameter.CDefineItem

        Public Function Copy() As CDnsSearchDomain

            Return New CDnsSearchDomain With {
               .Index = Me.Index,
               .DomainName = Me.DomainName
            }

        End Function

        ''' <summary>
        ''' Both members must match. Comparing with Nothing throws NullReferenceException when
        ''' objInfo.Index is read.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CDnsSearchDomain) As Boolean

            If Me.Index.Equals(objInfo.Index) = False Then Return False

            If Me.DomainName.Equals(objInfo.DomainName) = False Then Return False

            Return True

        End Function

    End Class
End Namespace
