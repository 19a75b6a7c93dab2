' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
    <Serializable()> Partial Public Class CAndroidPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAndroidPanel
            Return CType(DeepCopy(Me), CAndroidPanel)
        End Function
    End Class
    <Serializable()> Partial Public Class CFtpClient
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFtpClient
            Return CType(DeepCopy(Me), CFtpClient)
        End Function
    End Class
    <Serializable()> Partial Public Class CIPFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPFiltering
            Return CType(DeepCopy(Me), CIPFiltering)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpp
            Return CType(DeepCopy(Me), CIpp)
        End Function
    End Class
    <Serializable()> Partial Public Class CLdap
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdap
            Return CType(DeepCopy(Me), CLdap)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceive
            Return CType(DeepCopy(Me), CMailReceive)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtp
            Return CType(DeepCopy(Me), CMailReceiveSmtp)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpAuthSetting
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpAuthentication
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthentication)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomain
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpDomain
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomain)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpDomainInfo
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomainInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailSend
            Return CType(DeepCopy(Me), CMailSend)
        End Function
    End Class
    <Serializable()> Partial Public Class CNtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNtp
            Return CType(DeepCopy(Me), CNtp)
        End Function
    End Class
    <Serializable()> Partial Public Class CRawPort
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRawPort
            Return CType(DeepCopy(Me), CRawPort)
        End Function
    End Class
    <Serializable()> Partial Public Class CSmimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmimeSetting
            Return CType(DeepCopy(Me), CSmimeSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CSnmp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSnmp
            Return CType(DeepCopy(Me), CSnmp)
        End Function
    End Class
    <Serializable()> Partial Public Class CTcpSocket
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpSocket
            Return CType(DeepCopy(Me), CTcpSocket)
        End Function
    End Class
    <Serializable()> Partial Public Class CTcpipGeneral
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpipGeneral
            Return CType(DeepCopy(Me), CTcpipGeneral)
        End Function
    End Class
    <Serializable()> Partial Public Class CUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUser
            Return CType(DeepCopy(Me), CUser)
        End Function
    End Class
    <Serializable()> Partial Public Class CUserList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUser) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CUserList
            Return CType(DeepCopy(Me), CUserList)
        End Function
    End Class
    <Serializable()> Partial Public Class CWebDavSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavSetting
            Return CType(DeepCopy(Me), CWebDavSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CWindowsNetwork
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWindowsNetwork
            Return CType(DeepCopy(Me), CWindowsNetwork)
        End Function
    End Class
End Namespace
