' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
    <Serializable()> Partial Public Class CAdmin
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdmin
            Return CType(DeepCopy(Me), CAdmin)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthDeviceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthDeviceSetting
            Return CType(DeepCopy(Me), CAuthDeviceSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBox
            Return CType(DeepCopy(Me), CBox)
        End Function
    End Class
    <Serializable()> Partial Public Class CDateTimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDateTimeSetting
            Return CType(DeepCopy(Me), CDateTimeSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CNetworkFaxPermanentInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFaxPermanentInf
            Return CType(DeepCopy(Me), CNetworkFaxPermanentInf)
        End Function
    End Class
    <Serializable()> Partial Public Class COperationLevel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COperationLevel
            Return CType(DeepCopy(Me), COperationLevel)
        End Function
    End Class
    <Serializable()> Partial Public Class CPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPanel
            Return CType(DeepCopy(Me), CPanel)
        End Function
    End Class
    <Serializable()> Partial Public Class CPermanentFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPermanentFax
            Return CType(DeepCopy(Me), CPermanentFax)
        End Function
    End Class
    <Serializable()> Partial Public Class CPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPower
            Return CType(DeepCopy(Me), CPower)
        End Function
    End Class
    <Serializable()> Partial Public Class CReferLicenceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLicenceSetting
            Return CType(DeepCopy(Me), CReferLicenceSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CScan
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScan
            Return CType(DeepCopy(Me), CScan)
        End Function
    End Class
    <Serializable()> Partial Public Class CSecurity
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSecurity
            Return CType(DeepCopy(Me), CSecurity)
        End Function
    End Class
    <Serializable()> Partial Public Class CWeeklyTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWeeklyTimer
            Return CType(DeepCopy(Me), CWeeklyTimer)
        End Function
    End Class
    <Serializable()> Partial Public Class CWorkingDaySetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWorkingDaySetting
            Return CType(DeepCopy(Me), CWorkingDaySetting)
        End Function
    End Class
End Namespace
