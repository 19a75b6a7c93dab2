' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
    <Serializable()> Partial Public Class CAddressRangeCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAddressRangeCollection
            Return CType(DeepCopy(Me), CAddressRangeCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CCommonTimeAccessValue
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommonTimeAccessValue
            Return CType(DeepCopy(Me), CCommonTimeAccessValue)
        End Function
    End Class
    <Serializable()> Partial Public Class CEnumDefine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEnumDefine
            Return CType(DeepCopy(Me), CEnumDefine)
        End Function
        Public Enum EEditFlag
            NORMAL = 0
            OK = 1
            ADD = 2
            CHANGE = 3
            DELETE = 4
            EDIT = 5
            BASE = 6
            NO_TYPE = 7
            None = 8
            MATCHING = 9
            MISMATCHING = 10
            Modify = 11
            Update = 12
            eEditFlagUnregistered = 13
            eEditFlagOther = 14
            NG = 15
            eEditFlagNew = 16
            eEditFlagDelete = 17
            eEditFlagModify = 18
            EditWithLimitAndCounter = 19
            EditWithCounter = 20
            EditWithLimit = 21
            NoEntry = 22
            ExistDataEditDeleted = 23
            ValidationError = 24
            NoEntryOrExist = 25
            NoChange = 26
            ExistDataEdited = 27
            [Error] = 28
            EntryInfoComplate = 29
            Delete_Add = 30
            eEditFlagOverwrite_New = 31
            eEditFlagOverwrite_Modify = 32
            UpdateEnable = 33
            UpdateDisable = 34
            UNKOWN = 35
            [ReadOnly] = 36
            ReadEnable = 37
            PreviouslyError = 38
            Overwrite = 39
            None_ = 40
            NoEdit = 41
            NewEntryEditDeleted = 42
            NewEntryDeleted = 43
            Invalidity = 44
            ExistDataDeleted = 45
            ErrorSetting = 46
            Edited = 47
            Del = 48
            Created = 49
            Common_Delete = 50
        End Enum
        Public Enum NumericType
            None = 0
        End Enum
        Public Enum SendGroupType
            None = 0
        End Enum
        Public Enum SendModeType
            None = 0
        End Enum
        Public Enum TargetModelType
            None = 0
        End Enum
        Public Enum UnitType
            None = 0
        End Enum
    End Class
    <Serializable()> Partial Public Class CFilteringAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFilteringAddressRange
            Return CType(DeepCopy(Me), CFilteringAddressRange)
        End Function
    End Class
    <Serializable()> Partial Public Class CFilteringAddressRangeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRange) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CFilteringAddressRangeList
            Return CType(DeepCopy(Me), CFilteringAddressRangeList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLearningTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLearningTimer
            Return CType(DeepCopy(Me), CLearningTimer)
        End Function
    End Class
End Namespace
