' Binds the three USB items of CConst.TypeAdminSetting (scan to USB, USB print and USB to box) to
' on/off inputs on an MfpBoxSetting panel and to the UsbList flags of a CDeviceAdminSetting.
' Public methods take the panel as a Control and cast it through GetControlType before choosing
' the input by enum value. InitControl labels each input with the on and off messages from the
' parameter info. The getters read one input, GetDefaultData turns the stored flag into text, and
' GUIToObject lets the panel write its values back. Items outside the three give an empty string,
' Nothing or no change.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace GUI.MdiChild.AdminSetting.Common.Process
    Public Class CBoxSetting

#Region " Field "

#End Region

#Region " Constructor "

#End Region

#Region " Property "

#End Region

#Region " Method "

#Region " Public Method"

        ''' <summary>
        ''' Casts the caller's Control to the USB panel. Any other control type makes CType throw
        ''' InvalidCastException, and Nothing fails at the caller's first member access.
        ''' </summary>
        Private Shared Shadows Function GetControlType(ByVal objControl As Control) As MfpBoxSetting
            Return CType(objControl, MfpBoxSetting)
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' データを取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Starts empty, so an item that is not one of the three USB inputs returns an empty
            ' string.
            Dim strData As String = ""
            Dim objCastControl As MfpBoxSetting = GetControlType(objControl)

            ' Each enum value picks the input of the same name. The other dispatchers in this
            ' class follow the same three-way mapping.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    strData = objCastControl.ctlBoxScanToUsb.GetValue()
                Case CConst.TypeAdminSetting.ctlUsbPrint
                    strData = objCastControl.ctlUsbPrint.GetValue()
                Case CConst.TypeAdminSetting.ctlUsbToBox
                    strData = objCastControl.ctlUsbToBox.GetValue()
            End Select

            Return strData
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' データを取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strData As String = ""
            Dim objCastControl As MfpBoxSetting = GetControlType(objControl)

            ' Reads GetText where GetDisplayData reads GetValue from the same input.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    strData = objCastControl.ctlBoxScanToUsb.GetText()
                Case CConst.TypeAdminSetting.ctlUsbPrint
                    strData = objCastControl.ctlUsbPrint.GetText()
                Case CConst.TypeAdminSetting.ctlUsbToBox
                    strData = objCastControl.ctlUsbToBox.GetText()
            End Select

            Return strData
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' コントロールの取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' Stays Nothing for any item other than the three USB inputs.
            Dim objRtn As Control = Nothing
            Dim objCastControl As MfpBoxSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    objRtn = objCastControl.ctlBoxScanToUsb
                Case CConst.TypeAdminSetting.ctlUsbPrint
                    objRtn = objCastControl.ctlUsbPrint
                Case CConst.TypeAdminSetting.ctlUsbToBox
                    objRtn = objCastControl.ctlUsbToBox
            End Select

            Return objRtn
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' デフォルトデータの取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) As String
            Dim strDefaultData As String = ""

            ' The stored flags are turned into text with ToString(), so the default is returned as
            ' that text, and objControl is not read. For example, if IsScanToUsb is a Boolean set
            ' to True, the result is "True".
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Box.UsbList.IsScanToUsb.ToString()
                Case CConst.TypeAdminSetting.ctlUsbPrint
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Box.UsbList.IsUsbPrint.ToString()
                Case CConst.TypeAdminSetting.ctlUsbToBox
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Box.UsbList.IsUsbToBox.ToString()
            End Select

            Return strDefaultData
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 対象パネルの表示
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' -----------------------------------------------------------------------------
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' Only shows the chosen input; nothing is hidden, and other items change nothing.
            Dim objCastControl As MfpBoxSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    objCastControl.ctlBoxScanToUsb.Visible = True
                Case CConst.TypeAdminSetting.ctlUsbPrint
                    objCastControl.ctlUsbPrint.Visible = True
                Case CConst.TypeAdminSetting.ctlUsbToBox
                    objCastControl.ctlUsbToBox.Visible = True
            End Select
        End Sub


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' GUIの値をインスタンスに適用する
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objDeviceAdminSetting">値を適用するインスタンス</param>
        ''' -----------------------------------------------------------------------------
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' The panel's own GUIToObject does all of the writing back; this wrapper only casts
            ' and passes the ByRef settings reference on.
            Dim objCastControl As MfpBoxSetting = GetControlType(objControl)

            objCastControl.GUIToObject(objDeviceAdminSetting)
        End Sub

#End Region

#Region " Public Method "

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' コントロールの初期化
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objParameterInfo"></param>
        ''' -----------------------------------------------------------------------------
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' All three inputs get the same on and off labels from objParameterInfo, the shared
            ' ToolTip1 and the spread display flag. Unlike the text inputs in CAdminSetting, they
            ' receive no validation definition and no read-only flag.
            Dim objCastControl As MfpBoxSetting = GetControlType(objControl)

            objCastControl.ctlBoxScanToUsb.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlUsbPrint.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlUsbToBox.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 定義チェック処理用項目取得
        ''' </summary>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' Maps each USB item to its validation definition under
            ' DefDevicePermanentSetting_Box.UsbList, naming the same flag that GetDefaultData
            ' reads; for example, ctlUsbPrint maps to UsbList.UsbPrint. Any other item gives
            ' Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    Return Define.Validater.DefDevicePermanentSetting_Box.UsbList.ScanToUsb
                Case CConst.TypeAdminSetting.ctlUsbPrint
                    Return Define.Validater.DefDevicePermanentSetting_Box.UsbList.UsbPrint
                Case CConst.TypeAdminSetting.ctlUsbToBox
                    Return Define.Validater.DefDevicePermanentSetting_Box.UsbList.UsbToBox
                Case Else
                    Return Nothing
            End Select
        End Function

#End Region

#Region " Private Method "

#End Region

#End Region

    End Class
End Namespace
