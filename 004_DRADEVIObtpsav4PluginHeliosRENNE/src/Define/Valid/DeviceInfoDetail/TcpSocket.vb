' Validates a TCP socket network setting against its definition object, one field at a time. Each
' field is compared with chkDefineItem, and each failing field's key is recorded through
' setErrorItem into the shared Validater.ErrorLists. The list is cleared when Valids starts, so
' the Boolean result only says whether this call recorded any failure.
#Region " Import Namespace "
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck
#End Region

Namespace Define.Valid.DeviceInfoDetail

    ''' <summary>
    ''' TCP/IP Socket
    ''' </summary>
    Public Class TcpSocket : Inherits CommonCheck

        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpSocket _
                                    , ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CTcpSocket _
                                    , ByVal objDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice _
                                    ) As Boolean

            ' Clearing first makes the final count reflect this call alone, and callers reading
            ' ErrorLists afterwards see only these items.
            Validater.ErrorLists.Clear()

            If Not chkDefineItem(objCheckObject.Enable, objDefObject.Enable) Then
                setErrorItem(Constant.Fixed.TCP_SOCKET.Enable)
            End If

            ' Port and mode items are checked only when the socket is enabled, but the Enable
            ' value itself is checked either way.
            If objCheckObject.IsEnable Then
                If Not chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo) Then
                    setErrorItem(Constant.Fixed.TCP_SOCKET.PortNo)
                End If

                If Not chkDefineItem(objCheckObject.UserSslTsl, objDefObject.UserSslTsl) Then
                    setErrorItem(Constant.Fixed.TCP_SOCKET.UserSslTsl)
                End If

                If objCheckObject.IsUserSslTsl Then
                    If Not chkDefineItem(objCheckObject.SslPortNo, objDefObject.SslPortNo) Then
                        setErrorItem(Constant.Fixed.TCP_SOCKET.SslPortNo)
                    End If
                End If

                If Not chkDefineItem(objCheckObject.AsciiMode, objDefObject.AsciiMode) Then
                    setErrorItem(Constant.Fixed.TCP_SOCKET.AsciiMode)
                End If

                ' The ASCII port, like the SSL port, is checked only when its mode is on. For
                ' example, with the socket enabled, SSL off and ASCII on, the checks are PortNo,
                ' UserSslTsl, AsciiMode and AsciiModePortNo, and SslPortNo is skipped.
                If objCheckObject.IsAsciiMode Then
                    If Not chkDefineItem(objCheckObject.AsciiModePortNo, objDefObject.AsciiModePortNo) Then
                        setErrorItem(Constant.Fixed.TCP_SOCKET.AsciiModePortNo)
                    End If
                End If
            End If

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
