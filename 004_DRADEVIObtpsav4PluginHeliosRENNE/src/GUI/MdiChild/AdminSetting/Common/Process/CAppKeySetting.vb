' Maps the four application-key items, ctlAppKey1 to ctlAppKey4 of CConst.TypeAdminSetting, to the
' inputs on an MfpAppKeySetting panel and to the ApplicationKey settings in a CDeviceAdminSetting.
' Public methods receive the panel as a Control and cast it through GetControlType. InitControl
' first derives three device capabilities (voice guidance, OpenAPI applications and slide panel)
' with the private Is helpers. It then uses them, together with the web-browser bit and the first
' OpenAPI app list name, to build each key's choice list through CAdmin.GetAppKeyItemList. The
' getters read one key by enum value, GetDefaultData resolves the stored key to text, and
' GUIToObject delegates write-back to the panel.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility


Namespace GUI.MdiChild.AdminSetting.Common.Process
    Public Class CAppKeySetting

#Region " Field "

#End Region

#Region " Constructor "

#End Region

#Region " Property "

#End Region

#Region " Method "

#Region " Public Method"

        ''' <summary>
        ''' Casts the caller's Control to the application-key panel. Any other control type makes
        ''' CType throw InvalidCastException, and Nothing passes through and fails at the caller's
        ''' first member access.
        ''' </summary>
        Private Shared Shadows Function GetControlType(ByVal objControl As Control) As MfpAppKeySetting
            Return CType(objControl, MfpAppKeySetting)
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
            ' Any enum value other than the four keys returns an empty string.
            Dim strData As String = ""
            Dim objCastControl As MfpAppKeySetting = GetControlType(objControl)

            ' The key number in the enum selects the input with the same number. GetDisplayValue,
            ' GetControl and VisibleTargetPanel use the identical mapping.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppKey1
                    strData = objCastControl.ctlAppKey1.GetValue()
                Case CConst.TypeAdminSetting.ctlAppKey2
                    strData = objCastControl.ctlAppKey2.GetValue()
                Case CConst.TypeAdminSetting.ctlAppKey3
                    strData = objCastControl.ctlAppKey3.GetValue()
                Case CConst.TypeAdminSetting.ctlAppKey4
                    strData = objCastControl.ctlAppKey4.GetValue()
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
            ' Uses the same dispatch as GetDisplayData, but reads GetText instead of GetValue from
            ' the selected key input.
            Dim strData As String = ""
            Dim objCastControl As MfpAppKeySetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppKey1
                    strData = objCastControl.ctlAppKey1.GetText()
                Case CConst.TypeAdminSetting.ctlAppKey2
                    strData = objCastControl.ctlAppKey2.GetText()
                Case CConst.TypeAdminSetting.ctlAppKey3
                    strData = objCastControl.ctlAppKey3.GetText()
                Case CConst.TypeAdminSetting.ctlAppKey4
                    strData = objCastControl.ctlAppKey4.GetText()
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
            ' Nothing is returned for items that are not application keys.
            Dim objRtn As Control = Nothing
            Dim objCastControl As MfpAppKeySetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppKey1
                    objRtn = objCastControl.ctlAppKey1
                Case CConst.TypeAdminSetting.ctlAppKey2
                    objRtn = objCastControl.ctlAppKey2
                Case CConst.TypeAdminSetting.ctlAppKey3
                    objRtn = objCastControl.ctlAppKey3
                Case CConst.TypeAdminSetting.ctlAppKey4
                    objRtn = objCastControl.ctlAppKey4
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
            ' Holds the key's ToString() text, which is returned as it is unless it matches the
            ' marker checked below.
            Dim strDefaultData As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppKey1
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.ToString()
                    ' A case-sensitive match on "OpenapiAppliAndIws" returns early with the
                    ' application id stored for the same key number, instead of the key text. For
                    ' example, if Key3.ToString() yields that text, the result is ApplicationId3;
                    ' any other text of Key3 is returned unchanged.
                    If (strDefaultData.Equals("OpenapiAppliAndIws") = True) Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId1
                    End If
                Case CConst.TypeAdminSetting.ctlAppKey2
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.ToString()
                    If (strDefaultData.Equals("OpenapiAppliAndIws") = True) Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId2
                    End If
                Case CConst.TypeAdminSetting.ctlAppKey3
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.ToString()
                    If (strDefaultData.Equals("OpenapiAppliAndIws") = True) Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId3
                    End If
                Case CConst.TypeAdminSetting.ctlAppKey4
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.ToString()
                    If (strDefaultData.Equals("OpenapiAppliAndIws") = True) Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId4
                    End If
            End Select

            ' Reached for key texts that do not match, and for items outside the four keys, where
            ' the value is still empty.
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
            ' Only makes the selected key input visible and never hides any. Other items change
            ' nothing.
            Dim objCastControl As MfpAppKeySetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppKey1
                    objCastControl.ctlAppKey1.Visible = True
                Case CConst.TypeAdminSetting.ctlAppKey2
                    objCastControl.ctlAppKey2.Visible = True
                Case CConst.TypeAdminSetting.ctlAppKey3
                    objCastControl.ctlAppKey3.Visible = True
                Case CConst.TypeAdminSetting.ctlAppKey4
                    objCastControl.ctlAppKey4.Visible = True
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
            Dim objCastControl As MfpAppKeySetting = GetControlType(objControl)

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
                                      ByVal objDevice As CDevice)
            ' The three capability flags are computed once and shared by all four keys.
            Dim mbIsVoice As Boolean = IsVoice(objDevice)
            Dim mbIsOpenapiAppli As Boolean = IsOpenapiAppli(objDevice)
            Dim mbIsSlid As Boolean = IsSlid(objDevice)
            Dim objCastControl As MfpAppKeySetting = GetControlType(objControl)


            ' Each key gets no validation definition and a choice list built from the same
            ' arguments: the web-browser function bit, the voice and OpenAPI flags, the name of
            ' element 0 of OpenapiAppList, the slide-panel flag and the device itself.
            ' OpenapiAppList must hold at least one entry, or indexing element 0 fails before any
            ' key is set up.
            objCastControl.ctlAppKey1.InitControl(Nothing, CAdmin.GetAppKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, mbIsVoice, mbIsOpenapiAppli, _
                                                  objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, mbIsSlid, objDevice), objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlAppKey2.InitControl(Nothing, CAdmin.GetAppKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, mbIsVoice, mbIsOpenapiAppli, _
                                                  objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, mbIsSlid, objDevice), objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlAppKey3.InitControl(Nothing, CAdmin.GetAppKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, mbIsVoice, mbIsOpenapiAppli, _
                                                  objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, mbIsSlid, objDevice), objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlAppKey4.InitControl(Nothing, CAdmin.GetAppKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, mbIsVoice, mbIsOpenapiAppli, _
                                                  objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, mbIsSlid, objDevice), objCastControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 音声の判断
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <returns>判断結果</returns>
        ''' -----------------------------------------------------------------------------
        Private Shared Function IsVoice(ByVal objDevice As CDevice) As Boolean
            ' Voice counts only when the device's enabled-function bit and the voice-data flag in
            ' the detail info are both True. VB's And, unlike AndAlso, evaluates both operands, so
            ' both property paths are read even when the first one is False.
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
        Private Shared Function IsOpenapiAppli(ByVal objDevice As CDevice) As Boolean
            ' True as soon as at least one OpenAPI application entry is registered; an empty list
            ' gives False.
            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiApplicationEntryList.Count > 0 Then
                Return True
            End If
            Return False
        End Function
        ''' <summary>
        ''' Reports whether the device detail info lists slide-panel support. InitControl passes
        ''' this flag to GetAppKeyItemList.
        ''' </summary>
        Private Shared Function IsSlid(ByVal objDevice As CDevice) As Boolean
            If (objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSlidePanel = True) Then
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
