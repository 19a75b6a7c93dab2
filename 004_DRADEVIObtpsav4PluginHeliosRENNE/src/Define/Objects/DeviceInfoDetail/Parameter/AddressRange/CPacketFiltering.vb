' Models a packet filtering parameter as nested definition objects. A filter holds an address
' range list, the list holds an array size rule and one address range, and each range holds
' CDefineItem rules plus a start/end IPv4 pair. Copy rebuilds every container level but passes the
' CDefineItem leaves by reference, so a copy and its source share the same rule objects. Equals
' walks the same tree, hands each leaf to CDefineItem.Equals and returns False at the first
' difference. A Nothing member on either side makes it throw.
Namespace Define.Objects.DeviceInfoDetail.Parameter.AddressRange
    ''' <summary>
    ''' A new filter starts with a full tree of empty container and rule objects, so its members can
    ''' be read without Nothing checks until a setter replaces them.
    ''' </summary>
    Public Class CPacketFiltering

#Region "Member"
        Private myAddressRangeList As New CPacketFilteringAddressRangeList
#End Region

#Region "Property"
        Public Property AddressRangeList() As CPacketFilteringAddressRangeList
            Set(ByVal Value As CPacketFilteringAddressRangeList)
                myAddressRangeList = Value
            End Set

            Get
                Return myAddressRangeList
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CPacketFiltering
            Dim objInfo As New CPacketFiltering
            ' Calling Copy on the list gives the copy its own list and range containers.
            objInfo.AddressRangeList = Me.AddressRangeList.Copy

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CPacketFiltering) As Boolean
            ' The list comparison checks ArraySize and then the address range.
            If AddressRangeList.Equals(objInfo.AddressRangeList) = False Then Return False

            Return True
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Holds one array size rule and a single address range, not a collection of ranges.
    ''' </summary>
    Public Class CPacketFilteringAddressRangeList
#Region "Member"
        Private myArraySize As New Defines.Parameter.CDefineItem
        Private myAddressRange As New CPacketFilteringAddressRange
#End Region

#Region "Property"
        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set

            Get
                Return myArraySize
            End Get
        End Property
        Public Property AddressRange() As CPacketFilteringAddressRange
            Set(ByVal value As CPacketFilteringAddressRange)
                myAddressRange = value
            End Set

            Get
                Return myAddressRange
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CPacketFilteringAddressRangeList
            Dim objInfo As New CPacketFilteringAddressRangeList
            ' ArraySize is shared with the source, while AddressRange is copied one level deeper.
            objInfo.ArraySize = Me.ArraySize
            objInfo.AddressRange = Me.AddressRange.Copy

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CPacketFilteringAddressRangeList) As Boolean
            If ArraySize.Equals(objInfo.ArraySize) = False Then Return False
            If AddressRange.Equals(objInfo.AddressRange) = False Then Return False

            Return True
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Groups the rules for one filter entry: index, enable flag, bound, permission, address type,
    ''' and IPv4, IPv6 and MAC address forms.
    ''' </summary>
    Public Class CPacketFilteringAddressRange
#Region "Member"
        Private myIndex As New Defines.Parameter.CDefineItem
        Private myEnableDisable As New Defines.Parameter.CDefineItem
        Private myBound As New Defines.Parameter.CDefineItem
        Private myPermission As New Defines.Parameter.CDefineItem
        Private myAddressType As New Defines.Parameter.CDefineItem
        Private myIPv4Address As New CIpv4Address
        Private myIPv6Address As New Defines.Parameter.CDefineItem
        Private myMacAddress As New Defines.Parameter.CDefineItem
#End Region

#Region "Property"
        Public Property Index() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set

            Get
                Return myIndex
            End Get
        End Property
        Public Property EnableDisable() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnableDisable = value
            End Set

            Get
                Return myEnableDisable
            End Get
        End Property
        Public Property Bound() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myBound = value
            End Set

            Get
                Return myBound
            End Get
        End Property
        Public Property Permission() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPermission = value
            End Set

            Get
                Return myPermission
            End Get
        End Property
        Public Property AddressType() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myAddressType = value
            End Set

            Get
                Return myAddressType
            End Get
        End Property
        Public Property IPv4Address() As CIpv4Address
            Set(ByVal value As CIpv4Address)
                myIPv4Address = value
            End Set

            Get
                Return myIPv4Address
            End Get
        End Property
        Public Property IPv6Address() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIPv6Address = value
            End Set

            Get
                Return myIPv6Address
            End Get
        End Property
        Public Property MacAddress() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myMacAddress = value
            End Set

            Get
                Return myMacAddress
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CPacketFilteringAddressRange
            Dim objInfo As New CPacketFilteringAddressRange
            objInfo.Index = Me.Index
            objInfo.EnableDisable = Me.EnableDisable
            objInfo.Bound = Me.Bound
            objInfo.Permission = Me.Permission
            objInfo.AddressType = Me.AddressType
            ' The IPv4 pair is the only container member here, so it alone gets a new object.
            ' Every other member is a shared CDefineItem.
            objInfo.IPv4Address = Me.IPv4Address.Copy
            objInfo.IPv6Address = Me.IPv6Address
            objInfo.MacAddress = Me.MacAddress

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CPacketFilteringAddressRange) As Boolean
            ' Members are compared in declaration order, and IPv4Address hands off again to
            ' CIpv4Address.Equals.
            If Index.Equals(objInfo.Index) = False Then Return False
            If EnableDisable.Equals(objInfo.EnableDisable) = False Then Return False
            If Bound.Equals(objInfo.Bound) = False Then Return False
            If Permission.Equals(objInfo.Permission) = False Then Return False
            If AddressType.Equals(objInfo.AddressType) = False Then Return False
            If IPv4Address.Equals(objInfo.IPv4Address) = False Then Return False
            If IPv6Address.Equals(objInfo.IPv6Address) = False Then Return False
            If MacAddress.Equals(objInfo.MacAddress) = False Then Return False

            Return True
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Holds the start and end rules of one IPv4 range.
    ''' </summary>
    Public Class CIpv4Address

#Region "Member"
        Private myStartAddress As New Defines.Parameter.CDefineItem
        Private myEndAddress As New Defines.Parameter.CDefineItem
#End Region

#Region "Property"
        Public Property StartAddress() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myStartAddress = value
            End Set

            Get
                Return myStartAddress
            End Get
        End Property
        Public Property EndAddress() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEndAddress = value
            End Set

            Get
                Return myEndAddress
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CIpv4Address
            Dim objInfo As New CIpv4Address
            ' Both rules are shared with the source, so the copy is a new holder over the same two
            ' items.
            objInfo.StartAddress = Me.StartAddress
            objInfo.EndAddress = Me.EndAddress

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CIpv4Address) As Boolean
            ' Because CDefineItem compares its lists by reference, a pair equals its own Copy. It
            ' does not equal separately built items whose lists are different instances, even when
            ' the contents match.
            If StartAddress.Equals(objInfo.StartAddress) = False Then Return False
            If EndAddress.Equals(objInfo.EndAddress) = False Then Return False

            Return True
        End Function
#End Region
    End Class
End Namespace
