' Validates a device's NTP settings against a definition-file object and reports whether every
' item passed. Valids clears the shared Validater.ErrorLists. It then compares Enable,
' ServerAddress, PortNo, AutoTimeSetting and PollingTime with their definitions through
' chkDefineItem, and records each failure with a Fixed.NTP key. No item here depends on another,
' so all five are always compared, even when Enable is off.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant


Namespace Define.Valid.DeviceInfoDetail


Public Class Ntp
    Inherits CommonCheck

	''' <summary>[MainScreen]端末情報の管理-機器情報取得情報チェック</summary>
	''' <param name="objCheckObject">チェック元データ</param>
    ''' <param name="objDefObject">定義ファイルオブジェクト</param>
	''' <returns>TRUE:OK FALSE:NG</returns>
	Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CNtp, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CNtp) As Boolean

		' Clearing the shared list means errors from a previous check are lost, and the True/False
		' result reflects only this call's items.
		Validater.ErrorLists.Clear()

        If chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
            setErrorItem(Fixed.NTP.Enable)
        End If

        If chkDefineItem(objCheckObject.ServerAddress, objDefObject.ServerAddress) = False Then
            setErrorItem(Fixed.NTP.ServerAddress)
        Else
            If Not String.IsNullOrEmpty(objCheckObject.ServerAddress) Then
                ' Same edge rule as the mail server: "-abc" or "abc_" is a format error, and a
                ' definition failure skips this test, so the address is recorded at most once.
                If objCheckObject.ServerAddress.StartsWith("-") OrElse
                    objCheckObject.ServerAddress.StartsWith("_") OrElse
                    objCheckObject.ServerAddress.EndsWith("-") OrElse
                    objCheckObject.ServerAddress.EndsWith("_") Then
                    Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
                    setErrorItem(Fixed.NTP.ServerAddress)
                End If
            End If
        End If

        If chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo) = False Then
            setErrorItem(Fixed.NTP.PortNo)
        End If

        If chkDefineItem(objCheckObject.AutoTimeSetting, objDefObject.AutoTimeSetting) = False Then
            setErrorItem(Fixed.NTP.AutoTimeSetting)
        End If

        If chkDefineItem(objCheckObject.PollingTime, objDefObject.PollingTime) = False Then
            setErrorItem(Fixed.NTP.PollingTime)
        End If

        If Validater.ErrorLists.Count > 0 Then
            Return False
        End If

        Return True
    End Function

End Class
End Namespace
