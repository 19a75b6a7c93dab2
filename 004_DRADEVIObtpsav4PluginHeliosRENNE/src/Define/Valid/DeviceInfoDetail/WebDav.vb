' Validates a WebDAV client setting against its definition: the enable flag, the proxy address,
' port and credentials, the timeout, the certificate character set, the HTTP version and the
' certificate verification options. Every check runs with no conditions, and each failure adds its
' key to the shared Validater.ErrorLists through setErrorItem. Valids clears that list on entry
' and returns False whenever it is not empty at the end.
#Region " Import Namespace "
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck
#End Region

Namespace Define.Valid.DeviceInfoDetail
    Public Class WebDav : Inherits CommonCheck
        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWebDavSetting _
                                    , ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CWebDavSetting _
                                    ) As Boolean
            Validater.ErrorLists.Clear()


            If Not chkDefineItem(objCheckObject.Enable, objDefObject.Enable) Then
                setErrorItem(Constant.Fixed.WEBDAV.Enable)
            End If

            If Not chkDefineItem(objCheckObject.Proxy.ServerAddress, objDefObject.Proxy.ServerAddress) Then
                setErrorItem(Constant.Fixed.WEBDAV.Proxy_ServerAddress)
            End If

            ' The proxy address alone also gets a host-name format check with no extra options.
            ' This check runs even when the definition check above has already failed, so one bad
            ' address can add Proxy_ServerAddress twice, and both entries count toward the result.
            If Not checkHostName(objCheckObject.Proxy.ServerAddress, EnumCheckOption.None) Then
                ' ErrorStatus is set to FormatPattern before the item is recorded. It is assigned
                ' only on this path within this method, so a call where the format check passes
                ' leaves Validater.ErrorStatus holding whatever value it had before.
                Validater.ErrorStatus = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.FormatPattern
                setErrorItem(Constant.Fixed.WEBDAV.Proxy_ServerAddress)
            End If

            If Not chkDefineItem(objCheckObject.Proxy.PortNo, objDefObject.Proxy.PortNo) Then
                setErrorItem(Constant.Fixed.WEBDAV.Proxy_PortNo)
            End If

            If Not chkDefineItem(objCheckObject.Proxy.UserName, objDefObject.Proxy.UserName) Then
                setErrorItem(Constant.Fixed.WEBDAV.Proxy_UserName)
            End If

            If Not chkDefineItem(objCheckObject.Proxy.Password, objDefObject.Proxy.Password) Then
                setErrorItem(Constant.Fixed.WEBDAV.Proxy_Password)
            End If

            If Not chkDefineItem(objCheckObject.TimeOut, objDefObject.TimeOut) Then
                setErrorItem(Constant.Fixed.WEBDAV.TimeOut)
            End If

            If Not chkDefineItem(objCheckObject.CertificationCharSet, objDefObject.CertificationCharSet) Then
                setErrorItem(Constant.Fixed.WEBDAV.CertificationCharSet)
            End If

            If Not chkDefineItem(objCheckObject.HTTPVersionSetting, objDefObject.HTTPVersionSetting) Then
                setErrorItem(Constant.Fixed.WEBDAV.HTTPVersionSetting)
            End If

            ' The verification options are read from a nested VerificationStrength object on both
            ' sides, and each one is compared with its matching definition entry.
            If Not chkDefineItem(objCheckObject.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) Then
                setErrorItem(Constant.Fixed.WEBDAV.ExpirationDate)
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.CN, objDefObject.VerificationStrength.CN) Then
                setErrorItem(Constant.Fixed.WEBDAV.CN)
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) Then
                setErrorItem(Constant.Fixed.WEBDAV.KeyDirections)
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) Then
                setErrorItem(Constant.Fixed.WEBDAV.Chain)
            End If

            If Not chkDefineItem(objCheckObject.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) Then
                setErrorItem(Constant.Fixed.WEBDAV.LapseConfirmation)
            End If


            ' Any recorded item makes the result False, and duplicate entries for the same key
            ' count as well.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
