' Bundles four nested settings objects: an Active Directory ticket, an authentication server info
' list, a function limit and a CServerReconnectSetting. The constructor creates all four, so each
' getter is non-null on a new instance. Copy calls every nested object's own Copy. Equals
' delegates to every nested object's Equals in the same order. A change to what those classes copy
' or compare therefore carries straight into this class.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    Public Class CServerSetting

#Region "Fields"

        Private myActiveDirectoryTicket As CActiveDirectoryTicket
        Private myAuthenticationServerInfoList As CAuthenticationServerInfoList
        Private myFunctionLimit As CFunctionLimit
        Private myServerReconnectSetting As CServerReconnectSetting

#End Region

#Region "Constructors"

        ''' <summary>
        ''' Creating all four objects here is what lets Copy and Equals call into them without a
        ''' Nothing check. A caller that sets a property to Nothing will make both methods throw.
        ''' </summary>
        Public Sub New()

            myActiveDirectoryTicket = New CActiveDirectoryTicket
            myAuthenticationServerInfoList = New CAuthenticationServerInfoList
            myFunctionLimit = New CFunctionLimit
            myServerReconnectSetting = New CServerReconnectSetting

        End Sub

#End Region

#Region "Properties"

        Public Property ActiveDirectoryTicket() As CActiveDirectoryTicket
            Get
                Return myActiveDirectoryTicket
            End Get

            Set(ByVal Value As CActiveDirectoryTicket)
                myActiveDirectoryTicket = Value
            End Set
        End Property

        Public Property AuthenticationServerInfoList() As CAuthenticationServerInfoList
            Get
                Return myAuthenticationServerInfoList
            End Get

            Set(ByVal Value As CAuthenticationServerInfoList)
                myAuthenticationServerInfoList = Value
            End Set
        End Property

        Public Property FunctionLimit() As CFunctionLimit
            Get
                Return myFunctionLimit
            End Get

            Set(ByVal Value As CFunctionLimit)
                myFunctionLimit = Value
            End Set
        End Property

        Public Property ServerReconnectSetting() As CServerReconnectSetting
            Get
                Return myServerReconnectSetting
            End Get
            Set(ByVal Value As CServerReconnectSetting)
                myServerReconnectSetting = Value
            End Set
        End Property


#End Region

#Region "Methods"

        Public Function Copy() As CServerSetting

            Dim NewServerSetting As CServerSetting

            NewServerSetting = New CServerSetting

            ' Each nested object builds its own copy. For ServerReconnectSetting, that copy is
            ' given the same two items, as CServerReconnectSetting.Copy shows.
            NewServerSetting.ActiveDirectoryTicket = Me.ActiveDirectoryTicket.Copy
            NewServerSetting.AuthenticationServerInfoList = Me.AuthenticationServerInfoList.Copy
            NewServerSetting.FunctionLimit = Me.FunctionLimit.Copy
            NewServerSetting.ServerReconnectSetting = Me.ServerReconnectSetting.Copy

            Return NewServerSetting
        End Function

        Public Function Equals(ByVal objInfo As CServerSetting) As Boolean


            ' The ticket is compared first. A Nothing objInfo throws on this line.
            If Me.ActiveDirectoryTicket.Equals(objInfo.ActiveDirectoryTicket) = False Then
                Return False
            End If

            If Me.AuthenticationServerInfoList.Equals(objInfo.AuthenticationServerInfoList) = False Then
                Return False
            End If

            If Me.FunctionLimit.Equals(objInfo.FunctionLimit) = False Then
                Return False
            End If

            ' The reconnect comparison runs last and goes through CServerReconnectSetting.Equals,
            ' which checks ServerReconnect and then IntervalTime.
            If Me.ServerReconnectSetting.Equals(objInfo.ServerReconnectSetting) = False Then
                Return False
            End If

            Return True

        End Function


#End Region

    End Class

End Namespace
