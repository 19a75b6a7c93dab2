' Validates FTP client settings against a definition object and returns whether every check
' passed. Valids clears the shared Validater.ErrorLists, then checks Enable, the proxy server
' address and port, the timeout and the port number in that order through chkDefineItem. It
' records each failure with setErrorItem and returns True only if the list is still empty.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    Public Class FtpClient
        Inherits CommonCheck

        ''' <summary>
        ''' All checks run regardless of earlier failures, so several errors can be recorded in one
        ''' call.
        ''' </summary>
        Public Shared Function Valids(ByVal objCheckObject As Device.AdminSetting.Network.CFtpClient, _
                                      ByVal objDefObject As Objects.DeviceInfoDetail.CFtpClient) As Boolean

            ' Clearing first keeps errors from an earlier validation from turning this result
            ' False.
            Validater.ErrorLists.Clear()

            ' Enable
            If chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
                setErrorItem(Constant.Fixed.FTP_CLIENT.Enable)
            End If

            ' [START] Proxy
            If chkDefineItem(objCheckObject.Proxy.ServerAddress, objDefObject.Proxy.ServerAddress) = False Then
                setErrorItem(Constant.Fixed.FTP_CLIENT.Proxy_ServerAddress)
                ' CheckError
            ElseIf String.IsNullOrEmpty(objCheckObject.Proxy.ServerAddress) = False Then
                ' Beginning and the end attached symbol check.(but there is a symbol "_")
                If objCheckObject.Proxy.ServerAddress.StartsWith("-") = True OrElse _
                    objCheckObject.Proxy.ServerAddress.StartsWith("_") = True OrElse _
                    objCheckObject.Proxy.ServerAddress.EndsWith("-") = True OrElse _
                    objCheckObject.Proxy.ServerAddress.EndsWith("_") = True Then
                    ' A leading or trailing - or _ is a FormatPattern error, as in proxy- or
                    ' _proxy, while inner symbols as in my-proxy pass. ErrorStatus is set before
                    ' setErrorItem is called.
                    Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                    setErrorItem(Constant.Fixed.FTP_CLIENT.Proxy_ServerAddress)
                End If
            End If
            If chkDefineItem(objCheckObject.Proxy.PortNo, objDefObject.Proxy.PortNo) = False Then
                setErrorItem(Constant.Fixed.FTP_CLIENT.Proxy_PortNo)
            End If
            ' [END] Proxy

            ' [START] Option
            If chkDefineItem(objCheckObject.TimeOut, objDefObject.TimeOut) = False Then
                setErrorItem(Constant.Fixed.FTP_CLIENT.TimeOut)
            End If
            If chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo) = False Then
                setErrorItem(Constant.Fixed.FTP_CLIENT.PortNo)
            End If
            ' [END] Option


            ' ---------------------------------------------------------------------------
            ' Result Process
            ' ---------------------------------------------------------------------------
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True

        End Function
    End Class
End Namespace
