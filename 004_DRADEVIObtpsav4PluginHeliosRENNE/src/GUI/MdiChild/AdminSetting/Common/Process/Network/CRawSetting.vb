' Static helpers that let generic admin-setting screen code read, show, initialise and default the
' six raw-port controls ctlRawPort1 to ctlRawPort6 on an MfpRawSetting panel. Each method casts
' the Control it is given through GetControlType and selects the port control by its
' CConst.TypeAdminSetting item. Item N always maps to control N and to raw-port entry "N" in the
' device settings. Defaults are built by the port control from that entry's enable flag and port
' number. Saving is handed to the panel's GUIToObject. Items that are not raw ports fall through
' each Select Case and give an empty string, Nothing or no action.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    Public Class CRawSetting
        ''' <summary>
        ''' Pnaelのコントロールを取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) As AdminSetting.Network.MfpRawSetting
            ' DirectCast throws InvalidCastException for any control that is not an MfpRawSetting.
            ' A Nothing control comes back as Nothing and fails at the caller's first member
            ' access.
            Return DirectCast(objControl, AdminSetting.Network.MfpRawSetting)
        End Function
        ''' <summary>
        ''' 管理情報表示内容取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Remains empty for items other than the six raw ports.
            Dim aryRet As String = ""
            Dim ctlPnl As AdminSetting.Network.MfpRawSetting = GetControlType(objControl)

            ' The six branches differ only in the port number. Adding a seventh port means adding
            ' a branch here and in every other Select Case in this class.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    aryRet = ctlPnl.ctlRawPort1.GetValue
                Case CConst.TypeAdminSetting.ctlRawPort2
                    aryRet = ctlPnl.ctlRawPort2.GetValue
                Case CConst.TypeAdminSetting.ctlRawPort3
                    aryRet = ctlPnl.ctlRawPort3.GetValue
                Case CConst.TypeAdminSetting.ctlRawPort4
                    aryRet = ctlPnl.ctlRawPort4.GetValue
                Case CConst.TypeAdminSetting.ctlRawPort5
                    aryRet = ctlPnl.ctlRawPort5.GetValue
                Case CConst.TypeAdminSetting.ctlRawPort6
                    aryRet = ctlPnl.ctlRawPort6.GetValue
            End Select

            Return aryRet
        End Function
        ''' <summary>
        ''' 基本情報表示内容取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same default as GetDisplayData: an empty string, never Nothing.
            Dim strRet As String = ""
            Dim ctlPnl As AdminSetting.Network.MfpRawSetting = GetControlType(objControl)

            ' GetText supplies the text shown for the port, while GetDisplayData above uses
            ' GetValue on the same control.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    strRet = ctlPnl.ctlRawPort1.GetText
                Case CConst.TypeAdminSetting.ctlRawPort2
                    strRet = ctlPnl.ctlRawPort2.GetText
                Case CConst.TypeAdminSetting.ctlRawPort3
                    strRet = ctlPnl.ctlRawPort3.GetText
                Case CConst.TypeAdminSetting.ctlRawPort4
                    strRet = ctlPnl.ctlRawPort4.GetText
                Case CConst.TypeAdminSetting.ctlRawPort5
                    strRet = ctlPnl.ctlRawPort5.GetText
                Case CConst.TypeAdminSetting.ctlRawPort6
                    strRet = ctlPnl.ctlRawPort6.GetText
            End Select

            Return strRet
        End Function
        ''' <summary>
        ''' コントロール取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim ctlPnl As AdminSetting.Network.MfpRawSetting = GetControlType(objControl)

            ' Gives back the port control itself for the caller to act on.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    Return ctlPnl.ctlRawPort1
                Case CConst.TypeAdminSetting.ctlRawPort2
                    Return ctlPnl.ctlRawPort2
                Case CConst.TypeAdminSetting.ctlRawPort3
                    Return ctlPnl.ctlRawPort3
                Case CConst.TypeAdminSetting.ctlRawPort4
                    Return ctlPnl.ctlRawPort4
                Case CConst.TypeAdminSetting.ctlRawPort5
                    Return ctlPnl.ctlRawPort5
                Case CConst.TypeAdminSetting.ctlRawPort6
                    Return ctlPnl.ctlRawPort6
            End Select

            ' Reached for any non-raw-port item, so callers must check for Nothing.
            Return Nothing
        End Function
        ''' <summary>
        ''' 画面上にデフォルト値を表示
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            ' Stays empty for items that are not raw ports.
            Dim strRet As String = ""

            ' Unlike the print-service defaults, the string here is composed by the port control's
            ' CreateValueList rather than copied from the settings. objControl is therefore cast
            ' in every branch, and a wrong control type throws here too.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    ' Raw-port entries are looked up by the string keys "1" to "6", which match
                    ' the item number. For example, ctlRawPort3 reads entry "3" twice, once for
                    ' IsEnable and once for PortNo, and passes both to
                    ' ctlRawPort3.CreateValueList.
                    strRet = GetControlType(objControl).ctlRawPort1.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("1").IsEnable, objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("1").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort2
                    strRet = GetControlType(objControl).ctlRawPort2.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("2").IsEnable, objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("2").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort3
                    strRet = GetControlType(objControl).ctlRawPort3.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("3").IsEnable, objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("3").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort4
                    strRet = GetControlType(objControl).ctlRawPort4.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("4").IsEnable, objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("4").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort5
                    strRet = GetControlType(objControl).ctlRawPort5.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("5").IsEnable, objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("5").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort6
                    strRet = GetControlType(objControl).ctlRawPort6.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("6").IsEnable, objOriginalDeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex("6").PortNo)
            End Select
            Return strRet
        End Function
        ''' <summary>
        ''' 対象のコントロールを表示する
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctlPnl As AdminSetting.Network.MfpRawSetting = GetControlType(objControl)

            ' Only makes the chosen port control visible. Nothing is hidden here, and unmatched
            ' items change nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    ctlPnl.ctlRawPort1.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort2
                    ctlPnl.ctlRawPort2.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort3
                    ctlPnl.ctlRawPort3.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort4
                    ctlPnl.ctlRawPort4.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort5
                    ctlPnl.ctlRawPort5.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort6
                    ctlPnl.ctlRawPort6.Visible = True
            End Select
        End Sub
        ''' <summary>
        ''' 画面上のコントロールに入力された値をデータオブジェクトに格納する
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
            Dim ctlPnl As AdminSetting.Network.MfpRawSetting = GetControlType(objControl)

            ' Every port is written back together by the panel. The ByRef settings reference is
            ' handed on unchanged.
            ctlPnl.GUIToObject(objDeviceAdminSetting)
        End Sub
        ''' <summary>
        ''' コントロール初期化
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            Dim ctlPnl As AdminSetting.Network.MfpRawSetting = GetControlType(objControl)

            ' Each port control gets the same set of arguments apart from its own define item.
            ' These are the PortNumber input type, the shared ToolTip1, the plain OnMessage and
            ' OffMessage texts, DoControlEnable.No, a writable field and display on the spread.
            ' The print-service switches use the Manage variants of the message texts instead.
            ctlPnl.ctlRawPort1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort1), UserComponent.PsaInputText.ControlType.PortNumber, ctlPnl.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctlPnl.ctlRawPort2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort2), UserComponent.PsaInputText.ControlType.PortNumber, ctlPnl.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctlPnl.ctlRawPort3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort3), UserComponent.PsaInputText.ControlType.PortNumber, ctlPnl.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctlPnl.ctlRawPort4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort4), UserComponent.PsaInputText.ControlType.PortNumber, ctlPnl.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctlPnl.ctlRawPort5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort5), UserComponent.PsaInputText.ControlType.PortNumber, ctlPnl.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' The sixth port is set up exactly like the first five, so any change to the shared
            ' arguments must be made on all six lines.
            ctlPnl.ctlRawPort6.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort6), UserComponent.PsaInputText.ControlType.PortNumber, ctlPnl.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        End Sub
        ''' <summary>
        ''' 設定項目制御情報分岐 
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Objects.Defines.Parameter.CDefineItem
            ' Every raw-port item returns the same PortInfo.PortNo define item, so all six ports
            ' share one validation rule. A port can only get its own rule by changing its branch
            ' here.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    Return Validater.DefDeviceInfoDetail_RawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort2
                    Return Validater.DefDeviceInfoDetail_RawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort3
                    Return Validater.DefDeviceInfoDetail_RawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort4
                    Return Validater.DefDeviceInfoDetail_RawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort5
                    Return Validater.DefDeviceInfoDetail_RawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort6
                    Return Validater.DefDeviceInfoDetail_RawPort.PortInfoList.PortInfo.PortNo
            End Select
            ' Nothing for items that are not raw ports.
            Return Nothing
        End Function
    End Class
End Namespace
