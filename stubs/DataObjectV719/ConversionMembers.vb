' Stand-in for DRADEVIO.bt.psa.v4.DataObjectV719 (data object library): further members Sdk2Com's
' version conversion (002 DataConvert, FromV719 and the V719 item converters) reads.
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent

    Partial Public Class CAuthDeviceSetting
        Public IsPrinterJobStoreMode As Boolean
    End Class

    Partial Public Class CBiometricAuthSetting
        Public IsAlarmSound As Boolean
        Public AlarmSound As String = ""
        Public SecurityLevel As String = ""
    End Class

    Partial Public Class CHidIClass
        Public IdBlockNumber As String = ""
        Public IdByteAddress As String = ""
    End Class

    Partial Public Class CMiFareE
        Public IdExtensionFlags As String = ""
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address

    Partial Public Class CAbbr
        Public Language As String = ""
    End Class

    Partial Public Class CGroupAbbr
        ''' <summary>IsWellUse in the text form the older data objects carry ("true"/"false").</summary>
        Public Property WellUse As String
            Get
                Return If(IsWellUse, "true", "false")
            End Get
            Set(ByVal value As String)
                IsWellUse = String.Equals(value, "true", StringComparison.OrdinalIgnoreCase)
            End Set
        End Property
        Public Furigana As String = ""
        Public Language As String = ""
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

    Partial Public Class CServerSetting
        Public ActiveDirectoryDomainInfoList As CActiveDirectoryDomainInfoList = New CActiveDirectoryDomainInfoList()
    End Class

    ''' <summary>One Active Directory domain of the server setting's domain list.</summary>
    <Serializable()> Public Class CActiveDirectoryDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public ActiveDirectoryDomain As String = ""
        Public Entry As String = ""
        Public Index As String = ""
    End Class

    <Serializable()> Public Class CActiveDirectoryDomainInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As CActiveDirectoryDomainInfo
            Get
                Return CType(List(index), CActiveDirectoryDomainInfo)
            End Get
            Set(ByVal value As CActiveDirectoryDomainInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CActiveDirectoryDomainInfo) As Integer
            Return List.Add(value)
        End Function
    End Class
End Namespace
