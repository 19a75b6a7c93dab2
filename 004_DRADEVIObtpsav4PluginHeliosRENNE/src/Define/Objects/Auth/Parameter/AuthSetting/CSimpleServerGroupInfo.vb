' Describes one server group entry through seven CDefineItem values (index, entry, group name, two
' server selections, a group connect setting and a synchronized server) plus a nested
' CServerReconnectSetting. The constructor creates every member. Copy passes the seven items to
' the new instance through its setters, and only the nested reconnect setting gets its own Copy,
' so the result holds a new CServerReconnectSetting object. Equals checks the members in the same
' order that Copy assigns them, ends with the reconnect setting, and returns False at the first
' difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    Public Class CSimpleServerGroupInfo

#Region "Fields"
        ''' <summary>
        ''' The fields are declared in a different order from the one used by the properties,
        ''' constructor, Copy and Equals, which all start with Index and Entry. Only the set of
        ''' members matters, not their order.
        ''' </summary>
        Private myServerGroupName As CDefineItem
        Private myServerSelect1 As CDefineItem
        Private myServerSelect2 As CDefineItem
        Private myServerGroupConnectSetting As CDefineItem
        ''' <summary>
        ''' This is the only member that is not a CDefineItem, and the only one that Copy rebuilds
        ''' through its own Copy.
        ''' </summary>
        Private myServerReconnectSetting As CServerReconnectSetting
        Private mySynchronizedServer As CDefineItem
        Private myIndex As CDefineItem
        Private myEntry As CDefineItem


#End Region

#Region "Properties"
        Public Property Index() As CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As CDefineItem)
                myIndex = value
            End Set
        End Property

        Public Property Entry() As CDefineItem
            Get
                Return myEntry
            End Get
            Set(ByVal value As CDefineItem)
                myEntry = value
            End Set
        End Property

        Public Property ServerGroupName() As CDefineItem
            Get
                Return myServerGroupName
            End Get
            Set(ByVal value As CDefineItem)
                myServerGroupName = value
            End Set
        End Property
        Public Property ServerSelect1() As CDefineItem
            Get
                Return myServerSelect1
            End Get
            Set(ByVal value As CDefineItem)
                myServerSelect1 = value
            End Set
        End Property
        Public Property ServerSelect2() As CDefineItem
            Get
                Return myServerSelect2
            End Get
            Set(ByVal value As CDefineItem)
                myServerSelect2 = value
            End Set
        End Property
        Public Property ServerGroupConnectSetting() As CDefineItem
            Get
                Return myServerGroupConnectSetting
            End Get
            Set(ByVal value As CDefineItem)
                myServerGroupConnectSetting = value
            End Set
        End Property
        Public Property SynchronizedServer() As CDefineItem
            Get
                Return mySynchronizedServer
            End Get
            Set(ByVal value As CDefineItem)
                mySynchronizedServer = value
            End Set
        End Property
        Public Property ServerReconnectSetting() As CServerReconnectSetting
            Get
                Return myServerReconnectSetting
            End Get
            Set(ByVal value As CServerReconnectSetting)
                myServerReconnectSetting = value
            End Set
        End Property


#End Region

#Region "Constructors"
        ''' <summary>
        ''' Every field gets a fresh object here. Copy and Equals call members on each field without
        ''' a check, so a property later set to Nothing makes them throw.
        ''' </summary>
        Public Sub New()
            myIndex = New CDefineItem
            myEntry = New CDefineItem
            myServerGroupName = New CDefineItem
            myServerSelect1 = New CDefineItem
            myServerSelect2 = New CDefineItem
            myServerGroupConnectSetting = New CDefineItem
            mySynchronizedServer = New CDefineItem
            myServerReconnectSetting = New CServerReconnectSetting
        End Sub
#End Region

#Region "Methods"
        Public Function Copy() As CSimpleServerGroupInfo

            Dim NewSimpleServerGroupInfo As CSimpleServerGroupInfo

            ' The eight objects the constructor just made are replaced below: seven by this
            ' instance's items, and one by a new reconnect copy.
            NewSimpleServerGroupInfo = New CSimpleServerGroupInfo

            NewSimpleServerGroupInfo.Index = Me.Index
            NewSimpleServerGroupInfo.Entry = Me.Entry
            NewSimpleServerGroupInfo.ServerGroupName = Me.ServerGroupName
            NewSimpleServerGroupInfo.ServerSelect1 = Me.ServerSelect1
            NewSimpleServerGroupInfo.ServerSelect2 = Me.ServerSelect2
            ' SynchronizedServer is assigned before ServerGroupConnectSetting, which differs from
            ' the field order. Each setter touches only its own field, so the order has no effect.
            NewSimpleServerGroupInfo.SynchronizedServer = Me.SynchronizedServer
            NewSimpleServerGroupInfo.ServerGroupConnectSetting = Me.ServerGroupConnectSetting
            ' CServerReconnectSetting.Copy returns a new object. That object takes this one's
            ' ServerReconnect and IntervalTime items without calling CDefineItem.Copy on them.
            NewSimpleServerGroupInfo.ServerReconnectSetting = Me.ServerReconnectSetting.Copy

            Return NewSimpleServerGroupInfo

        End Function
        Public Function Equals(ByVal objInfo As CSimpleServerGroupInfo) As Boolean

            ' objInfo must not be Nothing, because Index is read from it here first.
            If Me.Index.Equals(objInfo.Index) = False Then
                Return False
            End If

            If Me.Entry.Equals(objInfo.Entry) = False Then
                Return False
            End If

            If Me.ServerGroupName.Equals(objInfo.ServerGroupName) = False Then
                Return False
            End If

            If Me.ServerSelect1.Equals(objInfo.ServerSelect1) = False Then
                Return False
            End If

            If Me.ServerSelect2.Equals(objInfo.ServerSelect2) = False Then
                Return False
            End If

            If Me.SynchronizedServer.Equals(objInfo.SynchronizedServer) = False Then
                Return False
            End If

            If Me.ServerGroupConnectSetting.Equals(objInfo.ServerGroupConnectSetting) = False Then
                Return False
            End If

            ' This is the last check. It delegates to CServerReconnectSetting.Equals, which
            ' compares that object's two items.
            If Me.ServerReconnectSetting.Equals(objInfo.ServerReconnectSetting) = False Then
                Return False
            End If

            Return True
        End Function
#End Region

    End Class
End Namespace
