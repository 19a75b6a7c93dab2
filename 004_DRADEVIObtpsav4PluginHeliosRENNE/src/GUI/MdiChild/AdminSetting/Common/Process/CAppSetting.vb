' Connects the single application-group item, ctlAppSetting of CConst.TypeAdminSetting, to its
' input on an MfpAppSetting panel and to the group-affiliation list of a CDeviceAdminSetting. Each
' public method casts the panel Control through GetControlType and acts only when the enum value
' is ctlAppSetting. Otherwise it returns an empty string or Nothing, or does nothing. InitControl
' fills the input with choices built from the device's OpenAPI application groups. GetDefaultData
' uses the passed control's Tag as an index to pick which application's group to report.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process
    Public Class CAppSetting

#Region " Field "

#End Region

#Region " Constructor "

#End Region

#Region " Property "

#End Region

#Region " Method "

#Region " Public Method"

        ''' <summary>
        ''' Casts the caller's Control to the application-group panel. Another control type makes
        ''' CType throw InvalidCastException.
        ''' </summary>
        Private Shared Shadows Function GetControlType(ByVal objControl As Control) As MfpAppSetting
            Return CType(objControl, MfpAppSetting)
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
            Dim strData As String = ""
            Dim objCastControl As MfpAppSetting = GetControlType(objControl)

            ' Only ctlAppSetting is served here; GetDisplayValue, GetControl and
            ' VisibleTargetPanel test the same value.
            If (enmType = CConst.TypeAdminSetting.ctlAppSetting) Then
                strData = objCastControl.ctlAppSetting.GetValue()
            End If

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
            Dim objCastControl As MfpAppSetting = GetControlType(objControl)

            If enmType = CConst.TypeAdminSetting.ctlAppSetting Then
                ' Uses GetText where GetDisplayData uses GetValue on the same input.
                strData = objCastControl.ctlAppSetting.GetText()
            End If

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
            Dim objCastControl As MfpAppSetting = GetControlType(objControl)

            If (enmType = CConst.TypeAdminSetting.ctlAppSetting) Then
                Return objCastControl.ctlAppSetting
            End If

            Return Nothing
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
            ' The passed control's Tag selects the row of GroupAffiliationAppList, and that row's
            ' AppGroupIndex becomes the default. For example, a Tag of "2" reads
            ' GroupAffiliationAppList(2).AppGroupIndex. A control with no Tag leaves the result
            ' empty.
            If (enmType = CConst.TypeAdminSetting.ctlAppSetting) Then
                Dim istagNo As Integer = 0
                Dim strConcatenatexxx As String = String.Empty

                If Not objControl.Tag Is Nothing Then
                    Integer.TryParse(objControl.Tag.ToString(), istagNo)
                    ' The index comes from Convert.ToInt32 on the Tag text. The Tag must be an
                    ' integer string within the list's bounds, otherwise the conversion or the
                    ' indexing throws.
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList(Convert.ToInt32(objControl.Tag.ToString())).AppGroupIndex
                End If

            End If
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
            Dim objCastControl As MfpAppSetting = GetControlType(objControl)

            If enmType = CConst.TypeAdminSetting.ctlAppSetting Then
                ' Only shows the input and never hides it.
                objCastControl.ctlAppSetting.Visible = True
            End If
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
            Dim objCastControl As MfpAppSetting = GetControlType(objControl)

            ' The panel's own GUIToObject does all of the writing back; this wrapper only casts
            ' and passes the ByRef settings reference on.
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
                                      ByVal objParameterInfo As CParameterInfo, _
                                      ByVal objDevice As DataObjectV719.CDevice)
            ' CAdmin.GetAppGroupItemList builds the choice list from the device's OpenAPI
            ' application group list, with True as its first argument. The input receives no
            ' validation definition.
            Dim objAppGroupItemList As ArrayList = Utility.CAdmin.GetAppGroupItemList(True, _
                                                                              objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList)
            Dim objCastControl As MfpAppSetting = GetControlType(objControl)
            objCastControl.ctlAppSetting.InitControl(Nothing, objAppGroupItemList, objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 音声の判断
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <returns>判断結果</returns>
        ''' -----------------------------------------------------------------------------
        Private Shared Function IsVoice(ByVal objDevice As DataObjectV719.CDevice) As Boolean
            ' Voice is True only when both the enabled-function bit and the voice-data flag in the
            ' detail info are True. And evaluates both sides, so both paths are read.
            If (objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsVoiceGuidance = True) And _
                (objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.ExtensionFunction.IsVoiceData = True) Then
                Return True
            End If
            Return False
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Openapiアプリの判断
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <returns>判断結果</returns>
        ''' -----------------------------------------------------------------------------
        Private Shared Function IsOpenapiAppli(ByVal objDevice As DataObjectV719.CDevice) As Boolean
            ' True when at least one OpenAPI application entry exists, and False for an empty
            ' list.
            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiApplicationEntryList.Count > 0 Then
                Return True
            End If
            Return False
        End Function

#End Region

#Region " Private Method "

#End Region

#End Region

    End Class
End Namespace
