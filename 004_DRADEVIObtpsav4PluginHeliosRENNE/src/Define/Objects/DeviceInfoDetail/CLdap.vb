Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of Ldap (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CLdap
        Public Property Enable As New CDefineItem
        Public Property DefaultServer As New CDefineItem
        Public Property ServerList As New CServerList

        ''' <summary>
        ''' Definition items of ServerList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CServerList
            Public Property ArraySize As New CDefineItem
            Public Property Server As New CServer

            ''' <summary>
            ''' Definition items of Server (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CServer
                Public Property Index As New CDefineItem
                Public Property ServerName As New CDefineItem
                Public Property ServerAddress As New CDefineItem
                Public Property SslOn As New CDefineItem
                Public Property PortNo As New CDefineItem
                Public Property SslPortNo As New CDefineItem
                Public Property VerificationStrength As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CVerificationStrength
                Public Property AuthenticationMethod As New CDefineItem
                Public Property ServerAuthenticationMethod As New CDefineItem
                Public Property Referral As New CDefineItem
                Public Property LdapSearch As New CDefineItem
                Public Property TimeOut As New CDefineItem
                Public Property DefaultSearchCondition As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap.CDefaultSearchCondition
                Public Property AuthenticationUserList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap.CAuthenticationUserList
                Public Property SearchBase As New CDefineItem
                Public Property MaxResult As New CDefineItem
                Public Property SearchAttributeAuth As New CSearchAttributeAuth

                ''' <summary>
                ''' Definition items of SearchAttributeAuth (limits read by Validater from the definition file).
                ''' </summary>
                Public Class CSearchAttributeAuth
                    Public Property SearchAttribute As New CDefineItem

                    Public Function Copy() As CSearchAttributeAuth
                        Dim objCopy As New CSearchAttributeAuth
                        objCopy.SearchAttribute = Me.SearchAttribute.Copy()
                        Return objCopy
                    End Function

                    Public Overloads Function Equals(ByVal objInfo As CSearchAttributeAuth) As Boolean
                        If Me.SearchAttribute.Equals(objInfo.SearchAttribute) = False Then Return False
                        Return True
                    End Function
                End Class

                Public Function Copy() As CServer
                    Dim objCopy As New CServer
                    objCopy.Index = Me.Index.Copy()
                    objCopy.ServerName = Me.ServerName.Copy()
                    objCopy.ServerAddress = Me.ServerAddress.Copy()
                    objCopy.SslOn = Me.SslOn.Copy()
                    objCopy.PortNo = Me.PortNo.Copy()
                    objCopy.SslPortNo = Me.SslPortNo.Copy()
                    objCopy.VerificationStrength = Me.VerificationStrength.Copy()
                    objCopy.AuthenticationMethod = Me.AuthenticationMethod.Copy()
                    objCopy.ServerAuthenticationMethod = Me.ServerAuthenticationMethod.Copy()
                    objCopy.Referral = Me.Referral.Copy()
                    objCopy.LdapSearch = Me.LdapSearch.Copy()
                    objCopy.TimeOut = Me.TimeOut.Copy()
                    objCopy.DefaultSearchCondition = Me.DefaultSearchCondition.Copy()
                    objCopy.AuthenticationUserList = Me.AuthenticationUserList.Copy()
                    objCopy.SearchBase = Me.SearchBase.Copy()
                    objCopy.MaxResult = Me.MaxResult.Copy()
                    objCopy.SearchAttributeAuth = Me.SearchAttributeAuth.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CServer) As Boolean
                    If Me.Index.Equals(objInfo.Index) = False Then Return False
                    If Me.ServerName.Equals(objInfo.ServerName) = False Then Return False
                    If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
                    If Me.SslOn.Equals(objInfo.SslOn) = False Then Return False
                    If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
                    If Me.SslPortNo.Equals(objInfo.SslPortNo) = False Then Return False
                    If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
                    If Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) = False Then Return False
                    If Me.ServerAuthenticationMethod.Equals(objInfo.ServerAuthenticationMethod) = False Then Return False
                    If Me.Referral.Equals(objInfo.Referral) = False Then Return False
                    If Me.LdapSearch.Equals(objInfo.LdapSearch) = False Then Return False
                    If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
                    If Me.DefaultSearchCondition.Equals(objInfo.DefaultSearchCondition) = False Then Return False
                    If Me.AuthenticationUserList.Equals(objInfo.AuthenticationUserList) = False Then Return False
                    If Me.SearchBase.Equals(objInfo.SearchBase) = False Then Return False
                    If Me.MaxResult.Equals(objInfo.MaxResult) = False Then Return False
                    If Me.SearchAttributeAuth.Equals(objInfo.SearchAttributeAuth) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CServerList
                Dim objCopy As New CServerList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.Server = Me.Server.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CServerList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.Server.Equals(objInfo.Server) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CLdap
            Dim objCopy As New CLdap
            objCopy.Enable = Me.Enable.Copy()
            objCopy.DefaultServer = Me.DefaultServer.Copy()
            objCopy.ServerList = Me.ServerList.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CLdap) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.DefaultServer.Equals(objInfo.DefaultServer) = False Then Return False
            If Me.ServerList.Equals(objInfo.ServerList) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
