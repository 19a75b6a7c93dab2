' Gathers the fourteen definition items for mail receiving and provides Copy and a typed Equals
' over all of them. The items include nested holders for verification strength, automatic-receive
' checking and mail printing. Copy replaces each default member of a new instance with the source
' member's Copy result. Equals walks the same fourteen members in declaration order and returns at
' the first mismatch. The nested holders take part only through their own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of MailReceive (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CMailReceive
        Public Property Enable As New CDefineItem
        Public Property ServerAddress As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property User As New CDefineItem
        ''' <summary>
        ''' Password is copied and compared like any other item, so two settings that differ only
        ''' here are unequal.
        ''' </summary>
        Public Property Password As New CDefineItem
        Public Property TimeOut As New CDefineItem
        Public Property Apop As New CDefineItem
        Public Property UserSslTsl As New CDefineItem
        Public Property VerificationStrength As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CVerificationStrength
        Public Property SslTslPortNo As New CDefineItem
        Public Property MdnResult As New CDefineItem
        Public Property AutoReceiveCheck As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceive.CAutoReceiveCheck
        Public Property MailReceivePrint As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceive.CMailReceivePrint
        Public Property ReplayMdn As New CDefineItem

        Public Function Copy() As CMailReceive
            ' All fourteen initializer defaults of the new instance are replaced before it is
            ' returned.
            Dim objCopy As New CMailReceive
            objCopy.Enable = Me.Enable.Copy()
            objCopy.ServerAddress = Me.ServerAddress.Copy()
            objCopy.PortNo = Me.PortNo.Copy()
            objCopy.User = Me.User.Copy()
            objCopy.Password = Me.Password.Copy()
            objCopy.TimeOut = Me.TimeOut.Copy()
            objCopy.Apop = Me.Apop.Copy()
            objCopy.UserSslTsl = Me.UserSslTsl.Copy()
            objCopy.VerificationStrength = Me.VerificationStrength.Copy()
            objCopy.SslTslPortNo = Me.SslTslPortNo.Copy()
            objCopy.MdnResult = Me.MdnResult.Copy()
            objCopy.AutoReceiveCheck = Me.AutoReceiveCheck.Copy()
            objCopy.MailReceivePrint = Me.MailReceivePrint.Copy()
            objCopy.ReplayMdn = Me.ReplayMdn.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: settings that differ only in ReplayMdn pass thirteen checks and return False at
        ''' the last one. A call with an Object-typed argument binds to the inherited Object.Equals,
        ''' and a Nothing argument throws at the first member access.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CMailReceive) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
            If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
            If Me.User.Equals(objInfo.User) = False Then Return False
            If Me.Password.Equals(objInfo.Password) = False Then Return False
            If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
            If Me.Apop.Equals(objInfo.Apop) = False Then Return False
            If Me.UserSslTsl.Equals(objInfo.UserSslTsl) = False Then Return False
            If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
            If Me.SslTslPortNo.Equals(objInfo.SslTslPortNo) = False Then Return False
            If Me.MdnResult.Equals(objInfo.MdnResult) = False Then Return False
            If Me.AutoReceiveCheck.Equals(objInfo.AutoReceiveCheck) = False Then Return False
            If Me.MailReceivePrint.Equals(objInfo.MailReceivePrint) = False Then Return False
            If Me.ReplayMdn.Equals(objInfo.ReplayMdn) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
