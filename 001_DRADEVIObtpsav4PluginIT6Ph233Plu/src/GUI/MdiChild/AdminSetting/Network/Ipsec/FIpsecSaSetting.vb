' Counterpart of plugin 004's dialog of the same name, on V751 data objects.
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
    ''' <summary>
    ''' Edits one IPsec SA entry of the SA list (UCtlAdminListIpSecSa) on the copy the list hands in
    ''' (EditIpsecSaInfo). The key exchange and security protocol chosen before (FIpsecSaOptionSetting)
    ''' are set on the entry when it is shown.
    ''' </summary>
    Public Class FIpsecSaSetting
        Inherits Common.FPropertyEdit

        Private myKeyExchange As String
        Private mySecurityProtocol As String
        Private myEditIpsecSaInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal strKeyExchange As String, ByVal strSecurityProtocol As String, _
                       ByVal blnIsFipsMode As Boolean, ByVal blnIsSha1Ike1 As Boolean, ByVal blnIsSha1Ike2 As Boolean)
            MyBase.New(_ParameterInfo, "Ipsec_Item_IpSeceSa")
            myKeyExchange = strKeyExchange
            mySecurityProtocol = strSecurityProtocol
        End Sub

        Public Property EditIpsecSaInfo() As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo
            Get
                Return myEditIpsecSaInfo
            End Get
            Set(ByVal Value As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
                myEditIpsecSaInfo = Value
                If Value IsNot Nothing Then
                    If Not String.IsNullOrEmpty(myKeyExchange) Then Value.KeyExchange = myKeyExchange
                    If Not String.IsNullOrEmpty(mySecurityProtocol) Then Value.SecurityProtocol = mySecurityProtocol
                End If
                ClearEntries()
                AddEntry("Ipsec_Item_IpSeceSa", Value)
            End Set
        End Property

        ''' <summary>The network settings and the SA list the entry belongs to (as the list holds them).</summary>
        Public Property TcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral
        Public Property IpsecSaInfoList As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
    End Class
End Namespace
