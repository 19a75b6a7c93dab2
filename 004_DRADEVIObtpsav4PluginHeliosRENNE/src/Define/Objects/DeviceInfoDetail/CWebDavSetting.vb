' Describes the definition items of the WebDAV client group, including a nested proxy group and an
' embedded verification-strength group. Copy and Equals recurse: each composite member hands off
' to its own Copy or Equals, so cloning or comparing the top object walks the whole tree down to
' the CDefineItem leaves. Every member is created by its As New initializer. Because of that, both
' methods can dereference members without Nothing checks, as long as no caller has set a member to
' Nothing.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of WebDavSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CWebDavSetting
        Public Property Enable As New CDefineItem
        ''' <summary>
        ''' The proxy limits form their own nested group, and the outer Copy and Equals pass this
        ''' member to CProxy's methods.
        ''' </summary>
        Public Property Proxy As New CProxy
        Public Property TimeOut As New CDefineItem
        Public Property CertificationCharSet As New CDefineItem
        Public Property HTTPVersionSetting As New CDefineItem
        ''' <summary>
        ''' The web-service group embeds this same type, but each owner gets a separate instance
        ''' from its initializer.
        ''' </summary>
        Public Property VerificationStrength As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CVerificationStrength

        ''' <summary>
        ''' Definition items of Proxy (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CProxy
            Public Property ServerAddress As New CDefineItem
            Public Property PortNo As New CDefineItem
            Public Property UserName As New CDefineItem
            Public Property Password As New CDefineItem

            Public Function Copy() As CProxy
                Dim objCopy As New CProxy
                objCopy.ServerAddress = Me.ServerAddress.Copy()
                objCopy.PortNo = Me.PortNo.Copy()
                objCopy.UserName = Me.UserName.Copy()
                objCopy.Password = Me.Password.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Compares the four proxy items in declaration order and returns False at the first
            ''' mismatch.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CProxy) As Boolean
                If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
                If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
                If Me.UserName.Equals(objInfo.UserName) = False Then Return False
                If Me.Password.Equals(objInfo.Password) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CWebDavSetting
            Dim objCopy As New CWebDavSetting
            objCopy.Enable = Me.Enable.Copy()
            objCopy.Proxy = Me.Proxy.Copy()
            objCopy.TimeOut = Me.TimeOut.Copy()
            objCopy.CertificationCharSet = Me.CertificationCharSet.Copy()
            objCopy.HTTPVersionSetting = Me.HTTPVersionSetting.Copy()
            objCopy.VerificationStrength = Me.VerificationStrength.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Proxy and VerificationStrength are compared through their nested typed overloads, so a
        ''' difference deep inside either group surfaces here as False.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CWebDavSetting) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.Proxy.Equals(objInfo.Proxy) = False Then Return False
            If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
            If Me.CertificationCharSet.Equals(objInfo.CertificationCharSet) = False Then Return False
            If Me.HTTPVersionSetting.Equals(objInfo.HTTPVersionSetting) = False Then Return False
            If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
