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
        Public Attribute As String = ""
        Public Category As String = ""
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CCommonTimeAccessValue
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommonTimeAccessValue
            Return CType(DeepCopy(Me), CCommonTimeAccessValue)
        End Function
        Public Hour As String = "0"
        Public Minute As String = "0"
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
        Public Enum AuthServerType
            ACTIVE_DIRECTORY = 0
            ActiveDirectory = 1
            LDAP = 2
            NTLMv1 = 3
            NTLMv2 = 4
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
            Update = 9
            NG = 12
            EditWithLimitAndCounter = 16
            EditWithCounter = 17
            EditWithLimit = 18
            NoEntry = 19
            ExistDataEditDeleted = 20
            ValidationError = 21
            NoEntryOrExist = 22
            NoChange = 23
            ExistDataEdited = 24
            [Error] = 25
            EntryInfoComplate = 26
            Delete_Add = 27
            eEditFlagOverwrite_New = 28
            eEditFlagOverwrite_Modify = 29
            UpdateEnable = 30
            UpdateDisable = 31
            UNKOWN = 32
            [ReadOnly] = 33
            ReadEnable = 34
            PreviouslyError = 35
            Overwrite = 36
            ' the ICC server group's server lists (CAuthICCServerGroupInfo) take a registered server as NoEdit, the ICC server screen names it NoEdited
            NoEdit = NoEdited
            NewEntryEditDeleted = 38
            NewEntryDeleted = 39
            Invalidity = 40
            ExistDataDeleted = 41
            ErrorSetting = 42
            Edited = 43
            ' a deleted program key: the key utilities (CProgramKey.RemoveAbbrData) name it DEL, the VLAN key screen Delete
            Del = DELETE
            Created = 45
            Common_Delete = 46
            AddData = 47
            AddDelete = 48
            Adddeleted = 49
            Added = 50
            Apply = 51
            Cancel = 53
            DELETE_DOWNLOAD = 54
            DEL_CNCL = 55
            DeleteMark = 57
            ' a group that lost a member (CGroupAbbr.RemoveAbbrData's Edit): the group screen's delete frees it as Delete_Modify
            Delete_Modify = EDIT
            Deleted = 59
            Disabled = 60
            Duplicate_Error = 61
            EDIT_FLAG_DELETE = 63
            EF_Imported = 67
            ERR = 71
            Empty = 73
            Entry = 74
            EntryError = 75
            ErrorAdd = 76
            ErrorData = 77
            ErrorDataWithBoxOver = 78
            ErrorDelete = 79
            ErrorEdit = 80
            ErrorLoadData = 81
            ErrorReplace = 82
            ErrorWithIndicator = 83
            FromTemplate = 84
            FwAdd = 85
            FwDel = 86
            GetModeFlag = 87
            Import = 90
            Individual = 91
            MODIFY_DELETED = 94
            Mask = 95
            Modified = 97
            ModifiedChanged = 98
            MultiError = 99
            NEW_DELETED = 101
            NO_ACTION = 103
            NewCreated = 106
            NewUpdated = 107
            NoEdited = 108
            [Nothing] = 111
            NothingChanged = 112
            [Off] = 113
            OnError = 114
            [Public] = 116
            REQUEST_DELETED = 118
            ReadInit = 119
            ReadNg = 120
            ReadOk = 121
            ReadProcessing = 122
            Registered = 123
            TempChange = 124
            TempCreate = 125
            Undefined = 126
            Unspecified = 127
            UpdateData = 128
            Update_Error = 129
            ValidateError = 131
            Virtual = 132
            Warning = 133
            WriteCancel = 134
            WriteConfirm = 135
            WriteNg = 136
            WriteOk = 137
            X = 138
            eReflash = 139
            ADD_DOWNLOAD = 140
            AddedModified = 141
            D = 142
            DefaultApply = 143
            DefaultEdit = 144
            ModifiedDeleted = 145
            Modified_to_Delete = 146
            Copy = 147
            Different = 148
            ENTRY_MODIFY = 149
            ENTRY_REMOVE = 150
            Editing = 153
            Equality = 154
            ErrorObject = 155
            Error_Illegal_CarType = 156
            Existing = 157
            HASDATA = 158
            NON = 159
            Original = 160
            REMOVE = 161
            ReEntry = 162
            ' a group the speed-dial screen marked Entry (CAbbr's send-mode change): the group screen's delete frees it as Insert
            Insert = Entry
            NeedDeleted = 164
            MATCHING = NoChange
            MISMATCHING = Edited
            Minus = DELETE
            DeleteData = DELETE
            C = None
            E = ADD
            R = Update
            Nop = NoChange
            Plus = ADD
            EditFlag_NoEdit = NoChange
            EditFlag_UnKnown = Edited
            Modify = OnError
            None_ = NoChange
            EF_Added = Entry
            EF_Deleted = Deleted
            EF_Empty = Empty
            EF_Incomplete = EntryError
            EF_NoChanged = Registered
            EF_Updated = Edited
            EXIST = Registered
            NotEdited = ADD
            NeedAll = Unspecified
            Updated = ADD
            eEditFlagOther = NORMAL
            ' a program key the key screen (MfpProgramKeySetting) puts in a free slot: the local-file write keeps it as a registered key, OK
            eEditFlagNew = OK
            eEditFlagModify = EDIT
            eEditFlagDelete = DEL
            eEditFlagUnregistered = DEL_CNCL
            LoadData = EXIST
            NONE_SETTING = Empty
            NEW_ADDRESS = Entry
            INVALID_ADDRESS = EntryError
            INVALID_MODIFY = EntryError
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
        ''' <summary>The packet filter's attribute texts as the packet filter screen passes them (CParameterInfo.GetPacketAttribute).</summary>
        Public Class PacketType
            Public Const Allow As String = "Allow"
            Public Const Deny As String = "Deny"
            Public Const Disabled As String = "Disabled"
            Public Const Enabled As String = "Enabled"
            Public Const Receive As String = "Receive"
            Public Const Send As String = "Send"
        End Class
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
        ' A destination's send mode is text (CAddressInfo.SendMode); each name is its own text.
        Public NotInheritable Class SendMode
            Public Const Abbr As String = "Abbr"
            Public Const Box As String = "Box"
            Public Const Email As String = "Email"
            Public Const Fax As String = "Fax"
            Public Const Ftp As String = "Ftp"
            Public Const GroupAbbr As String = "GroupAbbr"
            Public Const IPAddressFax As String = "IPAddressFax"
            Public Const IPFaxT38 As String = "IPFaxT38"
            Public Const Ifax As String = "Ifax"
            Public Const SipFax As String = "SipFax"
            Public Const Smb As String = "Smb"
            Public Const UniversalSend As String = "UniversalSend"
            Public Const WebDav As String = "WebDav"
            Public Const [None] As String = "None"
        End Class
        ' The speed-dial list's "..._Abbr_Transmission" names and the program-key checks' "SendMode_..." names
        ' (and eSendModeFax) share the value of the send mode they name (WhatIsMySendMode: the member an entry's
        ' or key's SendMode text parses to, as the key editor reads it).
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
            SendMode_Abbr = ABBR
            SendMode_Email = EMAIL
            SendMode_Fax = FAX
            SendMode_GroupAbbr = Group
            TYPE_FAX = 14
            eSendModeFax = FAX
            AbbrFax = 16
            AbbrIPFax = 17
            BOX = 18
            DPF = 19
            FAX_CentralManagement = 20
            FTP = 21
            FTP_Abbr_Transmission = FTP
            Fax_G3_Image_Abbr_Transmission = FAX
            Fax_G3_PC_Fax_RX_Abbr_Transmission = 24
            Fax_IP_FAX_Direct_Image_Abbr_Transmission = IPAddressFax
            Fax_SIP_FAX_Direct_Image_Abbr_Transmission = SipFax
            GroupFax = 27
            IFaxDirectSmtpNo = 28
            IFaxSmtp = 29
            IPAddressFax = 30
            IPFaxT38 = 31
            I_FAX = 32
            I_FAX_Abbr_Transmission = Ifax
            I_FAX_MANUAL = 34
            Ifax = 35
            Image_Abbr_Transmission = 36
            Live = 37
            Mail_Abbr_Transmission = EMAIL
            SMB = 39
            SMB_Abbr_Transmission = SMB
            SendMode_Box = BOX
            SendMode_IPAddressFax = IPAddressFax
            SendMode_IPFax = IPFaxT38
            SendMode_Ifax = Ifax
            SendMode_None = 45
            SendMode_WebDav = WebDav
            SipFax = 48
            ' declared here, SipFax's text stays SipFax (ToString: the SendMode text CAbbr.ConvertSendMode writes)
            SendMode_SipFax = SipFax
            SipIpFax = 49
            WSD_Abbr_Transmission = 50
            WebDAV_Abbr_Transmission = WebDav
            WebDav = 52
            SEP_FAX = 53
            BoxFAX = 54
            Folder = 55
            IPFAX_SIP = 56
            Internet = 57
            InternetFAX = 58
            SPEEDDIAL = 59
            ST_Box = 60
            ST_Email = 61
            ST_FTP = 62
            ST_Fax = 63
            ST_IPAddressFax = 64
            ST_IPFaxT38 = 65
            ST_InternetFaxDirect = 66
            ST_SMB = 67
            ST_SipFax = 68
            ST_WebDav = 69
            eAbbr = 70
            eBox = 71
            eEMail = 72
            eFax = 73
            eFtp = 74
            eGroupAbbr = 75
            eIFax = 76
            eIPFaxT38 = 77
            eIpAddressFax = 78
            eNone = 79
            eSipFax = 80
            eSmb = 81
            eWebDav = 82
        End Enum
        Public Enum SpecialOriginName
            MixedOrigin = 0
            None = 1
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
        Public OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public Week As String = ""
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
End Namespace
