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
    <Serializable()> Partial Public Class CAttachmentOption
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAttachmentOption
            Return CType(DeepCopy(Me), CAttachmentOption)
        End Function
    End Class
    <Serializable()> Partial Public Class CBindDirectionName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBindDirectionName
            Return CType(DeepCopy(Me), CBindDirectionName)
        End Function
    End Class
    <Serializable()> Partial Public Class CBooKCopyBind
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBooKCopyBind
            Return CType(DeepCopy(Me), CBooKCopyBind)
        End Function
    End Class
    <Serializable()> Partial Public Class CBooKCopyType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBooKCopyType
            Return CType(DeepCopy(Me), CBooKCopyType)
        End Function
    End Class
    <Serializable()> Partial Public Class CBoxAttribute
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxAttribute
            Return CType(DeepCopy(Me), CBoxAttribute)
        End Function
        Public Property Attribute As String = ""
        Public Property Category As String = ""
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CBoxType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxType
            Return CType(DeepCopy(Me), CBoxType)
        End Function
    End Class
    <Serializable()> Partial Public Class CCommonTimeAccessValue
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommonTimeAccessValue
            Return CType(DeepCopy(Me), CCommonTimeAccessValue)
        End Function
        Public Property Hour As String = ""
        Public Property HourValue As String = ""
        Public Property Minute As String = ""
        Public Property MinuteValue As String = ""
    End Class
    <Serializable()> Partial Public Class CDeviceType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceType
            Return CType(DeepCopy(Me), CDeviceType)
        End Function
    End Class
    <Serializable()> Partial Public Class CDirectionName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDirectionName
            Return CType(DeepCopy(Me), CDirectionName)
        End Function
    End Class
    <Serializable()> Partial Public Class CEnumDefine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEnumDefine
            Return CType(DeepCopy(Me), CEnumDefine)
        End Function
        Public Property AttachmentOption As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CAttachmentOption = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CAttachmentOption
        Public Property BindDirectionName As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBindDirectionName = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBindDirectionName
        Public Property BooKCopyBind As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBooKCopyBind = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBooKCopyBind
        Public Property BooKCopyType As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBooKCopyType = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBooKCopyType
        Public Property BoxAttribute As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxAttribute = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxAttribute
        Public Property BoxType As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxType = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxType
        Public Property DeviceType As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CDeviceType = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CDeviceType
        Public Property DirectionName As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CDirectionName = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CDirectionName
        Public Property FaxMarketAreaType As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFaxMarketAreaType = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFaxMarketAreaType
        Public Property MarketAreaType As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CMarketAreaType = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CMarketAreaType
        Public Property MarketAreaType2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CMarketAreaType2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CMarketAreaType2
        Public Property PacketType As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CPacketType = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CPacketType
        Public Property PageCopyBindName As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CPageCopyBindName = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CPageCopyBindName
        Public Property PageFormatName As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CPageFormatName = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CPageFormatName
        Public Property SearchKey As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSearchKey = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSearchKey
        Public Property SendGroup As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSendGroup = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSendGroup
        Public Property SendMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSendMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSendMode
        Public Property SpecialOriginName As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSpecialOriginName = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CSpecialOriginName
        Public Property Status As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CStatus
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
            AddData = 51
            AddDelete = 52
            Adddeleted = 53
            Added = 54
            Apply = 55
            C = 56
            Cancel = 57
            DELETE_DOWNLOAD = 58
            DEL_CNCL = 59
            DeleteData = 60
            DeleteMark = 61
            Delete_Modify = 62
            Deleted = 63
            Disabled = 64
            Duplicate_Error = 65
            E = 66
            EDIT_FLAG_DELETE = 67
            EF_Added = 68
            EF_Deleted = 69
            EF_Empty = 70
            EF_Imported = 71
            EF_Incomplete = 72
            EF_NoChanged = 73
            EF_Updated = 74
            ERR = 75
            EXIST = 76
            Empty = 77
            Entry = 78
            EntryError = 79
            ErrorAdd = 80
            ErrorData = 81
            ErrorDataWithBoxOver = 82
            ErrorDelete = 83
            ErrorEdit = 84
            ErrorLoadData = 85
            ErrorReplace = 86
            ErrorWithIndicator = 87
            FromTemplate = 88
            FwAdd = 89
            FwDel = 90
            GetModeFlag = 91
            INVALID_ADDRESS = 92
            INVALID_MODIFY = 93
            Import = 94
            Individual = 95
            Insert = 96
            LoadData = 97
            MODIFY_DELETED = 98
            Mask = 99
            Minus = 100
            Modified = 101
            ModifiedChanged = 102
            MultiError = 103
            NEW_ADDRESS = 104
            NEW_DELETED = 105
            NONE_SETTING = 106
            NO_ACTION = 107
            NeedAll = 108
            NeedDeleted = 109
            NewCreated = 110
            NewUpdated = 111
            NoEdited = 112
            Nop = 113
            NotEdited = 114
            [Nothing] = 115
            NothingChanged = 116
            [Off] = 117
            OnError = 118
            Plus = 119
            [Public] = 120
            R = 121
            REQUEST_DELETED = 122
            ReadInit = 123
            ReadNg = 124
            ReadOk = 125
            ReadProcessing = 126
            Registered = 127
            TempChange = 128
            TempCreate = 129
            Undefined = 130
            Unspecified = 131
            UpdateData = 132
            Update_Error = 133
            Updated = 134
            ValidateError = 135
            Virtual = 136
            Warning = 137
            WriteCancel = 138
            WriteConfirm = 139
            WriteNg = 140
            WriteOk = 141
            X = 142
            eReflash = 143
            ADD_DOWNLOAD = 144
            AddedModified = 145
            D = 146
            DefaultApply = 147
            DefaultEdit = 148
            ModifiedDeleted = 149
            Modified_to_Delete = 150
        End Enum
        Public Enum NumericType
            Height = 0
            Numeric_signed14 = 1
            Numeric_unSigned00 = 2
            Numeric_unSigned02 = 3
            Numeric_unSigned46 = 4
            StartWidth = 5
            Width = 6
            X = 7
        End Enum
        Public Enum SendGroupType
            FAX = 0
            FILE_EX = 1
            OTHERS = 2
            Scan = 3
            SendGroup_All = 4
        End Enum
        Public Enum SendModeType
            ABBR = 0
            BoxFolder = 1
            COPY = 2
            EMAIL = 3
            FAX = 4
            File = 5
            Group = 6
            NetworkFax = 7
            SENDMODE_TYP_FAX = 8
            Samba = 9
            SendMode_Abbr = 10
            SendMode_Email = 11
            SendMode_Fax = 12
            SendMode_GroupAbbr = 13
            TYPE_FAX = 14
            eSendModeFax = 15
        End Enum
        Public Enum TargetModelType
            ModelType_Color = 0
            Color = 1
            Monochrome = 2
        End Enum
        Public Enum UnitType
            Inch = 0
            InchFraction = 1
            Milli = 2
        End Enum
    End Class
    <Serializable()> Partial Public Class CFaxMarketAreaType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxMarketAreaType
            Return CType(DeepCopy(Me), CFaxMarketAreaType)
        End Function
    End Class
    <Serializable()> Partial Public Class CFilteringAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFilteringAddressRange
            Return CType(DeepCopy(Me), CFilteringAddressRange)
        End Function
        Public Property AddressInOut As String = ""
        Public Property AddressPolicy As String = ""
        Public Property AddressType As String = ""
        Public Property EditFlag As String = ""
        Public Property EndAddress As String = ""
        Public Property IPv4Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address
        Public Property IPv6Address As String = ""
        Public Property Index As String = ""
        Public Property IsEnable As String = ""
        Public Property MacAddress As String = ""
        Public Property StartAddress As String = ""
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
        Public Property OffTime As String = ""
        Public Property OnTime As String = ""
    End Class
    <Serializable()> Partial Public Class CMarketAreaType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMarketAreaType
            Return CType(DeepCopy(Me), CMarketAreaType)
        End Function
    End Class
    <Serializable()> Partial Public Class CMarketAreaType2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMarketAreaType2
            Return CType(DeepCopy(Me), CMarketAreaType2)
        End Function
    End Class
    <Serializable()> Partial Public Class CPacketType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPacketType
            Return CType(DeepCopy(Me), CPacketType)
        End Function
    End Class
    <Serializable()> Partial Public Class CPageCopyBindName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPageCopyBindName
            Return CType(DeepCopy(Me), CPageCopyBindName)
        End Function
    End Class
    <Serializable()> Partial Public Class CPageFormatName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPageFormatName
            Return CType(DeepCopy(Me), CPageFormatName)
        End Function
    End Class
    <Serializable()> Partial Public Class CSearchKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchKey
            Return CType(DeepCopy(Me), CSearchKey)
        End Function
    End Class
    <Serializable()> Partial Public Class CSendGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendGroup
            Return CType(DeepCopy(Me), CSendGroup)
        End Function
    End Class
    <Serializable()> Partial Public Class CSendMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendMode
            Return CType(DeepCopy(Me), CSendMode)
        End Function
    End Class
    <Serializable()> Partial Public Class CSpecialOriginName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSpecialOriginName
            Return CType(DeepCopy(Me), CSpecialOriginName)
        End Function
    End Class
    <Serializable()> Partial Public Class CStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStatus
            Return CType(DeepCopy(Me), CStatus)
        End Function
    End Class
End Namespace
