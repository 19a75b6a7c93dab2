Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth
    ''' <summary>
    ''' Definition items of AuthSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAuthSetting
        Public Property CommonMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CCommonMode
        Public Property AuthMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CAuthMode
        Public Property TrackMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CTrackMode
        Public Property StrengthenAuthSetting As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CStrengthenAuthSetting
        Public Property AuthDataSearch As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CAuthDataSearch
        Public Property PrintEasyAuthentication As New CPrintEasyAuthentication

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
                Public Property SslPortNo As New CDefineItem
                Public Property PortNo As New CDefineItem

                Public Function Copy() As CServerSetting
                    Dim objCopy As New CServerSetting
                    objCopy.TimeOut = Me.TimeOut.Copy()
                    objCopy.ServerAddress = Me.ServerAddress.Copy()
                    objCopy.SearchBase = Me.SearchBase.Copy()
                    objCopy.SearchBase2 = Me.SearchBase2.Copy()
                    objCopy.SearchBase3 = Me.SearchBase3.Copy()
                    objCopy.SearchAttribute = Me.SearchAttribute.Copy()
                    objCopy.SslPortNo = Me.SslPortNo.Copy()
                    objCopy.PortNo = Me.PortNo.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CServerSetting) As Boolean
                    If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
                    If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
                    If Me.SearchBase.Equals(objInfo.SearchBase) = False Then Return False
                    If Me.SearchBase2.Equals(objInfo.SearchBase2) = False Then Return False
                    If Me.SearchBase3.Equals(objInfo.SearchBase3) = False Then Return False
                    If Me.SearchAttribute.Equals(objInfo.SearchAttribute) = False Then Return False
                    If Me.SslPortNo.Equals(objInfo.SslPortNo) = False Then Return False
                    If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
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

        Public Function Copy() As CAuthSetting
            Dim objCopy As New CAuthSetting
            objCopy.CommonMode = Me.CommonMode.Copy()
            objCopy.AuthMode = Me.AuthMode.Copy()
            objCopy.TrackMode = Me.TrackMode.Copy()
            objCopy.StrengthenAuthSetting = Me.StrengthenAuthSetting.Copy()
            objCopy.AuthDataSearch = Me.AuthDataSearch.Copy()
            objCopy.PrintEasyAuthentication = Me.PrintEasyAuthentication.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CAuthSetting) As Boolean
            If Me.CommonMode.Equals(objInfo.CommonMode) = False Then Return False
            If Me.AuthMode.Equals(objInfo.AuthMode) = False Then Return False
            If Me.TrackMode.Equals(objInfo.TrackMode) = False Then Return False
            If Me.StrengthenAuthSetting.Equals(objInfo.StrengthenAuthSetting) = False Then Return False
            If Me.AuthDataSearch.Equals(objInfo.AuthDataSearch) = False Then Return False
            If Me.PrintEasyAuthentication.Equals(objInfo.PrintEasyAuthentication) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
