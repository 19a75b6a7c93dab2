' Validates the WebDAV server setting against its definition, and checks the SSL and counter
' password items only when the server is enabled. The current and re-entered passwords are both
' checked against the definition for the new counter password. The new and re-entered values must
' also match each other. Failures go into the shared Validater.ErrorLists, which is cleared on
' entry, and whether it ends up empty decides the result.
#Region " Import Namespace "
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck
#End Region

Namespace Define.Valid.DeviceInfoDetail
    Public Class WebDavServer : Inherits CommonCheck
        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting _
                                     , ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CWebDavServerSetting _
                                     ) As Boolean
            Validater.ErrorLists.Clear()

            If Not chkDefineItem(objCheckObject.Enable, objDefObject.Enable) Then
                setErrorItem(Constant.Fixed.WEBDAVSERVER.Enable)
            End If

            If objCheckObject.IsEnable Then
                If Not chkDefineItem(objCheckObject.Ssl, objDefObject.Ssl) Then
                    setErrorItem(Constant.Fixed.WEBDAVSERVER.SSL)
                End If

                If Not chkDefineItem(objCheckObject.CounterPassword, objDefObject.CounterPassword) Then
                    setErrorItem(Constant.Fixed.WEBDAVSERVER.CounterPassword)
                End If

                ' The current password is checked only when IsInitialPasswordCheck is False, and
                ' it uses the same definition as the new password.
                If Not objCheckObject.IsInitialPasswordCheck Then
                    If Not chkDefineItem(objCheckObject.CurrentCounterPassword, objDefObject.CounterPassword) Then
                        setErrorItem(Constant.Fixed.WEBDAVSERVER.CurrentCounterPassword)
                    End If
                End If

                If Not chkDefineItem(objCheckObject.ReinputPass, objDefObject.CounterPassword) Then
                    setErrorItem(Constant.Fixed.WEBDAVSERVER.CounterPasswordRe)
                End If

                ' A mismatch sets ErrorStatus to CheckPassword and records the CounterPassword
                ' key. That key can therefore appear twice if the definition check above also
                ' failed.
                If Not objCheckObject.CounterPassword.Equals(objCheckObject.ReinputPass) Then
                    Validater.ErrorStatus = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.CheckPassword
                    setErrorItem(Constant.Fixed.WEBDAVSERVER.CounterPassword)
                End If

            End If



            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
