' Describes one server entry of a simple server group through nineteen definition items. These
' include three search-base and search-range pairs, the nested verification strength and an
' LdapUser. Copy creates a new instance and replaces every member with its own Copy result. The
' typed Equals checks the same nineteen members in declaration order and returns at the first
' difference. Index and Entry are compared like any other item, so two entries that match in every
' server field but have different Index items are unequal.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Definition items of SimpleServerGroupServerInfo (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CSimpleServerGroupServerInfo
        ''' <summary>
        ''' Index and Entry come before the connection items in both Copy and Equals, so a
        ''' difference here ends a comparison before any server field is examined.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Entry As New CDefineItem
        Public Property TimeOut As New CDefineItem
        Public Property ServerKind As New CDefineItem
        Public Property ServerAddress As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property SearchBase As New CDefineItem
        ''' <summary>
        ''' Each SearchBase item is followed by its SearchRange item, and Copy and Equals keep that
        ''' pairing order.
        ''' </summary>
        Public Property SearchRange As New CDefineItem
        Public Property SearchBase2 As New CDefineItem
        Public Property SearchRange2 As New CDefineItem
        Public Property SearchBase3 As New CDefineItem
        Public Property SearchRange3 As New CDefineItem
        Public Property SearchAttribute As New CDefineItem
        Public Property SslOn As New CDefineItem
        Public Property VerificationStrength As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CVerificationStrength
        Public Property SslPortNo As New CDefineItem
        Public Property AuthenticationMethod As New CDefineItem
        Public Property Referral As New CDefineItem
        Public Property LdapUser As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser

        Public Function Copy() As CSimpleServerGroupServerInfo
            ' The defaults from the initializers are overwritten one by one, with nineteen
            ' assignments in all.
            Dim objCopy As New CSimpleServerGroupServerInfo
            objCopy.Index = Me.Index.Copy()
            objCopy.Entry = Me.Entry.Copy()
            objCopy.TimeOut = Me.TimeOut.Copy()
            objCopy.ServerKind = Me.ServerKind.Copy()
            objCopy.ServerAddress = Me.ServerAddress.Copy()
            objCopy.PortNo = Me.PortNo.Copy()
            objCopy.SearchBase = Me.SearchBase.Copy()
            objCopy.SearchRange = Me.SearchRange.Copy()
            objCopy.SearchBase2 = Me.SearchBase2.Copy()
            objCopy.SearchRange2 = Me.SearchRange2.Copy()
            objCopy.SearchBase3 = Me.SearchBase3.Copy()
            objCopy.SearchRange3 = Me.SearchRange3.Copy()
            objCopy.SearchAttribute = Me.SearchAttribute.Copy()
            objCopy.SslOn = Me.SslOn.Copy()
            objCopy.VerificationStrength = Me.VerificationStrength.Copy()
            objCopy.SslPortNo = Me.SslPortNo.Copy()
            objCopy.AuthenticationMethod = Me.AuthenticationMethod.Copy()
            objCopy.Referral = Me.Referral.Copy()
            objCopy.LdapUser = Me.LdapUser.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: two entries that are equal up to SearchRange3 but have different
        ''' SearchAttribute items pass twelve checks and return False at the thirteenth. The
        ''' argument must not be Nothing, and a call with an Object-typed argument uses the
        ''' inherited Object.Equals.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSimpleServerGroupServerInfo) As Boolean
            If Me.Index.Equals(objInfo.Index) = False Then Return False
            If Me.Entry.Equals(objInfo.Entry) = False Then Return False
            If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
            If Me.ServerKind.Equals(objInfo.ServerKind) = False Then Return False
            If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
            If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
            If Me.SearchBase.Equals(objInfo.SearchBase) = False Then Return False
            If Me.SearchRange.Equals(objInfo.SearchRange) = False Then Return False
            If Me.SearchBase2.Equals(objInfo.SearchBase2) = False Then Return False
            If Me.SearchRange2.Equals(objInfo.SearchRange2) = False Then Return False
            If Me.SearchBase3.Equals(objInfo.SearchBase3) = False Then Return False
            If Me.SearchRange3.Equals(objInfo.SearchRange3) = False Then Return False
            If Me.SearchAttribute.Equals(objInfo.SearchAttribute) = False Then Return False
            If Me.SslOn.Equals(objInfo.SslOn) = False Then Return False
            If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
            If Me.SslPortNo.Equals(objInfo.SslPortNo) = False Then Return False
            If Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) = False Then Return False
            If Me.Referral.Equals(objInfo.Referral) = False Then Return False
            If Me.LdapUser.Equals(objInfo.LdapUser) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
