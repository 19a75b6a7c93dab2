' Holds five CDefineItem values for an IPv6 address setting: the Auto item, global address, prefix
' length, link-local address and gateway address. Each sits behind a read/write property over a
' field created with New. Copy assigns the same five items to a fresh instance. Equals compares
' them in that order and returns at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     TCPIPIPv6アドレス情報クラス</summary>
    ''' ----------------------------------------------------------------------------
    Public Class CTcpipIpv6Address
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Auto</summary>
        ''' ----------------------------------------------------------------------------
        Private myAuto As New CDefineItem
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     GlobalAddress</summary>
        ''' ----------------------------------------------------------------------------
        Private myGlobalAddress As New CDefineItem
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     PrefixLength</summary>
        ''' ----------------------------------------------------------------------------
        Private myPrefixLength As New CDefineItem
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     LinkLocalAddress</summary>
        ''' ----------------------------------------------------------------------------
        Private myLinkLocalAddress As New CDefineItem
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     GatewayAddress</summary>
        ''' ----------------------------------------------------------------------------
        Private myGatewayAddress As New CDefineItem

        ''' <summary>
        ''' The field myAuto is exposed under the property name AutoInfo, so callers, Copy and
        ''' Equals all use AutoInfo and no public member is named Auto.
        ''' </summary>
        Public Property AutoInfo() As CDefineItem
            Get
                Return (Me.myAuto)
            End Get
            Set(ByVal value As CDefineItem)
                ' Like every setter here, this stores the given item as is, with no check and no
                ' Copy call.
                Me.myAuto = value
            End Set
        End Property

        Public Property GlobalAddress() As CDefineItem
            Get
                Return (Me.myGlobalAddress)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myGlobalAddress = value
            End Set
        End Property

        ''' <summary>
        ''' PrefixLength is an item separate from GlobalAddress and is compared on its own. The same
        ''' global address item with a different prefix length item therefore does not compare
        ''' equal.
        ''' </summary>
        Public Property PrefixLength() As CDefineItem
            Get
                Return (Me.myPrefixLength)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myPrefixLength = value
            End Set
        End Property

        Public Property LinkLocalAddress() As CDefineItem
            Get
                Return (Me.myLinkLocalAddress)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myLinkLocalAddress = value
            End Set
        End Property

        Public Property GatewayAddress() As CDefineItem
            Get
                Return (Me.myGatewayAddress)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myGatewayAddress = value
            End Set
        End Property

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     コンストラクタ</summary>
        ''' ----------------------------------------------------------------------------
        Public Sub New()

        End Sub

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     複製</summary>
        ''' ----------------------------------------------------------------------------
        Public Function Copy() As CTcpipIpv6Address
            ' The five assignments follow field order, and each passes the item as its getter
            ' returns it, with no Copy call. This class holds no nested object that would need its
            ' own Copy.
            Dim objCopy As New CTcpipIpv6Address

            objCopy.AutoInfo = Me.AutoInfo
            objCopy.GlobalAddress = Me.GlobalAddress
            objCopy.PrefixLength = Me.PrefixLength
            objCopy.LinkLocalAddress = Me.LinkLocalAddress
            objCopy.GatewayAddress = Me.GatewayAddress

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     TCPIPIPv6アドレス情報クラス同士の比較</summary>
        ''' <param name="objInfo">TCPIPIPv6アドレス情報クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CTcpipIpv6Address) As Boolean
            'Auto
            If (Not Me.AutoInfo.Equals(objInfo.AutoInfo)) Then
                ' AutoInfo is checked first. Objects that differ only in GatewayAddress pass four
                ' matching comparisons before the fifth returns False. An objInfo of Nothing
                ' raises NullReferenceException here.
                Return (False)
            End If

            'Global
            If (Not Me.GlobalAddress.Equals(objInfo.GlobalAddress)) Then
                Return (False)
            End If

            'Prefix
            If (Not Me.PrefixLength.Equals(objInfo.PrefixLength)) Then
                ' PrefixLength is the third check, so a mismatch here skips the link-local and
                ' gateway comparisons.
                Return (False)
            End If

            'LinkLocal
            If (Not Me.LinkLocalAddress.Equals(objInfo.LinkLocalAddress)) Then
                Return (False)
            End If

            'Gateway
            If (Not Me.GatewayAddress.Equals(objInfo.GatewayAddress)) Then
                Return (False)
            End If

            ' Reached only after all five pairs match. Because this is an overload and not an
            ' override of Object.Equals(Object), comparisons made through Object skip it.
            Return (True)
        End Function
    End Class
End Namespace
