' Describes one server entry as index, priority and IP address items, with a Copy and an
' item-by-item Equals that CServerList calls for its nested entry.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    Public Class CServer

        ''' <summary>
        ''' Starts with new items, so Copy and Equals work on an instance before any property is
        ''' set.
        ''' </summary>
        Private myIndex As New Defines.Parameter.CDefineItem
        Private myPriority As New Defines.Parameter.CDefineItem
        Private myIpAddress As New Defines.Parameter.CDefineItem

        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return Me.myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myIndex = value
            End Set
        End Property

        Public Property Priority() As Defines.Parameter.CDefineItem
            Get
                Return Me.myPriority
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myPriority = value
            End Set
        End Property

        Public Property IpAddress() As Defines.Parameter.CDefineItem
            Get
                Return Me.myIpAddress
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myIpAddress = value
            End Set
        End Property

        ''' <summary>
        ''' All three items are assigned directly. CServerList.Copy calls this so that its copy
        ''' holds a distinct CServer object.
        ''' </summary>
        Public Function Copy() As CServer
            Dim objNew As New CServer

            objNew.Index = Index
            objNew.Priority = Priority
            objNew.IpAddress = IpAddress

            Return objNew
        End Function

        ''' <summary>
        ''' Compares Index, then Priority, then IpAddress, returning False at the first mismatch;
        ''' when Index differs, the other two are never compared. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CServer) As Boolean

            If Not Index.Equals(objInfo.Index) Then
                Return False
            End If

            If Not Priority.Equals(objInfo.Priority) Then
                Return False
            End If

            If Not IpAddress.Equals(objInfo.IpAddress) Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
