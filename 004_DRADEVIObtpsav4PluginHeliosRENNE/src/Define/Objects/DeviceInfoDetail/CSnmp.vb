''' <summary>
''' CSnmp
''' </summary>
''' <remarks></remarks>
Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Holds one device's SNMP settings as eleven single items and three nested groups: the
    ''' community list, the user list and the trap settings. Copy and the typed Equals both cover
    ''' exactly these fourteen properties. Any property added here must also be added to both
    ''' methods, or copies and comparisons will silently ignore it.
    ''' </summary>
    Public Class CSnmp
        '***********************
        ' Member
        '***********************
        ''' <summary>Enable</summary>
        Private myEnable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Each backing field's initializer creates its own empty instance, so a newly constructed
        ''' object never returns Nothing from these getters. The setters store whatever they are
        ''' given without a check, including Nothing.
        ''' </summary>
        Public Property Enable() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>EnableSnmpV1V2</summary>
        Private myEnableSnmpV1V2 As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property EnableSnmpV1V2() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnableSnmpV1V2
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnableSnmpV1V2 = Value
            End Set
        End Property

        ''' <summary>EnableSnmpV3</summary>
        Private myEnableSnmpV3 As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property EnableSnmpV3() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnableSnmpV3
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnableSnmpV3 = Value
            End Set
        End Property

        ''' <summary>UdpPortNo</summary>
        Private myUdpPortNo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' The port number is a generic item like the flags around it. This class enforces no range
        ''' on it; any limits depend on whatever fills the item.
        ''' </summary>
        Public Property UdpPortNo() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myUdpPortNo
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myUdpPortNo = Value
            End Set
        End Property

        ''' <summary>WriteCommunityPermission</summary>
        Private myWriteCommunityPermission As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property WriteCommunityPermission() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myWriteCommunityPermission
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myWriteCommunityPermission = Value
            End Set
        End Property

        ''' <summary>CommunityList</summary>
        Private myCommunityList As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CCommunityList = New Define.Objects.DeviceInfoDetail.Parameter.Snmp.CCommunityList()
        ''' <summary>
        ''' CommunityList, UserList and SnmpTrap are the three properties that Copy duplicates
        ''' through their own Copy methods instead of assigning. If one of them is set to Nothing
        ''' through these setters, both Copy and Equals raise a NullReferenceException.
        ''' </summary>
        Public Property CommunityList() As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CCommunityList
            Get
                Return Me.myCommunityList
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CCommunityList)
                Me.myCommunityList = Value
            End Set
        End Property

        ''' <summary>EnableDiscoveryUser</summary>
        Private myEnableDiscoveryUser As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property EnableDiscoveryUser() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnableDiscoveryUser
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnableDiscoveryUser = Value
            End Set
        End Property

        ''' <summary>ReadUserSecurityLevel</summary>
        Private myReadUserSecurityLevel As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property ReadUserSecurityLevel() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myReadUserSecurityLevel
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myReadUserSecurityLevel = Value
            End Set
        End Property

        ''' <summary>WriteUserSecurityLevel</summary>
        Private myWriteUserSecurityLevel As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property WriteUserSecurityLevel() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myWriteUserSecurityLevel
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myWriteUserSecurityLevel = Value
            End Set
        End Property

        ''' <summary>Snmpv3AuthType</summary>
        Private mySnmpv3AuthType As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property Snmpv3AuthType() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySnmpv3AuthType
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySnmpv3AuthType = Value
            End Set
        End Property

        ''' <summary>Snmpv3Encryption</summary>
        Private mySnmpv3Encryption As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property Snmpv3Encryption() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySnmpv3Encryption
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySnmpv3Encryption = Value
            End Set
        End Property

        ''' <summary>ContextName</summary>
        Private myContextName As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property ContextName() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myContextName
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myContextName = Value
            End Set
        End Property

        ''' <summary>UserList</summary>
        Private myUserList As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CUserList = New Define.Objects.DeviceInfoDetail.Parameter.Snmp.CUserList()
        ''' <summary>
        ''' UserList sits apart from the single SNMPv3 items above it. It is copied and compared as
        ''' a whole group, so per-user details are handled inside that type, not here.
        ''' </summary>
        Public Property UserList() As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CUserList
            Get
                Return Me.myUserList
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CUserList)
                Me.myUserList = Value
            End Set
        End Property

        ''' <summary>SnmpTrap</summary>
        Private mySnmpTrap As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CSnmpTrap = New Define.Objects.DeviceInfoDetail.Parameter.Snmp.CSnmpTrap()
        Public Property SnmpTrap() As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CSnmpTrap
            Get
                Return Me.mySnmpTrap
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.Snmp.CSnmpTrap)
                Me.mySnmpTrap = Value
            End Set
        End Property

        ''' <summary>Constructor</summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Builds a new object through the constructor, whose initializers create empty instances
        ''' that are then replaced one property at a time. The eleven single items are assigned as
        ''' they stand, with no Copy call, so whether the copy and the source share them depends on
        ''' CDefineItem. The three groups are duplicated through their own Copy methods, so each
        ''' must be non-null on the source or the call throws before anything is returned.
        ''' </summary>
        Public Function Copy() As CSnmp
            Dim objCopy As CSnmp = New CSnmp()
            objCopy.Enable = Me.Enable
            objCopy.EnableSnmpV1V2 = Me.EnableSnmpV1V2
            objCopy.EnableSnmpV3 = Me.EnableSnmpV3
            objCopy.UdpPortNo = Me.UdpPortNo
            objCopy.WriteCommunityPermission = Me.WriteCommunityPermission
            ' Unlike the item assignments around it, this calls the group's own Copy. The result's
            ' CommunityList is therefore whatever that method returns, not the source's object.
            objCopy.CommunityList = Me.CommunityList.Copy()
            objCopy.EnableDiscoveryUser = Me.EnableDiscoveryUser
            objCopy.ReadUserSecurityLevel = Me.ReadUserSecurityLevel
            objCopy.WriteUserSecurityLevel = Me.WriteUserSecurityLevel
            objCopy.Snmpv3AuthType = Me.Snmpv3AuthType
            objCopy.Snmpv3Encryption = Me.Snmpv3Encryption
            objCopy.ContextName = Me.ContextName
            objCopy.UserList = Me.UserList.Copy()
            objCopy.SnmpTrap = Me.SnmpTrap.Copy()

            ' The result is always a new CSnmp, never Me. Assigning a different item or group to
            ' one of its properties leaves the source's property unchanged.
            Return objCopy
        End Function

        ''' <summary>
        ''' Compares the properties in declaration order and returns False at the first difference,
        ''' so later properties are not evaluated once one differs. Each check calls Equals on this
        ''' object's value with the other object's value as the argument. A Nothing objInfo, or a
        ''' Nothing property on this side, therefore raises a NullReferenceException instead of
        ''' returning False. As an Overloads taking CSnmp, it is chosen only when the argument is
        ''' typed as CSnmp; a call through an Object-typed reference goes to the inherited
        ''' Object.Equals instead.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSnmp) As Boolean
            'Enable
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If
            'EnableSnmpV1V2
            If Not Me.EnableSnmpV1V2.Equals(objInfo.EnableSnmpV1V2) Then
                Return False
            End If
            'EnableSnmpV3
            If Not Me.EnableSnmpV3.Equals(objInfo.EnableSnmpV3) Then
                Return False
            End If
            'UdpPortNo
            If Not Me.UdpPortNo.Equals(objInfo.UdpPortNo) Then
                Return False
            End If
            'WriteCommunityPermission
            If Not Me.WriteCommunityPermission.Equals(objInfo.WriteCommunityPermission) Then
                Return False
            End If
            'CommunityList
            If Not Me.CommunityList.Equals(objInfo.CommunityList) Then
                Return False
            End If
            'EnableDiscoveryUser
            If Not Me.EnableDiscoveryUser.Equals(objInfo.EnableDiscoveryUser) Then
                Return False
            End If
            'ReadUserSecurityLevel
            If Not Me.ReadUserSecurityLevel.Equals(objInfo.ReadUserSecurityLevel) Then
                Return False
            End If
            'WriteUserSecurityLevel
            If Not Me.WriteUserSecurityLevel.Equals(objInfo.WriteUserSecurityLevel) Then
                Return False
            End If
            'Snmpv3AuthType
            If Not Me.Snmpv3AuthType.Equals(objInfo.Snmpv3AuthType) Then
                Return False
            End If
            'Snmpv3Encryption
            If Not Me.Snmpv3Encryption.Equals(objInfo.Snmpv3Encryption) Then
                Return False
            End If
            'ContextName
            If Not Me.ContextName.Equals(objInfo.ContextName) Then
                Return False
            End If
            'UserList
            If Not Me.UserList.Equals(objInfo.UserList) Then
                Return False
            End If
            'SnmpTrap
            If Not Me.SnmpTrap.Equals(objInfo.SnmpTrap) Then
                Return False
            End If

            ' Reached only when all fourteen comparisons matched. For example, two objects that
            ' differ only in ContextName pass the first eleven checks and return False at the
            ' twelfth, without looking at UserList or SnmpTrap.
            Return True
        End Function
    End Class
End Namespace
