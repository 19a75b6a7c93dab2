' Stand-in for DRADEVIO.bt.psa.v4.DataObjectV751 (device data library): members that only
' plugin 001's dialogs read or write (server reconnection of the server groups, the authentication
' custom patterns, the number of a prefix entry, the settings of the IC card / simple group servers). Plain values, copied and compared like the other data objects.

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

    ''' <summary>Reconnection to the authentication server: on/off and the interval (minutes).</summary>
    <Serializable()> Public Class CServerReconnectSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsServerReconnect As Boolean
        Public IntervalTime As String = "60"
    End Class

    ''' <summary>The limits while the authentication server is down (checked as a whole by 001's validator).</summary>
    <Serializable()> Public Class CServerDownLimitSettingInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Function Copy() As CServerDownLimitSettingInfo
            Return CType(DeepCopy(Me), CServerDownLimitSettingInfo)
        End Function
    End Class

    Partial Public Class CServerGroupInfo
        Public ServerReconnectSetting As CServerReconnectSetting = New CServerReconnectSetting()
    End Class

    ''' <summary>The settings of a server of the IC card / simple server groups that their edit dialogs
    ''' (GUI.Setting.Authentication.AuthServer) show besides kind and address.</summary>
    Partial Public Class CIccServerGroupServerInfo
        Public TimeOut As String = ""
        Public SearchBase As String = ""
    End Class

    Partial Public Class CSimpleServerGroupServerInfo
        Public PortNo As String = ""
        Public TimeOut As String = ""
        Public SearchBase As String = ""
    End Class

    Partial Public Class CSimpleServerGroupInfo
        Public ServerReconnectSetting As CServerReconnectSetting = New CServerReconnectSetting()
        ''' <summary>Number of the server whose data the group's servers follow ("" for none).</summary>
        Public SynchronizedServer As String = ""
    End Class

End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth

    ''' <summary>One custom function pattern of the device: whether it is offered and its name.</summary>
    <Serializable()> Public Class CCustomPatternItem
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
        Public Name As String = ""
    End Class

    <Serializable()> Public Class CCustomPatternList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Custom1 As CCustomPatternItem = New CCustomPatternItem()
        Public Custom2 As CCustomPatternItem = New CCustomPatternItem()
        Public Custom3 As CCustomPatternItem = New CCustomPatternItem()
    End Class

    ''' <summary>The custom copy/scan patterns accounts can be given, and whether every user may have one.</summary>
    <Serializable()> Public Class CAuthCustomPatternSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEveryUserPatternEnable As Boolean
        Public CopyCustomPattern As CCustomPatternList = New CCustomPatternList()
        Public ScanCustomPattern As CCustomPatternList = New CCustomPatternList()
    End Class

End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device

    Partial Public Class CAuthentication
        Public AuthCustomPatternSetting As UserAuth.CAuthCustomPatternSetting = New UserAuth.CAuthCustomPatternSetting()
    End Class

End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter

    Partial Public Class CPrefixSetting
        ''' <summary>Number of the prefix/suffix entry (1-based, as text).</summary>
        Public Index As String = ""
    End Class

End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network

    Partial Public Class CWindowsNetwork
        ''' <summary>The device's SMB (NetBIOS) host name and workgroup.</summary>
        Public Host As String = ""
        Public WorkGroup As String = ""
    End Class

End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

    Partial Public Class CAuthDataSearch
        ''' <summary>True when an edit flag below this object marks an edit.</summary>
        Public Function IsEdited() As Boolean
            Return DRADEVIO.bt.psa.v4.DataObjectV751.CDataObjectUtil.IsEditedBelow(Me)
        End Function

        ''' <summary>True when an edit flag below this object marks an error.</summary>
        Public Function IsError() As Boolean
            Return DRADEVIO.bt.psa.v4.DataObjectV751.CDataObjectUtil.IsErrorBelow(Me)
        End Function
    End Class

End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box

    Partial Public Class CUserBoxList
        ''' <summary>True when a box of the list is marked edited.</summary>
        Public Function IsEdited() As Boolean
            Return DRADEVIO.bt.psa.v4.DataObjectV751.CDataObjectUtil.IsEditedBelow(Me)
        End Function

        ''' <summary>True when a box of the list is marked in error.</summary>
        Public Function IsError() As Boolean
            Return DRADEVIO.bt.psa.v4.DataObjectV751.CDataObjectUtil.IsErrorBelow(Me)
        End Function
    End Class

End Namespace
