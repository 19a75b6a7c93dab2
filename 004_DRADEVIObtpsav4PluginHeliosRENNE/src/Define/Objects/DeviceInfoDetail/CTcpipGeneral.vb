''' <summary>
''' CTcpipGeneral
''' </summary>
''' <remarks></remarks>
Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Holds general TCP/IP settings as two enable items and four nested groups: Address, Dns,
    ''' Ipv6Address and Ipsec. Copy and Equals both cover all six properties, so a new property
    ''' needs adding to both.
    ''' </summary>
    Public Class CTcpipGeneral
        '***********************
        ' Member
        '***********************
        ''' <summary>Enable</summary>
        Private myEnable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Each field initializer creates its own empty instance, so getters on a new object never
        ''' return Nothing. The setters accept any value, including Nothing.
        ''' </summary>
        Public Property Enable() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        'Ver.35.30 start
        ''' <summary>IPv6 Enable</summary>
        Private myIpv6Enable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Ipv6Enable is a single item and is copied by plain assignment. Ipv6Address is a group
        ''' and is duplicated through its own Copy method, and that difference has to be kept when
        ''' either one is changed.
        ''' </summary>
        Public Property Ipv6Enable() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myIpv6Enable
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myIpv6Enable = Value
            End Set
        End Property
        'Ver.35.30 end

        ''' <summary>Address</summary>
        Private myAddress As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAddress = New Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAddress()
        ''' <summary>
        ''' The four groups start as empty instances. Replacing one with Nothing makes both Copy and
        ''' Equals throw a NullReferenceException.
        ''' </summary>
        Public Property Address() As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAddress
            Get
                Return Me.myAddress
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CAddress)
                Me.myAddress = Value
            End Set
        End Property

        ''' <summary>Dns</summary>
        Private myDns As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDns = New Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDns()
        Public Property Dns() As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDns
            Get
                Return Me.myDns
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CDns)
                Me.myDns = Value
            End Set
        End Property

        'Ver.35.30 start
        ''' <summary>Ipv6Address</summary>
        Private myIpv6Address As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CTcpipIpv6Address = New Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CTcpipIpv6Address()
        Public Property Ipv6Address() As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CTcpipIpv6Address
            Get
                Return Me.myIpv6Address
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CTcpipIpv6Address)
                Me.myIpv6Address = Value
            End Set
        End Property
        'Ver.35.30 end

        ''' <summary>Ipsec</summary>
        Private myIpsec As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsec = New Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsec()
        Public Property Ipsec() As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsec
            Get
                Return Me.myIpsec
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsec)
                Me.myIpsec = Value
            End Set
        End Property

        ''' <summary>Constructor</summary>
        Public Sub New()
        End Sub


        ''' <summary>
        ''' Assigns the two enable items as they stand and duplicates the four groups through their
        ''' own Copy methods. Whether the copy shares the enable items with the source depends on
        ''' CDefineItem. Any group that is Nothing on the source makes the call throw before a
        ''' result is returned.
        ''' </summary>
        Public Function Copy() As CTcpipGeneral
            Dim objCopy As CTcpipGeneral = New CTcpipGeneral()
            objCopy.Enable = Me.Enable
            objCopy.Ipv6Enable = Me.Ipv6Enable
            objCopy.Address = Me.Address.Copy()
            objCopy.Dns = Me.Dns.Copy()
            objCopy.Ipv6Address = Me.Ipv6Address.Copy()
            objCopy.Ipsec = Me.Ipsec.Copy()

            ' The returned object is never Me, so replacing one of its groups through a setter
            ' does not affect the source.
            Return objCopy
        End Function

        ''' <summary>
        ''' Tests the six properties in declaration order and stops at the first mismatch, returning
        ''' False. A Nothing objInfo, or a Nothing property on this side, raises a
        ''' NullReferenceException instead of returning False. Only arguments typed as CTcpipGeneral
        ''' reach this overload.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTcpipGeneral) As Boolean
            'Enable
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If
            'Ver.35.30 start
            'Ipv6Enable
            If Not Me.Ipv6Enable.Equals(objInfo.Ipv6Enable) Then
                Return False
            End If
            'Ver.35.30 end
            'Address
            If Not Me.Address.Equals(objInfo.Address) Then
                Return False
            End If
            'Dns
            If Not Me.Dns.Equals(objInfo.Dns) Then
                Return False
            End If
            'Ipv6Address
            If Not Me.Ipv6Address.Equals(objInfo.Ipv6Address) Then
                Return False
            End If
            'Ipsec
            If Not Me.Ipsec.Equals(objInfo.Ipsec) Then
                Return False
            End If

            ' Reached only when all six properties matched. Two objects that differ only in Ipsec
            ' pass five checks and return False at the sixth.
            Return True
        End Function
    End Class
End Namespace
