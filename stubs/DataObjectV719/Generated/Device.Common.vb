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
    <Serializable()> Partial Public Class CBoxAttribute
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxAttribute
            Return CType(DeepCopy(Me), CBoxAttribute)
        End Function
        Public Property Attribute As String = ""
        Public Property Category As String = ""
        Public Property [Type] As String = ""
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
    <Serializable()> Partial Public Class CEnumDefine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEnumDefine
            Return CType(DeepCopy(Me), CEnumDefine)
        End Function
        Public Enum AttachmentOption
            allSame = 0
            onebyOne = 1
        End Enum
        Public Enum BindDirectionName
            Left = 0
            Top = 1
        End Enum
        Public Enum BooKCopyBind
            LeftBind = 0
            RightBind = 1
        End Enum
        Public Enum BooKCopyType
            Book = 0
            Divide = 1
            FrontCover = 2
            FrontRearCover = 3
        End Enum
        Public Enum BoxAttribute
            Attribute = 0
            Category = 1
            [Type] = 2
            AllAttribute = 3
            Group = 4
            GroupAndPrivate = 5
            GroupAndPublic = 6
            [Private] = 7
            PrivateAndPublic = 8
            [Public] = 9
        End Enum
        Public Enum BoxType
            BulletinBoard = 0
            Relay = 1
            User = 2
        End Enum
        Public Enum DeviceType
            Color = 0
            Monochrome = 1
        End Enum
        Public Enum DirectionName
            Bottom = 0
            Left = 1
            Right = 2
            Top = 3
        End Enum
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
        Public Enum FaxMarketAreaType
            Japan = 0
            USA = 1
            Canada = 2
            China = 3
            HK = 4
            TW = 5
            KOREA = 6
            AUSTRALIA = 7
            NZ_AU = 8
            INDIA = 9
            Israel = 10
            Mexico = 11
            Switzerland = 12
            UK = 13
            FRANCE = 14
            GERMAN = 15
            OTHER_EUROPE = 16
            VietNam = 17
            FaxMarketAreaLithuania = 18
            FaxMarketAreaNorwey = 19
            FaxMarketAreaScandinavia = 20
            JP = Japan
            US = USA
            KoreaRepublicOf = KOREA
            Kor = KOREA
            UnitedKingdom = UK
            DE = GERMAN
            FaxMarketAreaBritain = UK
            FaxMarketAreaFrance = FRANCE
        End Enum
        Public Enum FoolsCapType
            Other = 0
            Fools1 = 1
            Fools2 = 2
            Fools3 = 3
            Fools4 = 4
            Fools5 = 5
            Fools6 = 6
        End Enum
        Public Enum MarketAreaType
            Japan = 0
            JapanArea = Japan
            JP = Japan
            Abroad = 1
            China = 2
        End Enum
        Public Enum MarketAreaType2
            Japan = 0
            Abroad = 1
        End Enum
        Public Enum MfpAddressInfo
            None = 0
        End Enum
        Public Enum MfpAddressInfoVLAN
            None = 0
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
        Public Enum PacketType
            Allow = 0
            Deny = 1
            Disabled = 2
            Enabled = 3
            Receive = 4
            Send = 5
        End Enum
        Public Enum PageCopyBindName
            LeftBind = 0
            RightBind = 1
        End Enum
        Public Enum PageFormatName
            AllPage = 0
            PerPage = 1
            SeparationPage = 2
        End Enum
        Public Enum SearchKey
            Aa = 0
            Abc = 1
            Ascii = 2
            Def = 3
            Ghi = 4
            Ha = 5
            Jkl = 6
            Ka = 7
            Ma = 8
            Mno = 9
            Na = 10
            NoSetting = 11
            Other = 12
            Pqrs = 13
            RaWa = 14
            Sa = 15
            Ta = 16
            Tuv = 17
            Wxyz = 18
            Ya = 19
        End Enum
        Public Enum SendGroup
            DoNotCare = 0
            Fax = 1
            Scan = 2
        End Enum
        Public Enum SendGroupType
            FAX = 0
            FILE_EX = 1
            OTHERS = 2
            Scan = 3
            SendGroup_All = 4
            SendGroup_Fax = 5
        End Enum
        Public Enum SendMode
            Abbr = 0
            Box = 1
            Email = 2
            Fax = 3
            Ftp = 4
            GroupAbbr = 5
            IPAddressFax = 6
            IPFaxT38 = 7
            Ifax = 8
            SipFax = 9
            Smb = 10
            UniversalSend = 11
            WebDav = 12
            None = 13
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
            AbbrFax = 16
            AbbrIPFax = 17
            BOX = 18
            DPF = 19
            FAX_CentralManagement = 20
            FTP = 21
            FTP_Abbr_Transmission = 22
            Fax_G3_Image_Abbr_Transmission = 23
            Fax_G3_PC_Fax_RX_Abbr_Transmission = 24
            Fax_IP_FAX_Direct_Image_Abbr_Transmission = 25
            Fax_SIP_FAX_Direct_Image_Abbr_Transmission = 26
            GroupFax = 27
            IFaxDirectSmtpNo = 28
            IFaxSmtp = 29
            IPAddressFax = 30
            IPFaxT38 = 31
            I_FAX = 32
            I_FAX_Abbr_Transmission = 33
            I_FAX_MANUAL = 34
            Ifax = 35
            Image_Abbr_Transmission = 36
            Live = 37
            Mail_Abbr_Transmission = 38
            SMB = 39
            SMB_Abbr_Transmission = 40
            SendMode_Box = 41
            SendMode_IPAddressFax = 42
            SendMode_IPFax = 43
            SendMode_Ifax = 44
            SendMode_None = 45
            SendMode_SipFax = 46
            SendMode_WebDav = 47
            SipFax = 48
            SipIpFax = 49
            WSD_Abbr_Transmission = 50
            WebDAV_Abbr_Transmission = 51
            WebDav = 52
            SEP_FAX = 53
        End Enum
        Public Enum SpecialOriginName
            MixedOrigin = 0
            None = 1
        End Enum
        Public Enum Status
            All = 0
            BlackOnly = 1
            [Off] = 2
            [On] = 3
            ToUpper = 4
        End Enum
        Public Enum TargetModelType
            ModelType_Color = 0
            Color = 1
            Monochrome = 2
            Cv = 3
            ModelType_Monochrome = 4
            Standard = 5
            MFP = 6
            Other = 7
        End Enum
        Public Enum UnitType
            Inch = 0
            InchFraction = 1
            Milli = 2
        End Enum
        Public Enum UsePassiveModeType
            None = 0
        End Enum
        Public Enum UseProxyType
            None = 0
        End Enum
    End Class
    <Serializable()> Partial Public Class CFaxMarketAreaType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxMarketAreaType
            Return CType(DeepCopy(Me), CFaxMarketAreaType)
        End Function
    End Class
    <Serializable()> Partial Public Class CFilteringAddressRangeList
        Inherits Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CAddressRangeCollection
        Public Shadows Function Copy() As CFilteringAddressRangeList
            Return CType(DeepCopy(Me), CFilteringAddressRangeList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLearningTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLearningTimer
            Return CType(DeepCopy(Me), CLearningTimer)
        End Function
        Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public Property Week As String = ""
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
    <Serializable()> Partial Public Class CStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStatus
            Return CType(DeepCopy(Me), CStatus)
        End Function
    End Class
End Namespace
