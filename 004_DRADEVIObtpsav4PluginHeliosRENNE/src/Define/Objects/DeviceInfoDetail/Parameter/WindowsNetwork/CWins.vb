' Groups Enable, AutoObtainSetting and NodeType items with a nested CServerList. Copy assigns the
' three items directly but duplicates the list through CServerList.Copy, which in turn copies its
' CServer, so the result owns its own list and server objects. Equals compares in declaration
' order and passes the list comparison down through CServerList.Equals to CServer.Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    Public Class CWins

        Private myEnable As New Defines.Parameter.CDefineItem
        Private myAutoObtainSetting As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Starts as a new CServerList, which itself starts with a new CServer, so
        ''' ServerList.Server is not Nothing on a fresh instance.
        ''' </summary>
        Private myServerList As New CServerList
        Private myNodeType As New Defines.Parameter.CDefineItem

        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Property AutoObtainSetting() As Defines.Parameter.CDefineItem
            Get
                Return Me.myAutoObtainSetting
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAutoObtainSetting = value
            End Set
        End Property

        Public Property ServerList() As CServerList
            Get
                Return Me.myServerList
            End Get
            Set(ByVal value As CServerList)
                Me.myServerList = value
            End Set
        End Property

        Public Property NodeType() As Defines.Parameter.CDefineItem
            Get
                Return Me.myNodeType
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myNodeType = value
            End Set
        End Property

        Public Function Copy() As CWins
            Dim objNew As New CWins

            objNew.Enable = Enable
            objNew.AutoObtainSetting = AutoObtainSetting
            ' Without the Copy call, both instances would share one list, and a later change to
            ' the copy's ServerList.Server would show up in this instance too.
            objNew.ServerList = ServerList.Copy
            objNew.NodeType = NodeType

            Return objNew
        End Function

        Public Overloads Function Equals(ByVal objInfo As CWins) As Boolean

            If Not Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not AutoObtainSetting.Equals(objInfo.AutoObtainSetting) Then
                Return False
            End If

            ' For example, if Enable and AutoObtainSetting match but the nested servers differ
            ' only in Priority, CServer.Equals returns False at its second check, that False
            ' propagates up through CServerList.Equals, and NodeType is never compared.
            If Not ServerList.Equals(objInfo.ServerList) Then
                Return False
            End If

            If Not NodeType.Equals(objInfo.NodeType) Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
