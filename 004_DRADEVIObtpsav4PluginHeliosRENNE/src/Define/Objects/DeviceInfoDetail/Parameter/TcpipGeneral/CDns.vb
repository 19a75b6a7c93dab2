' Groups DNS-related setting items: six scalar items plus a search-domain list and a server list.
' Copy builds a new CDns from the current one, and Equals walks the same eight members in the same
' order. A member added to the class must be added to both methods, or copies and comparisons fall
' out of step.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class CDns
        Public Property Enable As New Defines.Parameter.CDefineItem

        Public Property HostName As New Defines.Parameter.CDefineItem

        Public Property DomainName As New Defines.Parameter.CDefineItem

        Public Property DnsDomainAutoObtain As New Defines.Parameter.CDefineItem

        Public Property DnsServerAutoObtain As New Defines.Parameter.CDefineItem

        Public Property DynamicDnsSetting As New Defines.Parameter.CDefineItem

        Public Property DnsSearchDomainList As New CDnsSearchDomainList

        Public Property ServerList As New CServerList

        ''' <summary>
        ''' The six CDefineItem members are assigned as is; only the two nested lists are duplicated
        ''' through their own Copy methods.
        ''' </summary>
        Public Function Copy() As CDns

            Return New CDns With {
                .Enable = Me.Enable,
                .HostName = Me.HostName,
                .DomainName = Me.DomainName,
                .DnsDomainAutoObtain = Me.DnsDomainAutoObtain,
                .DnsServerAutoObtain = Me.DnsServerAutoObtain,
                .DynamicDnsSetting = Me.DynamicDnsSetting,
                .DnsSearchDomainList = Me.DnsSearchDomainList.Copy(),
                .ServerList = Me.ServerList.Copy()
            }

        End Function

        ''' <summary>
        ''' Stops at the first unequal member and returns False. A Nothing argument raises
        ''' NullReferenceException on the first member access.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CDns) As Boolean

            If Me.Enable.Equals(objInfo.Enable) = False Then Return False

            If Me.HostName.Equals(objInfo.HostName) = False Then Return False

            If Me.DomainName.Equals(objInfo.DomainName) = False Then Return False

            If Me.DnsDomainAutoObtain.Equals(objInfo.DnsDomainAutoObtain) = False Then Return False

            If Me.DnsServerAutoObtain.Equals(objInfo.DnsServerAutoObtain) = False Then Return False

            If Me.DynamicDnsSetting.Equals(objInfo.DynamicDnsSetting) = False Then Return False

            If Me.DnsSearchDomainList.Equals(objInfo.DnsSearchDomainList) = False Then Return False

            If Me.ServerList.Equals(objInfo.ServerList) = False Then Return False

            Return True

        End Function

    End Class
End Namespace
