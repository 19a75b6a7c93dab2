' Connects the nine second-line fax settings on an MfpMultiLineSetting2 control to the device
' admin-setting model, choosing each setting by a CConst.TypeAdminSetting value. Every shared
' method first casts the generic Control with GetControlType and then goes to the matching child
' control: GetDisplayData reads values for the model, GetDisplayValue reads shown text, GetControl
' returns the child itself and VisibleTargetPanel shows it. GetDefaultData reads the matching
' values from an original CDeviceAdminSetting instead. InitControl must run before values are
' read, because it gives each child its definition item, choice list, tooltip and per-device
' limits, most of which come from GetDefineItem. GUIToObject hands the whole write-back to the
' control itself.
Imports DRADEVIO.bt.psa.v4.Common.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Fax
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Fax
    ''' <summary>
    ''' Every member except IsFax2SenderEnable is Shared, so callers use the class without making an
    ''' instance, and no state is kept between calls other than what is written onto definition
    ''' items.
    ''' </summary>
    Public Class CMultiLineSetting2

        ''' <summary>
        ''' These values are held as strings because they are assigned straight to the Max property
        ''' of the NumberOfReceive definition item in GetDefineItem, one per fax market area.
        ''' </summary>
        Const DEF_NUMBEROFRECIVE_15 As String = "15"
        Const DEF_NUMBEROFRECIVE_3 As String = "3"
        Const DEF_NUMBEROFRECIVE_2 As String = "2"
        ''' <summary>
        ''' これが呼ばれる場合は、Controlは必ず本クラスのControl
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <returns></returns>
        Private Shared Function GetControlType(
            ByVal objControl As Control) As MfpMultiLineSetting2

            ' CType on a reference type throws InvalidCastException when the control is any other
            ' type, and it returns Nothing for a Nothing argument, so the caller then fails with
            ' NullReferenceException on the first child access.
            Return CType(objControl, MfpMultiLineSetting2)
        End Function
        ''' <summary>
        ''' ControlからModelにセットする情報を取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overloads Shared Function GetDisplayData(
            ByVal objControl As Control,
            ByVal enmType As CConst.TypeAdminSetting) As String

            ' A TypeAdminSetting value with no Case below falls through, so the caller gets an
            ' empty string and not an error.
            Dim strResult As String = ""
            Dim objCont As MfpMultiLineSetting2 = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    strResult = objCont.ctlLine2Setting.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    strResult = objCont.ctlFaxIdName2.GetValue
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    strResult = objCont.ctlDialType2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    strResult = objCont.ctlNumberOfReceive2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    strResult = objCont.ctlTimeOfReceive2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    ' The sound flag is lowercased here and in GetDefaultData, so the two results
                    ' compare equal whatever case the control or the device gives.
                    strResult = objCont.ctlSoundEnable2nd.GetValue.ToLower()
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    strResult = objCont.ctlFaxIDMulti2.GetValue()
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    strResult = objCont.ctlRingPattern2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    strResult = objCont.ctlPausetime2nd.GetValue()
            End Select

            Return strResult
        End Function

        Public Overloads Shared Function GetDisplayValue(
            ByVal objControl As Control,
            ByVal enmType As CConst.TypeAdminSetting) As String

            ' Unlike GetDisplayData, this reads GetText, so it returns what the user sees, such as
            ' a list caption, rather than the value stored in the model; nothing is lowercased
            ' here.
            Dim strResult As String = ""
            Dim objCont As MfpMultiLineSetting2 = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    strResult = objCont.ctlLine2Setting.GetText
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    strResult = objCont.ctlFaxIdName2.GetText
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    strResult = objCont.ctlDialType2nd.GetText
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    strResult = objCont.ctlNumberOfReceive2nd.GetText
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    strResult = objCont.ctlTimeOfReceive2nd.GetText
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    strResult = objCont.ctlSoundEnable2nd.GetText
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    strResult = objCont.ctlFaxIDMulti2.GetText
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    strResult = objCont.ctlRingPattern2nd.GetText
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    strResult = objCont.ctlPausetime2nd.GetText
            End Select

            Return strResult
        End Function

        Public Overloads Shared Function GetControl(
            ByVal objControl As Control,
            ByVal enmType As CConst.TypeAdminSetting) As Control

            Dim objCont As MfpMultiLineSetting2 = GetControlType(objControl)

            ' Any TypeAdminSetting value outside these nine returns Nothing, so callers must check
            ' for Nothing before they use the result.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    Return objCont.ctlLine2Setting
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    Return objCont.ctlFaxIdName2
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    Return objCont.ctlDialType2nd
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    Return objCont.ctlNumberOfReceive2nd
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    Return objCont.ctlTimeOfReceive2nd
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    Return objCont.ctlSoundEnable2nd
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    Return objCont.ctlFaxIDMulti2
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    Return objCont.ctlRingPattern2nd
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    Return objCont.ctlPausetime2nd
                Case Else
                    Return Nothing
            End Select
        End Function

        Public Overloads Shared Function GetDefaultData(
            ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting,
            ByVal enmType As CConst.TypeAdminSetting,
            ByVal objControl As Control) As String

            ' Every value comes from the original device setting passed in, not from the control,
            ' and objControl is used only in the FaxIdName2 case; an unmatched type returns an
            ' empty string.
            Dim strDefault As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    ' 'パラメーター名:Default2'なのに、秘 文字列 とか格納されているため、
                    ' 'それを解決する手段としてオブジェクトを引数渡しするように対応
                    strDefault = GetControlType(objControl).ctlFaxIdName2.GetDefaultValue(objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2)
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    ' The dial type, receive count, receive time, sound, ring pattern and pause
                    ' time defaults all come from the shared MultiLinesSetting.CircuitParameter
                    ' object.
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.DialType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    ' This is lowercased to match GetDisplayData; a Nothing Enable value would
                    ' throw here.
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable.ToLower
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.RingPattern
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    strDefault = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.Pausetime
            End Select

            Return strDefault
        End Function
        ''' <summary>
        ''' 目的の項目の外枠Panelを表示します。
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType">表示したい項目を指定</param>
        ''' <remarks></remarks>
        Public Overloads Shared Sub VisibleTargetPanel(
            ByVal objControl As Control,
            ByVal enmType As CConst.TypeAdminSetting)

            ' Visible is only ever set to True in this method, so a panel that has been shown
            ' stays visible until other code hides it.
            Dim objCont As MfpMultiLineSetting2 = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    objCont.ctlLine2Setting.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    objCont.ctlFaxIdName2.Visible = True
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    objCont.ctlDialType2nd.Visible = True
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    objCont.ctlNumberOfReceive2nd.Visible = True
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    objCont.ctlTimeOfReceive2nd.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    objCont.ctlSoundEnable2nd.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    objCont.ctlFaxIDMulti2.Visible = True
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    objCont.ctlRingPattern2nd.Visible = True
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    objCont.ctlPausetime2nd.Visible = True
            End Select
        End Sub
        ''' <summary>
        ''' ControlからModelにセットする情報を取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Overloads Shared Sub GUIToObject(
            ByVal objControl As Control,
            ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            Dim objCont As MfpMultiLineSetting2 = GetControlType(objControl)
            ' The control's own GUIToObject writes every field, and the model is passed ByRef, so
            ' that method may replace the object the caller holds.
            objCont.GUIToObject(objDeviceAdminSetting)
        End Sub

        Public Overloads Shared Sub InitControl(
            ByVal objControl As Control,
            ByVal objParameterInfo As CParameterInfo,
            ByVal objDevice As CDevice)

            Dim objCont As MfpMultiLineSetting2 = GetControlType(objControl)

            ' Each child gets the same ToolTip1 and parameter info, and each is set to show its
            ' value on the spread.
            objCont.ctlLine2Setting.InitControl(
                GetDefineItem(CConst.TypeAdminSetting.ctlLine2Setting),
                CAdmin.GetLine2SettingItemList, _
                objCont.ToolTip1,
                objParameterInfo,
                CConst.DoDispValueOnSpread.Yes)

            ' FaxIdName2 has no definition item, which matches GetDefineItem having no case for
            ' it; its choices are built from the sender list of objDevice, not from the original
            ' setting used by GetDefaultData.
            objCont.ctlFaxIdName2.InitControl(
                Nothing,
                CAdmin.GetFaxIdNameItemList(
                    objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList),
                objCont.ToolTip1,
                objParameterInfo,
                CConst.DoDispValueOnSpread.Yes)


            objCont.ctlDialType2nd.InitControl(
                GetDefineItem(CConst.TypeAdminSetting.ctlDialType2nd),
                CAdmin.GetDialType2ndItemList(objDevice),
                objCont.ToolTip1,
                objParameterInfo,
                CConst.DoDispValueOnSpread.Yes)

            ' Because the device is passed, GetDefineItem writes the NumberOfReceive Max before
            ' the control reads it; for example, a Singapore device gets a Max of "3".
            objCont.ctlNumberOfReceive2nd.InitControl(
               GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive2nd, objDevice),
                GUI.UserComponent.PsaInputText.ControlType.ValueArea,
                objCont.ToolTip1,
                objParameterInfo,
                CConst.IsReadOnly.No,
                CConst.DoDispValueOnSpread.Yes)

            ' The device is passed, but GetDefineItem only changes NumberOfReceive, so the Min and
            ' Max for this item are set just below and written onto the returned item before the
            ' control is initialised.
            Dim objTimeOfReceive2Item As CDefineItem
            objTimeOfReceive2Item = GetDefineItem(CConst.TypeAdminSetting.ctlTimeOfReceive2nd, objDevice)
            ' The receive-time range depends on the fax market area. For example, a Macao device
            ' allows 3 to 14 and Poland allows 0 to 8, while any area not listed allows 0 to 45.
            Select Case (objDevice.WhatIsMyFaxMarketArea())
                Case CEnumDefine.FaxMarketAreaType.Macao
                    objTimeOfReceive2Item.Min = "3"
                    objTimeOfReceive2Item.Max = "14"
                Case CEnumDefine.FaxMarketAreaType.Ireland
                    objTimeOfReceive2Item.Min = "4"
                    objTimeOfReceive2Item.Max = "29"
                Case CEnumDefine.FaxMarketAreaType.Poland
                    objTimeOfReceive2Item.Min = "0"
                    objTimeOfReceive2Item.Max = "8"
                Case Else
                    objTimeOfReceive2Item.Min = "0"
                    objTimeOfReceive2Item.Max = "45"
            End Select
            objCont.ctlTimeOfReceive2nd.InitControl(
                objTimeOfReceive2Item,
                GUI.UserComponent.PsaInputText.ControlType.ValueArea,
                objCont.ToolTip1,
                objParameterInfo,
                CConst.IsReadOnly.No,
                CConst.DoDispValueOnSpread.Yes)

            ' The sound toggle takes the set and not-set message texts from the parameter info,
            ' not a definition item.
            objCont.ctlSoundEnable2nd.InitControl(
                objParameterInfo.MsgFuncSetting,
                objParameterInfo.MsgFuncNoSetting,
                objCont.ToolTip1,
                objParameterInfo,
                CConst.DoDispValueOnSpread.Yes)

            objCont.ctlFaxIDMulti2.InitControl(
                GetDefineItem(CConst.TypeAdminSetting.ctlFaxIDMulti2),
                GUI.UserComponent.PsaInputText.ControlType.AdminFaxID,
                objCont.ToolTip1,
                objParameterInfo,
                CConst.IsReadOnly.No,
                CConst.DoDispValueOnSpread.Yes)

            objCont.ctlRingPattern2nd.InitControl(
                GetDefineItem(CConst.TypeAdminSetting.ctlRingPattern2nd),
                CAdmin.GetRingPatternItemList,
                objCont.ToolTip1,
                objParameterInfo,
                CConst.DoDispValueOnSpread.Yes)

            ' The pause-time control is only initialised when both device checks are false, but
            ' the other shared methods still read, show and return ctlPausetime2nd for the other
            ' devices.
            If Not objDevice.IsSparrowDevice AndAlso Not objDevice.IsSparrowBKDevice Then 'S-27364
                objCont.ctlPausetime2nd.InitControl(
                    GetDefineItem(CConst.TypeAdminSetting.ctlPausetime2nd, objDevice),
                    GUI.UserComponent.PsaInputText.ControlType.ValueArea,
                    objCont.ToolTip1,
                    objParameterInfo,
                    CConst.IsReadOnly.No,
                    CConst.DoDispValueOnSpread.Yes)
            End If

        End Sub
        ''' <summary>
        ''' enumにより対象項目のDefineItemを取得するメソッド
        ''' </summary>
        ''' <param name="enmType">判断するenum</param>
        ''' <param name="objDevice"></param>
        ''' <returns>DefineItem</returns>
        ''' <remarks></remarks>
        Private Overloads Shared Function GetDefineItem(
            ByVal enmType As CConst.TypeAdminSetting,
            Optional ByVal objDevice As CDevice = Nothing) As CDefineItem

            ' ctlFaxIdName2 has no case, so it, and any other unlisted value, returns Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.LineSetting.Line2Setting
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.DialType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    ' The Max limit is written on the definition item only when a device is
                    ' passed: Norway (2), Singapore (3) and any other area (15). With no device,
                    ' Max is not touched and keeps whatever value that item holds at the moment
                    ' of the call.
                    If (objDevice IsNot Nothing) Then
                        Select Case (objDevice.WhatIsMyFaxMarketArea())
                            Case CEnumDefine.FaxMarketAreaType.Norway
                                DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2
                            Case CEnumDefine.FaxMarketAreaType.Singapore
                                DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3
                            Case Else
                                DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15
                        End Select
                    End If
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.MultiLinesFaxID
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.RingPattern
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.Pausetime
                Case Else
                    Return Nothing
            End Select
        End Function
        ''' <summary>
        ''' Fax2Senderの設定を有効にできるかを取得
        ''' </summary>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <returns>true:有効 false:無効</returns>
        ''' <remarks></remarks>
        Private Function IsFax2SenderEnable(ByVal objDeviceAdminSetting As CDeviceAdminSetting) As Boolean
            ' The loop does not stop early. ret becomes True if at least one sender in
            ' FaxSenderInfoList has IsEntry set, and it stays False for an empty list.
            Dim ret As Boolean = False
            For Each Sender As CFaxSenderInfo In objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                If (Sender.IsEntry) Then
                    ret = True
                End If
            Next
            ' All three must hold: the device supports a fourth fax line, sender info apportion is
            ' enabled, and Line4Setting is not exactly "ReceiveOnly", which is a case-sensitive
            ' string compare.
            If objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th AndAlso objDeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion AndAlso objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting <> "ReceiveOnly" Then
                ' With the device conditions met, the result is simply whether any sender entry
                ' was found.
                If ret Then Return True Else Return False
            Else
                Return False
            End If
        End Function
    End Class
End Namespace
