' Groups an Enable CDefineItem with three nested objects, a Cike, a CIpsecSa and a
' CCorrespondencePartAddress, each created with New as a field. Copy assigns Enable as it stands
' but replaces each nested object with the result of that object's own Copy. Equals checks Enable
' first and then defers to each nested object's Equals in the order Ike, IpsecSa,
' CorrespondencePartAddress. It returns at the first mismatch, so the nested comparisons run only
' as far as the first failure.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     TCPIP情報クラス</summary>
    ''' ----------------------------------------------------------------------------
    Public Class CTcpipIpsec

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Enable</summary>
        ''' ----------------------------------------------------------------------------
        Private myEnable As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     IKE</summary>
        ''' ----------------------------------------------------------------------------
        Private myIke As New Cike

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     IPsecSA</summary>
        ''' ----------------------------------------------------------------------------
        Private myIpsecSa As New CIpsecSa

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     通信相手アドレス種類・アドレス</summary>
        ''' ----------------------------------------------------------------------------
        Private myCorrespondencePartAddress As New CCorrespondencePartAddress

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Enable</summary>
        ''' ----------------------------------------------------------------------------
        Public Property Enable() As CDefineItem
            Get
                Return (Me.myEnable)
            End Get
            Set(ByVal value As CDefineItem)
                ' Enable is the only plain CDefineItem here, and the only member that Copy passes
                ' on without calling a Copy method.
                Me.myEnable = value
            End Set
        End Property

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Ike</summary>
        ''' ----------------------------------------------------------------------------
        Public Property Ike() As Cike
            Get
                ' This class's Copy and Equals call members on this value. If the setter is given
                ' Nothing, both methods raise NullReferenceException.
                Return (Me.myIke)
            End Get
            Set(ByVal value As Cike)
                Me.myIke = value
            End Set
        End Property

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     IPsecSA</summary>
        ''' ----------------------------------------------------------------------------
        Public Property IpsecSa() As CIpsecSa
            Get
                Return (Me.myIpsecSa)
            End Get
            Set(ByVal value As CIpsecSa)
                ' As with Ike, Copy and Equals call members on this value, so setting it to
                ' Nothing makes them throw.
                Me.myIpsecSa = value
            End Set
        End Property

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     通信相手アドレス種類・アドレス</summary>
        ''' ----------------------------------------------------------------------------
        Public Property CorrespondencePartAddress() As CCorrespondencePartAddress
            Get
                Return (Me.myCorrespondencePartAddress)
            End Get
            Set(ByVal value As CCorrespondencePartAddress)
                Me.myCorrespondencePartAddress = value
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
        Public Function Copy() As CTcpipIpsec
            ' The copy holds whatever Cike.Copy, CIpsecSa.Copy and CCorrespondencePartAddress.Copy
            ' return, in place of the original's nested objects. Enable alone goes over as its
            ' getter returns it.
            Dim objCopy As New CTcpipIpsec

            objCopy.Enable = Me.Enable
            objCopy.Ike = Me.Ike.Copy()
            objCopy.IpsecSa = Me.IpsecSa.Copy()
            objCopy.CorrespondencePartAddress = Me.CorrespondencePartAddress.Copy()

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     TCPIP情報クラス同士の比較</summary>
        ''' <param name="objInfo">TCPIP情報クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CTcpipIpsec) As Boolean
            'Enable
            If (Not Me.Enable.Equals(objInfo.Enable)) Then
                ' Enable is compared first, so a mismatch here returns before any nested Equals
                ' runs. An objInfo of Nothing raises NullReferenceException at this first access.
                Return (False)
            End If

            'Ike
            If (Not Me.Ike.Equals(objInfo.Ike)) Then
                ' From this point the result rests on the nested classes' own Equals methods. Each
                ' is called with the matching nested object taken from objInfo.
                Return (False)
            End If

            'IPsec
            If (Not Me.IpsecSa.Equals(objInfo.IpsecSa)) Then
                Return (False)
            End If

            'CorrespondencePartAddress
            If (Not Me.CorrespondencePartAddress.Equals(objInfo.CorrespondencePartAddress)) Then
                Return (False)
            End If

            ' True only when Enable matches and all three nested Equals calls return True.
            Return (True)
        End Function
    End Class
End Namespace
