' Pairs an ArraySize item with a single CServer and reaches into that server through the server's
' own Copy and Equals. CWins in turn nests one of these lists.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    Public Class CServerList

        Private myArraySize As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Holds one CServer object, not a collection, and ArraySize is never read when Server is
        ''' set, copied or compared.
        ''' </summary>
        Private myServer As New CServer

        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myArraySize = value
            End Set
        End Property

        Public Property Server() As CServer
            Get
                Return Me.myServer
            End Get
            Set(ByVal value As CServer)
                Me.myServer = value
            End Set
        End Property

        Public Function Copy() As CServerList
            Dim objNew As New CServerList

            objNew.ArraySize = ArraySize
            ' Going through CServer.Copy gives the copy its own CServer, so replacing an item on
            ' the copy's Server leaves this instance's Server untouched. ArraySize, by contrast,
            ' is assigned directly.
            objNew.Server = Server.Copy

            Return objNew
        End Function

        Public Overloads Function Equals(ByVal objInfo As CServerList) As Boolean

            If Not ArraySize.Equals(objInfo.ArraySize) Then
                Return False
            End If

            ' Server is typed CServer, so this resolves to CServer's typed Equals rather than
            ' Object.Equals. It is reached only when ArraySize already matched.
            If Not Server.Equals(objInfo.Server) Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
