' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719: what an entry's
' EditFlag says about it. Address book entries (CAbbr), groups (CGroupAbbr) and program keys
' (CProgramKey) are a device's fixed slots: IsEntry when the slot holds an entry, IsExist when it
' holds one, in error or not (the flags of each list in CDataObjectUtil; e.g. an address book slot
' holds an entry when flagged Entry = EF_Added, Edited = EF_Updated or Registered = EF_NoChanged, one
' in error when EntryError = EF_Incomplete; Empty and Deleted slots hold none). The VLAN address book's
' groups (numbered from 101) and program keys (from 401) go by the flags their VLAN screens name
' (MfpGroupSettingVLAN: free NeedDeleted, registered Deleted, changed None, added Updated, deleted
' Virtual; MfpProgramKeySettingVLAN: free Add, registered Change, changed Nothing, added Insert,
' deleted Delete), which the first book's screens use for other states. Users and departments
' (tracks) are entries of a list: each is there until flagged deleted, and is an entry while it is
' not in error. The time of day's number forms are its text (0 while it holds none). A key of the first
' book flagged CHANGE (as the local-file write marks a registered key) holds a key while it holds a send
' mode: the key screen's Delete keeps its flag and sets its send mode None, which frees the slot.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address

    Partial Public Class CAbbr
        ''' <summary>
        ''' Flagged as holding an entry and holding a send mode: an entry the address book's Clear
        ''' (Utility.CAddressSetting.AllClear) reset to its defaults keeps its changed flag but holds
        ''' none, and the lists show it as an empty slot.
        ''' </summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return CDataObjectUtil.HasFlag(Me, CDataObjectUtil.AbbrEntryFlags) AndAlso SendConfiguration.AddressInfo.SendMode <> ""
            End Get
        End Property
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry OrElse CDataObjectUtil.HasFlag(Me, CDataObjectUtil.AbbrErrorFlags)
            End Get
        End Property
    End Class

    Partial Public Class CGroupAbbr
        ''' <summary>The number before the VLAN address book's first group.</summary>
        Public Const VlanBase As Integer = 100

        Public ReadOnly Property IsEntry As Boolean
            Get
                If CDataObjectUtil.NumberOf(GroupAbbrNo) > VlanBase Then
                    Select Case EditFlag
                        Case EEditFlag.Deleted, EEditFlag.None, EEditFlag.Updated, EEditFlag.NewCreated, EEditFlag.NewUpdated
                            Return True
                    End Select
                    Return False
                End If
                Return CDataObjectUtil.HasFlag(Me, CDataObjectUtil.GroupEntryFlags)
            End Get
        End Property
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry OrElse CDataObjectUtil.HasFlag(Me, CDataObjectUtil.GroupErrorFlags)
            End Get
        End Property
    End Class

    Partial Public Class CProgramKey
        ''' <summary>The number before the VLAN address book's first program key.</summary>
        Public Const VlanBase As Integer = 400

        Public ReadOnly Property IsEntry As Boolean
            Get
                If CDataObjectUtil.NumberOf(KeyNo) > VlanBase Then
                    Select Case EditFlag
                        Case EEditFlag.Change, EEditFlag.Nothing, EEditFlag.Insert, EEditFlag.TempCreate, EEditFlag.TempChange
                            Return True
                    End Select
                    Return False
                End If
                If EditFlag = EEditFlag.CHANGE Then Return SendConfiguration.AddressInfo.SendMode <> "" AndAlso SendConfiguration.AddressInfo.SendMode <> "None"
                Return CDataObjectUtil.HasFlag(Me, CDataObjectUtil.ProgramKeyEntryFlags)
            End Get
        End Property
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry OrElse CDataObjectUtil.HasFlag(Me, CDataObjectUtil.ProgramKeyErrorFlags)
            End Get
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter

    ' An FTP or WebDAV address's flags IsAnonymous, IsPassive, IsProxy and IsSsl are their texts
    ' Anonymous, Passive, Proxy and Ssl (True where the text is "true" in any letter case), as the print
    ' limits' flags are; setting one writes "true" / "false" into its text when that changes what it says.
    Partial Public Class CFtpServerMode
        Public Property IsAnonymous As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Anonymous)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsAnonymous Then Anonymous = If(value, "true", "false")
            End Set
        End Property
        Public Property IsPassive As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Passive)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsPassive Then Passive = If(value, "true", "false")
            End Set
        End Property
        Public Property IsProxy As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Proxy)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsProxy Then Proxy = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CWebDavMode
        Public Property IsProxy As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Proxy)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsProxy Then Proxy = If(value, "true", "false")
            End Set
        End Property
        Public Property IsSsl As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Ssl)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsSsl Then Ssl = If(value, "true", "false")
            End Set
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth

    Partial Public Class CUserInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return CDataObjectUtil.IsListEntry(Me)
            End Get
        End Property
        Public ReadOnly Property IsExist As Boolean
            Get
                Return Not CDataObjectUtil.HasFlag(Me, CDataObjectUtil.DeletedFlags)
            End Get
        End Property
    End Class

    Partial Public Class CTrackInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return CDataObjectUtil.IsListEntry(Me)
            End Get
        End Property
        Public ReadOnly Property IsExist As Boolean
            Get
                Return Not CDataObjectUtil.HasFlag(Me, CDataObjectUtil.DeletedFlags)
            End Get
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

    Partial Public Class CCommonTimeAccessValue
        Public Property HourValue As Integer
            Get
                Return CDataObjectUtil.NumberOf(Hour)
            End Get
            Set(ByVal value As Integer)
                Hour = value.ToString()
            End Set
        End Property
        Public Property MinuteValue As Integer
            Get
                Return CDataObjectUtil.NumberOf(Minute)
            End Get
            Set(ByVal value As Integer)
                Minute = value.ToString()
            End Set
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

    ' A print / box limit as a number: the Integer form of Limit (0 for a blank text), as the
    ' counter-limit dialog adds to it and the track editor compares it; setting the same number
    ' keeps the text (a blank limit stays blank when a device file is read back). The flags IsLimitOn,
    ' IsPrint and IsSend are their texts LimitOn, Print and Send (True where the text is "true" in any
    ' letter case); setting one writes "true" / "false" into its text when that changes what it says.
    Partial Public Class CTotalPrint
        Public Property LimitValue As Integer
            Get
                Return CDataObjectUtil.NumberOf(Limit)
            End Get
            Set(ByVal value As Integer)
                If value <> LimitValue Then Limit = value.ToString()
            End Set
        End Property
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CColorPrint
        Public Property LimitValue As Integer
            Get
                Return CDataObjectUtil.NumberOf(Limit)
            End Get
            Set(ByVal value As Integer)
                If value <> LimitValue Then Limit = value.ToString()
            End Set
        End Property
        Public Property IsPrint As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Print)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsPrint Then Print = If(value, "true", "false")
            End Set
        End Property
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CBwPrint
        Public Property LimitValue As Integer
            Get
                Return CDataObjectUtil.NumberOf(Limit)
            End Get
            Set(ByVal value As Integer)
                If value <> LimitValue Then Limit = value.ToString()
            End Set
        End Property
        Public Property IsPrint As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Print)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsPrint Then Print = If(value, "true", "false")
            End Set
        End Property
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CBoxNumberLimit
        Public Property LimitValue As Integer
            Get
                Return CDataObjectUtil.NumberOf(Limit)
            End Get
            Set(ByVal value As Integer)
                If value <> LimitValue Then Limit = value.ToString()
            End Set
        End Property
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CColorSend
        Public Property IsSend As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Send)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsSend Then Send = If(value, "true", "false")
            End Set
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

    ' An authentication-server slot holds a server when registered (C), registered and changed (R) or
    ' newly entered (E); X (free) and D (deleted) are empty.
    Partial Public Class CAuthenticationServerInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return CDataObjectUtil.HasFlag(Me, {"C", "R", "E"})
            End Get
        End Property
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry
            End Get
        End Property
    End Class

    ' A server-group slot holds a group when registered (Normal), edited or entered (Edit, Apply, and
    ' their default-group forms); AddDelete (free) and Delete are empty.
    Partial Public Class CServerGroupInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return CDataObjectUtil.HasFlag(Me, {"NORMAL", "EDIT", "APPLY", "DEFAULTEDIT", "DEFAULTAPPLY"})
            End Get
        End Property
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry
            End Get
        End Property
    End Class

    ' The ICC server group screen (MfpICCServerGroupInfo) names its states by number: a group slot holds a
    ' group when registered (3, CHANGE), edited (0, NORMAL) or entered (1, OK); free (4) and deleted (2) are empty.
    Partial Public Class CIccServerGroupInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return EditFlag = EEditFlag.CHANGE OrElse EditFlag = EEditFlag.NORMAL OrElse EditFlag = EEditFlag.OK
            End Get
        End Property
    End Class

    ' An ICC server slot (MfpICCServerGroupServerInfo) holds a server when registered (NoEdited), edited
    ' (Modified) or entered (Added); Adddeleted (free) and Deleted are empty.
    Partial Public Class CIccServerGroupServerInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return EditFlag = EEditFlag.NoEdited OrElse EditFlag = EEditFlag.Modified OrElse EditFlag = EEditFlag.Added
            End Get
        End Property
    End Class

    ' A simple server group slot (MfpSimpleServerGroupInfo) holds a group when registered
    ' (EntryInfoComplate), edited (NoEntryOrExist) or entered (ExistDataEdited); ExistDataEditDeleted
    ' (free) and ExistDataDeleted are empty.
    Partial Public Class CSimpleServerGroupInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return EditFlag = EEditFlag.EntryInfoComplate OrElse EditFlag = EEditFlag.NoEntryOrExist OrElse EditFlag = EEditFlag.ExistDataEdited
            End Get
        End Property
    End Class

    ' A simple server slot (MfpSimpleServerGroupServerInfo) holds a server when entered (Entry) or edited
    ' (Edit); Delete (free) and NoEntry are empty. The screen names a registered server Deleted and keeps
    ' that flag when it deletes one, clearing its values: a Deleted slot holds a server while it still has
    ' the entry info the screen gave it (IsEntryInfo).
    Partial Public Class CSimpleServerGroupServerInfo
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return EditFlag = EEditFlag.Entry OrElse EditFlag = EEditFlag.Edit OrElse (EditFlag = EEditFlag.Deleted AndAlso IsEntryInfo)
            End Get
        End Property
    End Class
End Namespace
