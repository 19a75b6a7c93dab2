' Adapts the MfpSingleSignOnSetting panel to the same shared method set as CScanServiceSetting,
' but for a single setting, the sign-on lifetime. The control-based methods cast through
' GetControlType and act on the one lifetime control, returning empty or Nothing for any other
' identifier. GetDefaultData instead searches the imported security contexts for the one whose
' service ID is "Printer". InitControl fills the lifetime control from a shared item list, and
' GUIToObject hands the panel's contents back to the device data.
Option Explicit On
Option Infer Off
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    Public Class CSingleSignOnSetting

#Region "Private Method"

        ''' <summary>
        ''' A direct cast; a control of another type throws InvalidCastException, and Nothing fails
        ''' only at the first member access.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpSingleSignOnSetting
            Return CType(objControl, DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpSingleSignOnSetting)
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

            ' Empty by default, so any identifier other than the lifetime returns an empty string.
            Dim strResult As String = ""

            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpSingleSignOnSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                ' The lifetime is the only identifier this panel answers; its stored value comes
                ' from GetValue.
                Case CConst.TypeAdminSetting.ctlSingleSignOnLifeTime
                    strResult = objCtl.ctlSingleSignOnLifeTime.GetValue()
            End Select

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

            Dim strResult As String = ""

            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpSingleSignOnSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSingleSignOnLifeTime
                    ' Returns the displayed text, the GetText counterpart to GetDisplayData.
                    strResult = objCtl.ctlSingleSignOnLifeTime.GetText()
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

            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpSingleSignOnSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSingleSignOnLifeTime
                    Return objCtl.ctlSingleSignOnLifeTime
            End Select

            ' Nothing for every identifier but the lifetime.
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

            ' Stays empty if no context matches, so a device without a "Printer" context reports
            ' an empty default.
            Dim strResult As String = ""

            'Select Case文で処理を分岐
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSingleSignOnLifeTime
                    ' The loop never exits early, so when several contexts match, the last one
                    ' wins; for contexts Printer 60 then Printer 90, the result is "90".
                    For Each InstSecurityContext As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext In objOriginalDeviceAdminSetting.NetworkSetting.SingleSignOnService.SecurityContextList
                        If InstSecurityContext.ServiceID = "Printer" Then
                            ' Convert.ToString turns the lifetime into text so it compares with
                            ' the strings that GetDisplayData returns.
                            strResult = Convert.ToString(InstSecurityContext.LifeTime)
                        End If
                    Next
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

            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpSingleSignOnSetting = GetControlType(objControl)

            'Select Case文で処理を分岐
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSingleSignOnLifeTime
                    ' Only shows the control; it never hides it, and other identifiers are
                    ' ignored.
                    objCtl.ctlSingleSignOnLifeTime.Visible = True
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

            ' Delegates the whole transfer to the panel; the ByRef device data is passed straight
            ' through.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' 画面初期化
        ''' </summary>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)

            Dim objCtl As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpSingleSignOnSetting = GetControlType(objControl)

            'シングルサインオン設定の初期化
            objCtl.ctlSingleSignOnLifeTime.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSingleSignOnLifeTime), _
                                                       Utility.CAdmin.GetSingleSignOnLifeTimeItemList(), _
                                                       objCtl.ToolTip1, _
                                                       objParameterInfo, _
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
                Case CConst.TypeAdminSetting.ctlSingleSignOnLifeTime
            End Select

            Return Nothing

        End Function

    End Class

End Namespace
