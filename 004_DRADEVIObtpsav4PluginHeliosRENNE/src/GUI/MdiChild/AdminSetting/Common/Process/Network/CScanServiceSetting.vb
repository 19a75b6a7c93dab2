' Maps each of five scan-service setting identifiers in CConst.TypeAdminSetting onto a child
' control of an MfpScanServiceSetting panel, so generic admin-setting code can read, show or set
' up a field without knowing the panel type. Every public method except GetDefaultData first casts
' the given control through GetControlType, so callers must pass that panel. GetDisplayData and
' GetDisplayValue read the current entry from the control, while GetDefaultData reads the same
' five items from the imported device data instead. InitControl binds each field to its definition
' and the parameter info, and GUIToObject writes the whole panel back into the device data.
Option Explicit On
Option Infer Off
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Holds only shared methods and keeps no state of its own; each call works solely on the
    ''' control and data passed in.
    ''' </summary>
    Public Class CScanServiceSetting

#Region "Private Method"

        ''' <summary>
        ''' A direct cast, so a control of any other type makes CType throw InvalidCastException at
        ''' once; a Nothing control passes the cast and fails only at the first member access in the
        ''' caller.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting
            Return CType(objControl, DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting)
        End Function

#End Region

        ''' <summary>
        ''' 設定値取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String

            ' Starts empty so that an identifier outside the five scan-service items yields an
            ' empty string, not Nothing.
            Dim strResult As String = ""

            ' Cast once and reused by every branch below.
            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                ' Each branch reads the control's stored value through GetValue; GetDisplayValue
                ' is the matching method that reads GetText from the same five controls.
                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    strResult = objCtl.ctlScanServiceEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    strResult = objCtl.ctlScanServiceScannerName.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    strResult = objCtl.ctlScanServicePlaceName.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    strResult = objCtl.ctlScanServiceScannerInfo.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    strResult = objCtl.ctlScanServiceTimeOut.GetValue()
            End Select

            ' Unmatched identifiers fall through with the empty start value.
            Return strResult

        End Function

        ''' <summary>
        ''' 設定値取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String

            ' Same empty fallback as GetDisplayData for identifiers this panel does not own.
            Dim strResult As String = ""

            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                ' Reads the displayed text through GetText, in contrast to the GetValue reads in
                ' GetDisplayData.
                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    strResult = objCtl.ctlScanServiceEnable.GetText()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    strResult = objCtl.ctlScanServiceScannerName.GetText()
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    strResult = objCtl.ctlScanServicePlaceName.GetText()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    strResult = objCtl.ctlScanServiceScannerInfo.GetText()
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    strResult = objCtl.ctlScanServiceTimeOut.GetText()
            End Select

            Return strResult

        End Function

        ''' <summary>
        ''' コントロール取得
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            ' Returns the child control itself, so callers can act on it directly, for example to
            ' focus or style it.
            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    Return objCtl.ctlScanServiceEnable
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    Return objCtl.ctlScanServiceScannerName
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    Return objCtl.ctlScanServicePlaceName
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    Return objCtl.ctlScanServiceScannerInfo
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    Return objCtl.ctlScanServiceTimeOut
            End Select

            ' Reached for any identifier that is not one of the five, so callers can test the
            ' result for Nothing.
            Return Nothing

        End Function

        ''' <summary>
        ''' デフォルト値(初期インポートデータ)を取得する
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting"></param>
        ''' <param name="enmType"></param>
        ''' <param name="objControl"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As System.Windows.Forms.Control) As String

            ' Unlike the other readers, this one never touches objControl; it reads only from the
            ' imported device data.
            Dim strResult As String = ""

            'Select Case文で処理を分岐
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    ' Convert.ToString turns the enable flag into text so all branches return a
                    ' string; for a Boolean this gives "True" or "False".
                    strResult = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebService.ScanService.IsEnable)
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    ' These four fields are assigned without Convert.ToString, so a field holding
                    ' Nothing comes back as Nothing rather than the empty start value.
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WebService.ScanService.ScannerName
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WebService.ScanService.PlaceName
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WebService.ScanService.ScannerInfo
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WebService.ScanService.TimeOut
            End Select

            Return strResult

        End Function

        ''' <summary>
        ''' コントロールの表示
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)

            ' Only ever sets Visible to True for the chosen field; it hides nothing, and an
            ' unknown identifier changes nothing.
            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    objCtl.ctlScanServiceEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    objCtl.ctlScanServiceScannerName.Visible = True
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    objCtl.ctlScanServicePlaceName.Visible = True
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    objCtl.ctlScanServiceScannerInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    objCtl.ctlScanServiceTimeOut.Visible = True
            End Select

        End Sub

        ''' <summary>
        ''' GUI情報を機器情報(CDeviceAdminSetting)に格納する
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            ' Delegates the whole transfer to the panel, which writes every field at once; the
            ' ByRef device data is handed straight through to it.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' 画面初期化
        ''' </summary>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)

            ' Must run before the readers above give meaningful results, since it binds each field
            ' to its definition item and the shared tooltip.
            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting = GetControlType(objControl)

            'スキャンサービス設定の初期化
            objCtl.ctlScanServiceEnable.InitControl(objParameterInfo.ManageOnMessage, _
                                                    objParameterInfo.ManageOffMessage, _
                                                    objCtl.ToolTip1, _
                                                    objParameterInfo, _
                                                    CConst.DoDispValueOnSpread.Yes)
            'スキャナー名の初期化
            objCtl.ctlScanServiceScannerName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServiceScannerName), _
                                                         GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                                         objCtl.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.IsReadOnly.No, _
                                                         CConst.DoDispValueOnSpread.Yes)
            '設置場所の初期化
            objCtl.ctlScanServicePlaceName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServicePlaceName), _
                                                GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                                objCtl.ToolTip1, _
                                                objParameterInfo, _
                                                CConst.IsReadOnly.No, _
                                                CConst.DoDispValueOnSpread.Yes)
            'スキャナーの情報の初期化
            objCtl.ctlScanServiceScannerInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServiceScannerInfo), _
                                            GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                            objCtl.ToolTip1, _
                                            objParameterInfo, _
                                            CConst.IsReadOnly.No, _
                                            CConst.DoDispValueOnSpread.Yes)
            'TimeOut設定の初期化
            objCtl.ctlScanServiceTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServiceTimeOut), _
                                        GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                        objCtl.ToolTip1, _
                                        objParameterInfo, _
                                        CConst.IsReadOnly.No, _
                                        CConst.DoDispValueOnSpread.Yes)

        End Sub

        ''' <summary>
        ''' 定義情報を取得する
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) _
                                                                As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            'Select Case文で処理を分岐
            Select Case enmType
                ' Maps each identifier to its entry in the scan-service definitions; InitControl
                ' feeds these to the four text fields.
                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    Return DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.DefDeviceInfoDetail_WebService.ScanService.Enable
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    Return DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.DefDeviceInfoDetail_WebService.ScanService.ScannerName
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    Return DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.DefDeviceInfoDetail_WebService.ScanService.PlaceName
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    Return DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.DefDeviceInfoDetail_WebService.ScanService.ScannerInfo
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    Return DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.DefDeviceInfoDetail_WebService.ScanService.TimeOut
            End Select

            ' Any identifier outside the five yields Nothing.
            Return Nothing

        End Function

    End Class

End Namespace
