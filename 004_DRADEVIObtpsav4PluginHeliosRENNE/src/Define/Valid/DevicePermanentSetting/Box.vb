' Validates the USB-related box settings by checking ScanToUsb, UsbToBox and UsbPrint in UsbList
' against the matching entries of the definition object. Each failure is recorded through
' setErrorItem into the shared Validater.ErrorLists, which is cleared first. Valid returns True
' only when no failure was recorded.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
''' <summary>
'''  入力チェッククラス
''' </summary>
''' <remarks></remarks>
Namespace Define.Valid.DevicePermanentSetting

    ''' <summary>
    ''' Unlike the other validators here, the entry point of this class is named Valid, not Valids.
    ''' </summary>
    Public Class Box
        Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck

        ''' <summary>
        ''' 入力チェック
        ''' </summary>
        ''' <param name="objCheckObject">チェック値</param>
        ''' <param name="objDefObject">チェック定義</param>
        ''' <remarks>入力項目チェックを行う</remarks>
        Public Shared Function Valid(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBox, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.CBox) As Boolean

            'エラー項目クリア
            Validater.ErrorLists.Clear()

            'USB
            'USB→BOXフォルダー登録
            If Not chkDefineItem(objCheckObject.UsbList.ScanToUsb, objDefObject.UsbList.ScanToUsb) Then
                ' Both objects must carry a UsbList, since its members are read directly. Each of
                ' the three checks runs independently, so all failing fields are reported
                ' together.
                setErrorItem(Fixed.BOX.BoxScanToUsb)
            End If

            'USBフォルダー→BOX登録
            If Not chkDefineItem(objCheckObject.UsbList.UsbToBox, objDefObject.UsbList.UsbToBox) Then
                setErrorItem(Fixed.BOX.UsbToBox)
            End If
            '外部メディア印刷
            If Not chkDefineItem(objCheckObject.UsbList.UsbPrint, objDefObject.UsbList.UsbPrint) Then
                setErrorItem(Fixed.BOX.UsbPrint)
            End If

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
