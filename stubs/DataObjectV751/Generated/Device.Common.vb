' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
    <Serializable()> Partial Public Class CCommonTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Day As String = ""
        Public Month As String = ""
        Public Year As String = ""
    End Class
    ' A time of day (hour and minute); the timer settings' on and off times are of this kind.
    <Serializable()> Partial Public Class CCommonTimeAccessValue
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public HourValue As String = ""
        Public MinuteValue As String = ""
    End Class
    <Serializable()> Partial Public Class CEnumDefine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enum AuthServerType
            [ActiveDirectory] = 0
            [LDAP] = 1
            [NTLM1] = 2
            [NTLM2] = 3
            [NTLMv1v2Private] = 4
            [NTLMvXPblic] = 5
        End Enum
        Public Enum EEditFlag
            [None] = 0
            [NoEdit] = 1
            [ADDCHANGE] = [NewReserved] ' the VLAN program-key screen's names: a key set on a free slot
            [AT_NONE] = 3
            [Add] = 4
            [AddDelete] = 5
            [AddEntry] = 6
            [AddHold] = 7
            [AddNew] = 8
            [Added] = [Add] ' the VLAN group screen's name of a group added here
            [Addition] = [Add] ' an empty slot filled (the list's status text reads Addition)
            [Aim] = [AT_NONE] ' a free speed-dial slot (the number-change dialog lists AT_NONE, the paste of an import fills Aim)
            [Already] = [None] ' a registered entry, unchanged
            [CHANGE] = [Edited] ' a VLAN program key changed
            [Camouflage] = 14
            [Clear] = 15
            [Copy] = 16
            [Create] = 17
            [Create_FDK] = 18
            [DELETED] = 19
            [DELETE_EDIT_ENTRY] = 20
            [DELETE_EDIT_EXIST] = 21
            [DELETE_ENTRY] = 22
            [DELETE_EXIST] = 23
            [Delete] = 24
            [DeleteEdit] = 25
            [DeleteFlag] = 26
            [Delete_FDK] = 27
            [Different] = 28
            [EDIT_ENTRY] = 29
            [EDIT_EXIST] = 30
            [EEditContent] = [Camouflage] ' the admin tree reads these as one state: unchanged
            [ERROR] = 32
            [Edit] = 33
            [EditDelete] = 34
            [EditWithCounter] = 35
            [EditWithLimit] = 36
            [EditWithLimitAndCounter] = 37
            [Edit_Update] = 38
            [Edited] = 39
            [EditedAndDeleted] = 40
            [Empty] = 41
            [Enable] = [Camouflage]
            [Entry] = 43
            [Equality] = 44
            [ErrorData] = 45
            [ErrorDataEditOK] = 46
            [ErrorDuplicate] = 47
            [Error_Duplicate] = 48
            [Errored] = 49
            [Exist] = [Empty] ' the address book's group and title screens name an empty slot Exist
            [Import] = 51
            [Imported] = 52
            [ImportedAdd] = 53
            [ImportedAndEdited] = 54
            [ImportedModify] = 55
            [Insert] = 56
            [InvalidUpdate] = [OnError] ' error
            [MODIFY] = [Edit] ' a registered entry, changed
            [MODIFY_NOTVIEW] = 59
            [ModHold] = 60
            [Modified] = 61
            [ModifyAndError] = 62
            [ModifyFromNoEntry] = 63
            [MoveDown] = 64
            [MoveUp] = 65
            [NEW] = 66
            [NEWCOPY] = 67
            [NEWEDITED] = 68
            [NOADD] = [Empty] ' a free VLAN program key
            [NOCHANGE] = [Entry] ' a registered VLAN program key (and server group), unchanged
            [NOTHING] = 71
            [NOT_VIEW] = 72
            [NeedDeletion] = [DELETED]
            [NeedInitialize] = [Empty] ' the program-key screen's names: a free key
            [NeedMatching] = [Entry] ' a registered key, unchanged
            [NeedModification] = [Edited] ' a registered key, changed
            [NewReserved] = 77
            [NewReservedNoNeedDeletion] = 78
            [New_] = 79
            [NoEditDefault] = 80
            [NoEntry] = 81
            [NoExist] = 82
            [NoNeedDeletion] = 83
            [No_Edit] = 84
            [Nothing_FDK] = 85
            [Null] = 86
            [OnError] = 87
            [Overwrite] = 88
            [RECOVER_DELETE] = 89
            [RECOVER_VIEW] = 90
            [REGISTE] = 91
            [REMOVE] = 92
            [REVERT] = [EDIT_ENTRY] ' the simple server groups offer their registered servers (EDIT_ENTRY on the server list)
            [RangeOverError] = [OnError]
            [Reference] = 95
            [Replace] = 96
            [SAME_NOTVIEW] = 97
            [SAME_VIEW] = 98
            [SCHEDULEAPPEND] = 99
            [SCHEDULECHANGE] = 100
            [SCHEDULEDELETE] = [DELETED] ' a VLAN program key to delete
            [Same] = 102
            [SendOnlyFlag] = 103
            [StringDuplication] = 104
            [UnDo] = 105
            [Update] = 106
            [UpdateNew] = 107
            [eAdd] = 108
            [eDelete] = 109
            [eEdit] = 110
            [eError] = 111
            [eNoEntry] = 112
            [eNoOwner] = 113
            [eNone] = 114
            [eOwner] = 115
            [empty_deleted] = 116
            [entry_edited] = 117
            [entry_empty] = [NewReserved] ' a key set on a free slot (Utility.CProgramKey counts it as an entry)
            [error_] = 119
            [flgChange] = 120
            [flgDel] = 121
            [flgNew] = 122
        End Enum
        Public Enum FaxMarketAreaType
            [China] = 0
            [Europe] = 1
            [Indonesia] = 2
            [Ireland] = 3
            [Japan] = 4
            [Korea] = 5
            [Macao] = 6
            [Malaysia] = 7
            [Norway] = 8
            [Poland] = 9
            [Singapore] = 10
            [Taiwan] = 11
            [UK] = 12
            [Vietnam] = 13
        End Enum
        Public Enum FoolsCapType
            [None] = 0
            [Fls1] = 1
            [Fls2] = 2
            [Fls3] = 3
            [Fls4] = 4
            [Fls5] = 5
            [Fls6] = 6
        End Enum
        Public Enum MarketAreaType
            [None] = 0
            [Normal] = 1
            [Japan] = 2
            [Other] = 3
            [USA] = 4
        End Enum
        Public Enum MarketAreaType2
            [NorthAmerica] = 0
        End Enum
        Public Enum NumericType
            [Adjustment] = 0
            [Document] = 1
            [Margin] = 2
            [Resolution] = 3
        End Enum
        Public Enum SendGroupType
            [Fax] = 0
            [Other] = 1
            [Scan] = 2
            [Scanner] = 3
        End Enum
        ' Names that share a send mode's value stand where Mono's ToString still gives the send mode's own
        ' name (the plugin stores SendModeType.SipFax.ToString() as an entry's send mode).
        Public Enum SendModeType
            [None] = 0
            [Abbr] = 1
            [AbbrSipFax] = 2
            [Box] = 3
            [BoxFAX] = 4
            [EMail] = 5
            [Scan_Email_to] = [EMail] ' the speed-dial list's name of an entry's send mode
            [Fax] = 6
            [FaxIP_to] = [IPADDRESSFAX] ' the speed-dial list's name of an entry's send mode
            [Fax_Server_to] = 8
            [Fax_Server_to_with_Relay] = 9
            [Fax_to] = [Fax] ' the speed-dial list's name of an entry's send mode
            [File] = 11
            [Folder] = 12
            [Ftp] = 13
            [Group] = 14
            [GroupAbbr] = 15
            [IFAX] = 16
            [IFaxT38] = 17
            [IPADDRESSFAX] = 18
            [IPFAX_SIP] = 19
            [IPFaxT38] = 20
            [Internet] = 21
            [InternetFAX] = 22
            [Iw_Ftp_to] = 23
            [NetFax] = 24
            [OffDevice_Folder_to] = 25
            [Program] = 26
            [ProgramIPAddressFax] = 27
            [ProgramSipFax] = 28
            [SPEEDDIAL] = 30
            [ST_Box] = 31
            [ST_Email] = 32
            [ST_FTP] = 33
            [ST_Fax] = 34
            [ST_IPAddressFax] = 35
            [ST_IPFaxT38] = 36
            [ST_InternetFaxDirect] = 37
            [ST_SMB] = 38
            [ST_SipFax] = 39
            [ST_WebDav] = 40
            [Scan] = 41
            [Scan_Ftp_to] = [Ftp] ' the speed-dial list's name of an entry's send mode
            [Scan_Smb_to] = [Smb] ' the speed-dial list's name of an entry's send mode
            [Scan_Webdav_to] = [WebDAV] ' the speed-dial list's name of an entry's send mode
            [SIP_to] = [SipFax] ' the speed-dial list's name of an entry's send mode
            [SipFax] = 46
            [Sip_Fax] = 47
            [Smb] = 48
            [WebDAV] = 49
            [eAbbr] = 50
            [eBox] = 51
            [eEMail] = 52
            [eFax] = 53
            [eFtp] = 54
            [eGroupAbbr] = 55
            [eIFax] = 56
            [eIPFaxT38] = 57
            [eIpAddressFax] = 58
            [eNone] = 59
            [eSipFax] = 60
            [eSmb] = 61
            [eWebDav] = 62
        End Enum
        Public Enum TargetModelType
            [Color] = 0
            [Mono] = 1
            [Monochrome] = 2
            [PS3] = 3
        End Enum
        Public Enum UnitType
            [Inch] = 0
            [InchFraction] = 1
            [Metric] = 2
        End Enum
    End Class
End Namespace
