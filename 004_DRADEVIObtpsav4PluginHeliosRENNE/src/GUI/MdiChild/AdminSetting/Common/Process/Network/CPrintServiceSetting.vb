' Static helpers that let generic admin-setting screen code work with the five print-service items
' on an MfpPrintServiceSetting panel. Callers pass the panel as a plain Control plus a
' CConst.TypeAdminSetting item, and each method casts the panel through GetControlType and then
' picks the matching child control with a Select Case. Shown values come from the child controls,
' defaults come from the original device settings under NetworkSetting.WebService.PrintService,
' and saving is handed to the panel's own GUIToObject, which writes every item at once. Any item
' outside these five falls through each Select Case, so it yields an empty string, Nothing, or no
' action. No state is kept here; the panel holds it all.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    Public Class CPrintServiceSetting
        ''' <summary>
        ''' Pnaelのコントロールを取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) As AdminSetting.Network.MfpPrintServiceSetting
            ' DirectCast throws InvalidCastException when the control is not an
            ' MfpPrintServiceSetting or a type derived from it. A Nothing control passes through
            ' as Nothing, and the caller then fails with NullReferenceException on its first
            ' member access.
            Return DirectCast(objControl, AdminSetting.Network.MfpPrintServiceSetting)
        End Function
        ''' <summary>
        ''' 管理情報表示内容取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Stays empty when enmType is not one of the five print-service items, so callers get
            ' "" and never Nothing from this method.
            Dim aryRet As String = ""
            Dim ctlPnl As AdminSetting.Network.MfpPrintServiceSetting = GetControlType(objControl)

            ' This method reads each child's GetValue, while GetDisplayValue below has the same
            ' branches but reads GetText. A new item must be added to both, and to the other
            ' Select Case blocks, to keep them in step.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    aryRet = ctlPnl.ctlPrintServiceEnable.GetValue
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    aryRet = ctlPnl.ctlPrintServicePrinterName.GetValue
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    aryRet = ctlPnl.ctlPrintServicePlaceName.GetValue
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    aryRet = ctlPnl.ctlPrintServicePrinterInfo.GetValue
                Case CConst.TypeAdminSetting.ctlPrintServiceWsdPrint
                    aryRet = ctlPnl.ctlPrintServiceWsdPrint.GetValue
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
            ' Empty string is the result for any item this class does not handle.
            Dim strRet As String = ""
            Dim ctlPnl As AdminSetting.Network.MfpPrintServiceSetting = GetControlType(objControl)

            ' Item N maps to the child control of the same name, and that control's GetText
            ' supplies the displayed text.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    strRet = ctlPnl.ctlPrintServiceEnable.GetText
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    strRet = ctlPnl.ctlPrintServicePrinterName.GetText
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    strRet = ctlPnl.ctlPrintServicePlaceName.GetText
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    strRet = ctlPnl.ctlPrintServicePrinterInfo.GetText
                Case CConst.TypeAdminSetting.ctlPrintServiceWsdPrint
                    strRet = ctlPnl.ctlPrintServiceWsdPrint.GetText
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
            Dim ctlPnl As AdminSetting.Network.MfpPrintServiceSetting = GetControlType(objControl)

            ' Returns the child control itself so the caller can act on it directly. Unmatched
            ' items reach the final Return Nothing, so callers must check for Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    Return ctlPnl.ctlPrintServiceEnable
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    Return ctlPnl.ctlPrintServicePrinterName
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    Return ctlPnl.ctlPrintServicePlaceName
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    Return ctlPnl.ctlPrintServicePrinterInfo
                Case CConst.TypeAdminSetting.ctlPrintServiceWsdPrint
                    Return ctlPnl.ctlPrintServiceWsdPrint
            End Select

            Return Nothing
        End Function
        ''' <summary>
        '''GUI上にデフォルト値セット
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            ' Unlike the other getters, this one takes its values from the original device
            ' settings object, not from the panel.
            Dim strRet As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    ' The flag goes through Convert.ToString so it comes back as text. The three
                    ' text fields in the next branches are returned exactly as stored.
                    strRet = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebService.PrintService.IsEnable)
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebService.PrintService.PrinterName
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebService.PrintService.PlaceName
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.WebService.PrintService.PrinterInfo
                Case CConst.TypeAdminSetting.ctlPrintServiceWsdPrint
                    strRet = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebService.PrintService.IsWsdPrint)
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
            Dim ctlPnl As AdminSetting.Network.MfpPrintServiceSetting = GetControlType(objControl)

            ' Only ever sets Visible to True. No control is hidden here, so hiding the other items
            ' is left to the caller.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    ctlPnl.ctlPrintServiceEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    ctlPnl.ctlPrintServicePrinterName.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    ctlPnl.ctlPrintServicePlaceName.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    ctlPnl.ctlPrintServicePrinterInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServiceWsdPrint
                    ctlPnl.ctlPrintServiceWsdPrint.Visible = True
            End Select
        End Sub
        ''' <summary>
        ''' 画面上のコントロールに入力された値をデータオブジェクトに格納する
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
            Dim ctlPnl As AdminSetting.Network.MfpPrintServiceSetting = GetControlType(objControl)

            ' enmType plays no part here: the panel writes all its items into the settings object
            ' in one call, and the ByRef reference is passed straight on.
            ctlPnl.GUIToObject(objDeviceAdminSetting)
        End Sub
        ''' <summary>
        ''' コントロール初期化
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            Dim ctlPnl As AdminSetting.Network.MfpPrintServiceSetting = GetControlType(objControl)

            ' The enable switch and the WSD-print switch are set up from the ManageOnMessage and
            ' ManageOffMessage texts and get no define item. The three text fields get a define
            ' item, the ValueArea input type and are writable. All five share the panel's ToolTip1
            ' and show their value on the spread.
            ctlPnl.ctlPrintServiceEnable.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, ctlPnl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The define item from GetDefineItem carries the Validater rule for this field into
            ' the input control.
            ctlPnl.ctlPrintServicePrinterName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPrintServicePrinterName), UserComponent.PsaInputText.ControlType.ValueArea, ctlPnl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctlPnl.ctlPrintServicePlaceName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPrintServicePlaceName), UserComponent.PsaInputText.ControlType.ValueArea, ctlPnl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctlPnl.ctlPrintServicePrinterInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPrintServicePrinterInfo), UserComponent.PsaInputText.ControlType.ValueArea, ctlPnl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctlPnl.ctlPrintServiceWsdPrint.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, ctlPnl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub
        ''' <summary>
        ''' 設定項目制御情報分岐 
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Objects.Defines.Parameter.CDefineItem
            ' Maps each print-service item to its CDefineItem under
            ' Validater.DefDeviceInfoDetail_WebService.PrintService, one entry per item.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    Return Validater.DefDeviceInfoDetail_WebService.PrintService.Enable
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    Return Validater.DefDeviceInfoDetail_WebService.PrintService.PrinterName
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    Return Validater.DefDeviceInfoDetail_WebService.PrintService.PlaceName
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    Return Validater.DefDeviceInfoDetail_WebService.PrintService.PrinterInfo
                Case CConst.TypeAdminSetting.ctlPrintServiceWsdPrint
                    Return Validater.DefDeviceInfoDetail_WebService.PrintService.WsdPrint
            End Select
            ' Nothing for any item outside the print-service set.
            Return Nothing
        End Function
    End Class
End Namespace
