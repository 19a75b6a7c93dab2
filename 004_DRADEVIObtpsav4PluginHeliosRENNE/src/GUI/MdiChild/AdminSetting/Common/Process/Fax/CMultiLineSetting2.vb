' Static helpers let generic admin-setting code work with the second fax line panel
' (MfpMultiLineSetting2) through a CConst.TypeAdminSetting key instead of naming its controls.
' Each public method casts the passed Control to that panel with GetControlType. It then switches
' on the key to read a stored value, read displayed text, return the control, show it, or read the
' matching original value from a CDeviceAdminSetting. InitControl has to run before the read
' methods give useful results: it fills each control with its definition item from GetDefineItem,
' an item list or message texts, and applies regional ranges for ring count and receive time.
' GUIToObject hands saving to the panel itself.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Fax
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports CDftFax = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.DefDevicePermanentSetting_Fax
Imports CdevCEnum = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine

Namespace GUI.MdiChild.AdminSetting.Common.Process.Fax
    ''' <summary>
    ''' Holds no state of its own; every member except IsFax2SenderEnable is Shared and takes the
    ''' panel as a parameter, so the same panel instance is passed into each call.
    ''' </summary>
    Public Class CMultiLineSetting2

#Region "定数定義"

        ''' <summary>
        ''' Ring-count upper limits kept as strings because GetDefineItem writes them into the
        ''' definition item's Max; 15 is the default, and 3 and 2 are the reduced limits chosen by
        ''' fax market area.
        ''' </summary>
        Private Const DEF_NUMBEROFRECIVE_15 As String = "15"
        Private Const DEF_NUMBEROFRECIVE_3 As String = "3"
        Private Const DEF_NUMBEROFRECIVE_2 As String = "2"

#End Region

#Region "共通デリゲート用メソッド"

        ''' <summary>
        ''' 表示コントロールの種類を判定する
        ''' </summary>
        ''' <param name="objControl">表示判定するコントロール</param>
        ''' <returns>判定結果コントロール</returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpMultiLineSetting2
            ' CType throws InvalidCastException when the control is not an MfpMultiLineSetting2
            ' and passes Nothing through unchanged, so a Nothing panel fails with
            ' NullReferenceException at the first member access in the caller.
            Return CType(objControl, MfpMultiLineSetting2)
        End Function

        '【拡張時影響内容】
        '自動生成メソッド
        '種類追加時は、値を取得する処理を追加する
        ''' <summary>
        ''' 【内部呼出用】指定されたコントロールから保存用の値を取得する
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">コントロールからの取得対象</param>
        ''' <returns>対象に対応する値</returns>
        ''' <remarks>
        ''' 保存用の値として必要な場合は、内部メソッド「GetDefaultData」による
        ''' 初期値も考慮した取得を行う
        ''' </remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Stays empty for keys not handled below, so a key from another panel yields "" rather
            ' than an error.
            Dim strData As String = ""
            Dim ctl As MfpMultiLineSetting2 = GetControlType(objControl)
            Select Case enmType
                'デフォルト値につながる取得方法
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    strData = ctl.ctlLine2Setting.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    strData = ctl.ctlFaxIdName2.GetValue()
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    strData = ctl.ctlDialType2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    strData = ctl.ctlNumberOfReceive2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    strData = ctl.ctlTimeOfReceive2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    ' Lowercased the same way GetDefaultData lowercases the original Enable value
                    ' for this key, so the stored and default strings for ctlSoundEnable2nd share
                    ' one case.
                    strData = ctl.ctlSoundEnable2nd.GetValue().ToLower()
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    strData = ctl.ctlFaxIDMulti2.GetValue()
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    strData = ctl.ctlRingPattern2nd.GetValue()
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    strData = ctl.ctlPausetime2nd.GetValue()
            End Select
            Return strData
        End Function

        ' TASK-100-1, "表示ラベルから値を取得するメソッド追加"
        ''' <summary>
        ''' 【内部呼出用】指定されたラベルから表示中の値を取得する
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">コントロールからの取得対象</param>
        ''' <returns>表示中の値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Unlike GetDisplayData, this reads GetText, the text the control shows, rather than
            ' GetValue, the value that is saved; unknown keys give "".
            Dim strValue As String = ""
            Dim ctl As MfpMultiLineSetting2 = GetControlType(objControl)
            Select Case enmType
                'デフォルト値につながる取得方法
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    strValue = ctl.ctlLine2Setting.GetText()
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    strValue = ctl.ctlFaxIdName2.GetText()
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    strValue = ctl.ctlDialType2nd.GetText()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    strValue = ctl.ctlNumberOfReceive2nd.GetText()
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    strValue = ctl.ctlTimeOfReceive2nd.GetText()
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    strValue = ctl.ctlSoundEnable2nd.GetText()
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    strValue = ctl.ctlFaxIDMulti2.GetText()
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    strValue = ctl.ctlRingPattern2nd.GetText()
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    strValue = ctl.ctlPausetime2nd.GetText()

            End Select
            Return strValue
        End Function

        '【拡張時影響内容】
        '自動生成メソッド
        '種類追加時は、保存用コントロールを返す処理を追加する
        '※保存時に必須となる
        ''' <summary>
        ''' 【内部呼出用】指定されたコントロール種別に応じる保存用コントロールを返す
        ''' </summary>
        ''' <param name="objControl">保存用設定項目を含む、単位操作パネル</param>
        ''' <param name="enmType">値をセットしたい対象</param>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' The cast happens before the switch, so a wrong panel type throws even for keys that
            ' would otherwise return Nothing.
            Dim ctl As MfpMultiLineSetting2 = GetControlType(objControl)
            Select Case enmType
                'デフォルト値につながる取得方法
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    Return ctl.ctlLine2Setting
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    Return ctl.ctlFaxIdName2
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    Return ctl.ctlDialType2nd
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    Return ctl.ctlNumberOfReceive2nd
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    Return ctl.ctlTimeOfReceive2nd
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    Return ctl.ctlSoundEnable2nd
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    Return ctl.ctlFaxIDMulti2
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    Return ctl.ctlRingPattern2nd
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    Return ctl.ctlPausetime2nd
                ' Keys belonging to other panels return Nothing instead of raising an exception,
                ' so callers receive Nothing for them.
                Case Else
                    Return Nothing
            End Select
        End Function

        '【拡張時影響内容】
        '自動生成メソッド
        '種類追加時は、対象を返す処理を追加する
        '※値を保存する場合に必須となる
        ''' <summary>
        ''' 【内部呼出用】指定された単位操作パネル種別に応じる値を返す
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">保持しているオリジナルデータモデルインスタンス</param>
        ''' <param name="enmType">保存用値取得対象</param>
        ''' <param name="objControl">単位操作領域パネル</param>
        ''' <returns>保存用値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            ' Reads from the original model passed in, not from the panel; objControl is used only
            ' by the ctlFaxIdName2 case.
            Dim strData As String = ""
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting()
                Case CConst.TypeAdminSetting.ctlFaxIdName2
                    ' The fax ID name default is worked out by the control itself from
                    ' FaxSender.Default2, so only this case needs the panel cast, and only this
                    ' case throws on a wrong panel type.
                    strData = GetControlType(objControl).ctlFaxIdName2.GetDefaultValue(objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2)
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    ' The dial type, ring count, receive time, sound, ring pattern and pause time
                    ' keys read MultiLinesSetting.CircuitParameter values of the original model
                    ' directly.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.DialType()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive()
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive()
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    ' Lowercased so it lines up with the lowercased value GetDisplayData returns
                    ' for ctlSoundEnable2nd.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable().ToLower()
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.RingPattern()
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.Pausetime()
            End Select
            ' Keys not handled above return "".
            Return strData
        End Function

        '【拡張時影響内容】
        '自動生成メソッド
        '種類追加時は、表示制御を行う処理を追加する
        '※保存時に必須となる
        ''' <summary>
        ''' 【内部呼出用】指定された種別の単位操作パネル内の設定項目に対して表示制御を行う
        ''' </summary>
        ''' <param name="objControl">単位操作領域パネル</param>
        ''' <param name="enmType">表示制御種別</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' Only ever sets Visible to True; nothing here hides a control, and keys outside this
            ' panel change nothing.
            Dim ctl As MfpMultiLineSetting2 = GetControlType(objControl)
            With ctl
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlLine2Setting
                        .ctlLine2Setting.Visible = True
                    Case CConst.TypeAdminSetting.ctlFaxIdName2
                        .ctlFaxIdName2.Visible = True
                    Case CConst.TypeAdminSetting.ctlDialType2nd
                        .ctlDialType2nd.Visible = True
                    Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                        .ctlNumberOfReceive2nd.Visible = True
                    Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                        .ctlTimeOfReceive2nd.Visible = True
                    Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                        .ctlSoundEnable2nd.Visible = True
                    Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                        .ctlFaxIDMulti2.Visible = True
                    Case CConst.TypeAdminSetting.ctlRingPattern2nd
                        .ctlRingPattern2nd.Visible = True
                    Case CConst.TypeAdminSetting.ctlPausetime2nd
                        .ctlPausetime2nd.Visible = True

                End Select
            End With
        End Sub

        ''' <summary>
        ''' GUI要素をコピーする
        ''' </summary>
        ''' <param name="objControl">コピー元の単位操作パネル</param>
        ''' <param name="objDeviceAdminSetting">格納先のオブジェクト</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' The panel writes its own control values into the model; this method adds no mapping
            ' of its own.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub


        ''' <summary>
        ''' コントロールを初期化する
        ''' </summary>
        ''' <param name="objControl">初期化するコントロールを含む単位操作パネル</param>
        ''' <param name="objParameterInfo">パラメータ情報インスタンス</param>
        ''' <param name="objDevice">読み込み済デバイスデータモデルインスタンス</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As CDevice)
            '初期化に必要な情報の取得
            '単位操作パネルの特定
            Dim ctl As MfpMultiLineSetting2 = GetControlType(objControl)
            ' Each control gets a definition item, an item list or value-area type, the panel's
            ' shared ToolTip1 and the parameter info.
            ctl.ctlLine2Setting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlLine2Setting), Utility.CAdmin.GetLine2SettingItemList(), ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Passes Nothing as the definition because GetDefineItem has no case for this key; the
            ' choices come from the sender list of the loaded device objDevice, not from the
            ' original model that GetDefaultData reads.
            ctl.ctlFaxIdName2.InitControl(Nothing, Utility.CAdmin.GetFaxIdNameItemList(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList), ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ctl.ctlDialType2nd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDialType2nd), Utility.CAdmin.GetDialType2ndItemList(objDevice), ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Passing objDevice makes GetDefineItem set the ring-count Max for the device's market
            ' area before the control reads it; for a Canada device the control gets Max "2".
            ctl.ctlNumberOfReceive2nd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive2nd, objDevice), ControlType.ValueArea, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' Min and Max are overwritten on the item GetDefineItem returns, and this happens
            ' before InitControl below reads it, so the control's range follows the device's
            ' market area.
            Dim objTimeOfReceiveDefine As CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlTimeOfReceive2nd, objDevice)
            '自拡張タスク工数管理No.92 Start 22,Jan.2015
            Select Case objDevice.WhatIsMyFaxMarketArea()
                ' Example: a USA device gets the range 3 to 14, Mexico 4 to 29, Kor 0 to 8, and
                ' any other area 0 to 45, all given as strings.
                Case CdevCEnum.FaxMarketAreaType.USA
                    objTimeOfReceiveDefine.Min = "3"
                    objTimeOfReceiveDefine.Max = "14"
                Case CdevCEnum.FaxMarketAreaType.Mexico
                    objTimeOfReceiveDefine.Min = "4"
                    objTimeOfReceiveDefine.Max = "29"
                Case CdevCEnum.FaxMarketAreaType.Kor
                    objTimeOfReceiveDefine.Min = "0"
                    objTimeOfReceiveDefine.Max = "8"
                Case Else
                    objTimeOfReceiveDefine.Min = "0"
                    objTimeOfReceiveDefine.Max = "45"
            End Select
            '自拡張タスク工数管理No.92 End 22,Jan.2015
            ctl.ctlTimeOfReceive2nd.InitControl(objTimeOfReceiveDefine, ControlType.ValueArea, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' Built from the parameter info's MsgFuncSetting and MsgFuncNoSetting texts rather
            ' than from a definition item or item list.
            ctl.ctlSoundEnable2nd.InitControl(objParameterInfo.MsgFuncSetting, objParameterInfo.MsgFuncNoSetting, ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ctl.ctlFaxIDMulti2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFaxIDMulti2), ControlType.AdminFaxID, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctl.ctlRingPattern2nd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRingPattern2nd), Utility.CAdmin.GetRingPatternItemList(), ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' objDevice is passed here too, but GetDefineItem uses the device only for
            ' ctlNumberOfReceive2nd, so the pause time item comes back unchanged.
            ctl.ctlPausetime2nd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPausetime2nd, objDevice), ControlType.ValueArea, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        End Sub

        '【拡張時影響内容】
        '自動生成メソッド
        '種類追加時は、引数によって設定値を返す処理を追加する
        ''' <summary>
        ''' 対象の規定INSTANTを返却する
        ''' </summary>
        ''' <param name="enmType">対象</param>
        ''' <param name="objDevice">判別用デバイス</param>
        ''' <returns>対象パラメータのデータ量規定を返却する</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal objDevice As CDevice = Nothing) As CDefineItem
            ' Maps each key to its definition item under
            ' DefDevicePermanentSetting_Fax.MultiLinesSetting; the optional device matters only
            ' for the ring-count case.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLine2Setting
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.LineSetting.Line2Setting
                Case CConst.TypeAdminSetting.ctlDialType2nd
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.DialType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                    ' Only calls that pass a device change the ring-count limit. Canada caps it at
                    ' 2 rings and VietNam at 3; other regions get 15.
                    If objDevice IsNot Nothing Then
                        Select Case objDevice.WhatIsMyFaxMarketArea()
                            Case CdevCEnum.FaxMarketAreaType.Canada
                                ' Max is set on the shared definition this path returns. Calls
                                ' with no device leave Max at whatever value it already holds.
                                Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2
                            Case CdevCEnum.FaxMarketAreaType.VietNam
                                Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3
                            Case Else
                                Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15
                        End Select
                    End If
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive
                Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable
                Case CConst.TypeAdminSetting.ctlFaxIDMulti2
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.MultiLinesFaxID
                Case CConst.TypeAdminSetting.ctlRingPattern2nd
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.RingPattern
                Case CConst.TypeAdminSetting.ctlPausetime2nd
                    Return Define.Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.Pausetime
                ' ctlFaxIdName2 has no case and lands here with any key outside this panel, which
                ' matches InitControl passing Nothing for the fax ID name.
                Case Else
                    Return Nothing
            End Select
        End Function

#End Region

        ''' <summary>
        ''' Returns True only when at least one sender entry has IsEntry set, the device supports a
        ''' fourth fax line, sender info apportion is enabled, and Line4Setting is not
        ''' "ReceiveOnly"; any other combination gives False.
        ''' </summary>
        Private Function IsFax2SenderEnable(ByVal objDeviceAdminSetting As CDeviceAdminSetting) As Boolean
            Dim bolResult As Boolean = False
            ' The whole list is scanned without stopping at the first entry, and before the device
            ' checks run, so an empty list yields False whatever the other settings are. Example:
            ' with two senders where only the second has IsEntry True, bolResult becomes True on
            ' the second pass.
            For Each objFaxSenderInfo As CFaxSenderInfo In objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                If objFaxSenderInfo.IsEntry Then bolResult = True
            Next
            ' AndAlso stops at the first condition that fails, so later properties are not read
            ' once one check is False; Line4Setting is compared with the literal "ReceiveOnly".
            If objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th AndAlso objDeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion AndAlso objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting <> "ReceiveOnly" Then
                ' With all device conditions met, the result depends only on whether the loop
                ' found a sender entry.
                If bolResult Then
                    Return True
                End If
                Return False
            Else
                Return False
            End If
        End Function

    End Class

End Namespace
