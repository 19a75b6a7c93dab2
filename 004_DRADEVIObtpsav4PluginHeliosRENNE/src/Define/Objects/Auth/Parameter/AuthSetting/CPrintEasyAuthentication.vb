Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Definition items of PrintEasyAuthentication (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CPrintEasyAuthentication
        Public Property ServerSetting As New CServerSetting

        ''' <summary>
        ''' Definition items of ServerSetting (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CServerSetting
            Public Property TimeOut As New CDefineItem
            Public Property ServerAddress As New CDefineItem
            Public Property SearchBase As New CDefineItem
            Public Property SearchBase2 As New CDefineItem
            Public Property SearchBase3 As New CDefineItem
            Public Property SearchAttribute As New CDefineItem
            Public Property SslOn As New CDefineItem
            Public Property VerificationStrength As New CVerificationStrength
            Public Property PortNo As New CDefineItem
            Public Property SslPortNo As New CDefineItem
            Public Property AuthenticationMethod As New CDefineItem
            Public Property LdapUser As New CLdapUser
            Public Property Referral As New CDefineItem
            Public Property SynchronizedServer As New CDefineItem

            ''' <summary>
            ''' Definition items of VerificationStrength (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CVerificationStrength
                Public Property ExpirationDate As New CDefineItem
                Public Property CN As New CDefineItem
                Public Property Chain As New CDefineItem
                Public Property KeyDirections As New CDefineItem
                Public Property LapseConfirmation As New CDefineItem

                Public Function Copy() As CVerificationStrength
                    Dim objCopy As New CVerificationStrength
                    objCopy.ExpirationDate = Me.ExpirationDate.Copy()
                    objCopy.CN = Me.CN.Copy()
                    objCopy.Chain = Me.Chain.Copy()
                    objCopy.KeyDirections = Me.KeyDirections.Copy()
                    objCopy.LapseConfirmation = Me.LapseConfirmation.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CVerificationStrength) As Boolean
                    If Me.ExpirationDate.Equals(objInfo.ExpirationDate) = False Then Return False
                    If Me.CN.Equals(objInfo.CN) = False Then Return False
                    If Me.Chain.Equals(objInfo.Chain) = False Then Return False
                    If Me.KeyDirections.Equals(objInfo.KeyDirections) = False Then Return False
                    If Me.LapseConfirmation.Equals(objInfo.LapseConfirmation) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Definition items of LdapUser (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CLdapUser
                Public Property User As New CDefineItem
                Public Property Password As New CDefineItem
                Public Property DomainName As New CDefineItem

                Public Function Copy() As CLdapUser
                    Dim objCopy As New CLdapUser
                    objCopy.User = Me.User.Copy()
                    objCopy.Password = Me.Password.Copy()
                    objCopy.DomainName = Me.DomainName.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CLdapUser) As Boolean
                    If Me.User.Equals(objInfo.User) = False Then Return False
                    If Me.Password.Equals(objInfo.Password) = False Then Return False
                    If Me.DomainName.Equals(objInfo.DomainName) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CServerSetting
                Dim objCopy As New CServerSetting
                objCopy.TimeOut = Me.TimeOut.Copy()
                objCopy.ServerAddress = Me.ServerAddress.Copy()
                objCopy.SearchBase = Me.SearchBase.Copy()
                objCopy.SearchBase2 = Me.SearchBase2.Copy()
                objCopy.SearchBase3 = Me.SearchBase3.Copy()
                objCopy.SearchAttribute = Me.SearchAttribute.Copy()
                objCopy.SslOn = Me.SslOn.Copy()
                objCopy.VerificationStrength = Me.VerificationStrength.Copy()
                objCopy.PortNo = Me.PortNo.Copy()
                objCopy.SslPortNo = Me.SslPortNo.Copy()
                objCopy.AuthenticationMethod = Me.AuthenticationMethod.Copy()
                objCopy.LdapUser = Me.LdapUser.Copy()
                objCopy.Referral = Me.Referral.Copy()
                objCopy.SynchronizedServer = Me.SynchronizedServer.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CServerSetting) As Boolean
                If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
                If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
                If Me.SearchBase.Equals(objInfo.SearchBase) = False Then Return False
                If Me.SearchBase2.Equals(objInfo.SearchBase2) = False Then Return False
                If Me.SearchBase3.Equals(objInfo.SearchBase3) = False Then Return False
                If Me.SearchAttribute.Equals(objInfo.SearchAttribute) = False Then Return False
                If Me.SslOn.Equals(objInfo.SslOn) = False Then Return False
                If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
                If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
                If Me.SslPortNo.Equals(objInfo.SslPortNo) = False Then Return False
                If Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) = False Then Return False
                If Me.LdapUser.Equals(objInfo.LdapUser) = False Then Return False
                If Me.Referral.Equals(objInfo.Referral) = False Then Return False
                If Me.SynchronizedServer.Equals(objInfo.SynchronizedServer) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CPrintEasyAuthentication
            Dim objCopy As New CPrintEasyAuthentication
            objCopy.ServerSetting = Me.ServerSetting.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CPrintEasyAuthentication) As Boolean
            If Me.ServerSetting.Equals(objInfo.ServerSetting) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
