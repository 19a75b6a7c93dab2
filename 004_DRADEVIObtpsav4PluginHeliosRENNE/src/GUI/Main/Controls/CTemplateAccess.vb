' Applies a track or user template to every entry of a collection. The template is the default one
' when auto-apply is on, or else one the user picks in a template list dialog. The chosen V50
' template is converted to the V719 model using the device's mono flag. Selected print, send and
' limit settings are then copied from it onto each entry, and all other fields of the entries stay
' as they were. The templates come from objParameterInfo.FDeviceView.GetTemplate on each call.
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719

Namespace GUI.Main.Controls
Public Class CTemplateAccess
    ''' <summary>
    ''' Each track entry receives the colour and black-and-white print flags and the colour send
    ''' flag. It also receives the total, colour and black-and-white limits with their on flags,
    ''' plus a FunctionLimit from the template.
    ''' </summary>
    Public Shared Sub SelectTrack(ByVal objTrackCollection As DataObjectV719.Device.UserAuth.CTrackInfoCollection, ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal objParameterInfo As CParameterInfo)

        Dim objTemplate = objParameterInfo.FDeviceView.GetTemplate

        Dim objSelectedTrack As DataObjectV719.Device.UserAuth.CTrackInfo = Nothing

        ' With auto-apply, DefaultIndex from TrackTemplateList is used to index
        ' TrackTemplateListV50, so the two lists must line up. For example, DefaultIndex 2 picks
        ' the third V50 template. No dialog is shown in this case.
        If objTemplate.TrackTemplateAutoApply Then
            objSelectedTrack = DataConvertV719.UnityToUnity.V50toV719.UserAuth.CTrack.ConvertItem(objTemplate.TrackTemplateListV50(CInt(objTemplate.TrackTemplateList.DefaultIndex)).Template, Nothing, objDeviceInfo.IsMonoMachine)
        Else

            ' The form is disposed whatever the dialog result, because a form shown with
            ' ShowDialog is not disposed when it closes.
            Dim objFTemplateList As New GUI.Setting.Authentication.Track.Template.FList(objParameterInfo, objDeviceInfo, False)

            If objFTemplateList.ShowDialog() = DialogResult.OK Then
                objSelectedTrack = DataConvertV719.UnityToUnity.V50toV719.UserAuth.CTrack.ConvertItem(objFTemplateList.SelectedTemplateV50.Template, Nothing, objDeviceInfo.IsMonoMachine)
            End If

            objFTemplateList.Dispose()
            objFTemplateList = Nothing
        End If

        ' When no template was obtained, as after a cancelled dialog, the collection is left
        ' untouched.
        If objSelectedTrack Is Nothing Then
            Return
        End If

        ' The same converted template is read for every entry. An empty collection changes
        ' nothing, though the dialog may already have been shown.
        For Each objTrackInfo As DataObjectV719.Device.UserAuth.CTrackInfo In objTrackCollection
            objTrackInfo.TrackSetting.ColorPrint.IsPrint = objSelectedTrack.TrackSetting.ColorPrint.IsPrint
            objTrackInfo.TrackSetting.BwPrint.IsPrint = objSelectedTrack.TrackSetting.BwPrint.IsPrint
            objTrackInfo.TrackSetting.ColorSend.IsSend = objSelectedTrack.TrackSetting.ColorSend.IsSend
            objTrackInfo.TrackSetting.TotalPrint.IsLimitOn = objSelectedTrack.TrackSetting.TotalPrint.IsLimitOn
            objTrackInfo.TrackSetting.TotalPrint.LimitValue = objSelectedTrack.TrackSetting.TotalPrint.LimitValue
            objTrackInfo.TrackSetting.ColorPrint.IsLimitOn = objSelectedTrack.TrackSetting.ColorPrint.IsLimitOn
            objTrackInfo.TrackSetting.ColorPrint.LimitValue = objSelectedTrack.TrackSetting.ColorPrint.LimitValue
            objTrackInfo.TrackSetting.BwPrint.IsLimitOn = objSelectedTrack.TrackSetting.BwPrint.IsLimitOn
            objTrackInfo.TrackSetting.BwPrint.LimitValue = objSelectedTrack.TrackSetting.BwPrint.LimitValue
            ' Unlike the other settings, FunctionLimit is replaced as a whole by the result of the
            ' template's Copy(), called once for each track.
            objTrackInfo.TrackSetting.FunctionLimit = objSelectedTrack.TrackSetting.FunctionLimit.Copy()
        Next
    End Sub


    ''' <summary>
    ''' Works like SelectTrack but for user entries, and also passes oAppOption to the converter.
    ''' FunctionLimit is copied flag by flag instead of being replaced, so any FunctionLimit member
    ''' not assigned below keeps each user's own value.
    ''' </summary>
    Public Shared Sub SelectUser(ByVal objUserCollection As DataObjectV719.Device.UserAuth.CUserInfoCollection, ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal objParameterInfo As CParameterInfo, ByVal oAppOption As psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption)

        Dim objTemplate = objParameterInfo.FDeviceView.GetTemplate

        Dim objSelectedUser As DataObjectV719.Device.UserAuth.CUserInfo = Nothing

        ' As with tracks, DefaultIndex from UserTemplateList indexes UserTemplateListV50, and no
        ' dialog appears when auto-apply is on.
        If objTemplate.UserTemplateAutoApply Then
            objSelectedUser = DataConvertV719.UnityToUnity.V50toV719.UserAuth.CUser.ConvertItem(objTemplate.UserTemplateListV50(CInt(objTemplate.UserTemplateList.DefaultIndex)).Template, Nothing, oAppOption, objDeviceInfo.IsMonoMachine)
        Else

            Dim objFTemplateList As New GUI.Setting.Authentication.User.Template.FList(objParameterInfo, objDeviceInfo, False)

            ' The dialog is shown without an owner form. Anything other than OK leaves
            ' objSelectedUser as Nothing.
            If objFTemplateList.ShowDialog() = DialogResult.OK Then
                objSelectedUser = DataConvertV719.UnityToUnity.V50toV719.UserAuth.CUser.ConvertItem(objFTemplateList.SelectedTemplateV50.Template, Nothing, oAppOption, objDeviceInfo.IsMonoMachine)
            End If

            objFTemplateList.Dispose()
            objFTemplateList = Nothing
        End If

        If objSelectedUser Is Nothing Then
            Return
        End If

        ' Each assignment reads only from the template, so the order of the copies below has no
        ' effect on the result.
        For Each objUserInfo As DataObjectV719.Device.UserAuth.CUserInfo In objUserCollection

            objUserInfo.AuthUserSetting.ColorPrint.IsPrint = objSelectedUser.AuthUserSetting.ColorPrint.IsPrint
            objUserInfo.AuthUserSetting.BwPrint.IsPrint = objSelectedUser.AuthUserSetting.BwPrint.IsPrint
            objUserInfo.AuthUserSetting.ColorSend.IsSend = objSelectedUser.AuthUserSetting.ColorSend.IsSend
            '2023/02/14 SDK対応 ---------------------------------->>>>>>>>>>>>>>>>>>>>>>
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableCopy
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableScan
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableFaxSend
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableBox
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnablePrint
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnablePrintSend
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableScanToUsb
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableWebBrowser
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableUsbRead
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice = objSelectedUser.AuthUserSetting.FunctionLimit.IsEnableAuthDevice
            objUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2 = objSelectedUser.AuthUserSetting.FunctionLimit.EnableCopy2
            objUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2 = objSelectedUser.AuthUserSetting.FunctionLimit.EnableFaxSend2
            objUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2 = objSelectedUser.AuthUserSetting.FunctionLimit.EnablePrint2
            objUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2 = objSelectedUser.AuthUserSetting.FunctionLimit.EnablePrintSend2
            objUserInfo.AuthUserSetting.FunctionLimit.EnableScan2 = objSelectedUser.AuthUserSetting.FunctionLimit.EnableScan2
            objUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput = objSelectedUser.AuthUserSetting.FunctionLimit.EnableAddressManualInput
            objUserInfo.AuthUserSetting.FunctionLimit.EnableFileUpload = objSelectedUser.AuthUserSetting.FunctionLimit.EnableFileUpload
            objUserInfo.AuthUserSetting.FunctionLimit.EnableFileDownload = objSelectedUser.AuthUserSetting.FunctionLimit.EnableFileDownload
            '2023/02/14 SDK対応 ----------------------------------<<<<<<<<<<<<<<<<<<<<<<<
            objUserInfo.AuthUserSetting.TotalPrint.IsLimitOn = objSelectedUser.AuthUserSetting.TotalPrint.IsLimitOn
            objUserInfo.AuthUserSetting.TotalPrint.LimitValue = objSelectedUser.AuthUserSetting.TotalPrint.LimitValue
            objUserInfo.AuthUserSetting.ColorPrint.IsLimitOn = objSelectedUser.AuthUserSetting.ColorPrint.IsLimitOn
            objUserInfo.AuthUserSetting.ColorPrint.LimitValue = objSelectedUser.AuthUserSetting.ColorPrint.LimitValue
            objUserInfo.AuthUserSetting.BwPrint.IsLimitOn = objSelectedUser.AuthUserSetting.BwPrint.IsLimitOn
            objUserInfo.AuthUserSetting.BwPrint.LimitValue = objSelectedUser.AuthUserSetting.BwPrint.LimitValue
        Next
    End Sub

End Class
End Namespace
