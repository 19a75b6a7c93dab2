' Connects generic admin-setting code to the single DPWS extension enable control on a
' MfpDpwsExtensionSetting panel. The methods are Shared and stateless: each narrows the parent
' control through GetControlType and, when a CConst.TypeAdminSetting value is passed, acts only
' for ctlDpwsExtensionEnable. Any other value leads to an empty string, Nothing or no change. The
' screen's current value and text come from the control, the starting value comes from the
' device's original admin setting, and writing the screen back into a setting object is delegated
' to the panel's own GUIToObject.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.NetworkUSBPort
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
Public Class CDpwsExtensionSetting

#Region "Const"


#End Region

#Region "           Private Method  -  GetControlType()"

    ''' <summary>
    ''' An implicit conversion narrows the parent to MfpDpwsExtensionSetting. A control of a
    ''' different type throws InvalidCastException here, while Nothing passes through and fails at
    ''' the caller's first member access.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpDpwsExtensionSetting
        Return objControl
    End Function

#End Region
#Region "           Public Method   -  GetDisplayData()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     GUI表示データの取得を行う
    ''' </summary>
    ''' <param name="objControl">操作対象の親コントロール</param>
    ''' <param name="enmType">処理を行うコントロールの種類</param>
    ''' <returns>GUI表示情報</returns>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Left empty for any type except the DPWS extension enable control, so the caller cannot
        ' tell an unmatched type from an empty value.
        Dim strDisplayData As String = ""
        Dim objMfpSetting As MfpDpwsExtensionSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlDpwsExtensionEnable Then
            ' Uses GetValue; GetDisplayValue uses GetText on the same control, and that call is
            ' the only difference between the two methods.
            strDisplayData = objMfpSetting.ctlDpwsExtensionEnable.GetValue()
        End If
        Return strDisplayData
    End Function

#End Region

#Region "           Public Method   -  GetDisplayValue()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     GUI表示情報の取得を行う
    ''' </summary>
    ''' <param name="objControl">操作対象の親コントロール</param>
    ''' <param name="enmType">処理を行うコントロールの種類</param>
    ''' <returns>GUI表示情報</returns>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Same one-type dispatch as GetDisplayData, returning the control's GetText result, or an
        ' empty string for any other type.
        Dim strDisplayValue As String = ""
        Dim objMfpSetting As MfpDpwsExtensionSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlDpwsExtensionEnable Then
            strDisplayValue = objMfpSetting.ctlDpwsExtensionEnable.GetText()
        End If
        Return strDisplayValue
    End Function

#End Region

#Region "           Public Method   -  GetControl()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     コントロールオブジェクト情報の取得を行う
    ''' </summary>
    ''' <param name="objControl">操作対象の親コントロール</param>
    ''' <param name="enmType">処理を行うコントロールの種類</param>
    ''' <returns>コントロールオブジェクト</returns>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        Dim objMfpSetting As MfpDpwsExtensionSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlDpwsExtensionEnable Then
            ' Gives the control object itself to callers that work on it directly; any other type
            ' returns Nothing, which callers must check for.
            Return objMfpSetting.ctlDpwsExtensionEnable
        End If
        Return Nothing
    End Function

#End Region

#Region "           Public Method   -  GetDefaultData()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     初期表示データの取得を行う
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">情報設定対象の管理者設定情報</param>
    ''' <param name="enmType">処理を行うコントロールの種類</param>
    ''' <param name="objControl">操作対象のコントロール</param>
    ''' <returns>初期表示情報</returns>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
        ' The starting value is taken from the original device admin setting, not from the screen,
        ' and objControl is ignored, so even Nothing may be passed.
        Dim strDefault As String = ""
        If enmType = CConst.TypeAdminSetting.ctlDpwsExtensionEnable Then
            ' Read from NetworkSetting.WebService.DpwsExtensionSetting.IsEnable and converted by
            ' Convert.ToString; a Boolean False, for example, becomes "False".
            strDefault = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.IsEnable)
        End If
        Return strDefault
    End Function

#End Region

#Region "           Public Method   -  VisibleTargetPanel()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     コントロールをVisibleにする
    ''' </summary>
    ''' <param name="objControl">操作対象の親コントロール</param>
    ''' <param name="enmType">処理を行うコントロールの種類</param>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Overloads Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objMfpSetting As MfpDpwsExtensionSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlDpwsExtensionEnable Then
            ' Sets Visible to True and nothing else; no method here sets it back to False, and any
            ' other type is ignored.
            objMfpSetting.ctlDpwsExtensionEnable.Visible = True
        End If
    End Sub

#End Region

#Region "           Public Method   -  GUIToObject()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     現在の画面の情報をオブジェクトに設定する
    ''' </summary>
    ''' <param name="objControl">操作対象の親コントロール</param>
    ''' <param name="objDeviceAdminSetting">設定対象の管理者設定情報</param>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Overloads Shared Sub GUIToObject(ByVal objControl As Control, _
                                        ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' The panel's own GUIToObject does all the writing; this wrapper only narrows the control
        ' and forwards the setting by reference.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub

#End Region

#Region "           Public Method   -  InitControl()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     コントロールの初期表示処理
    ''' </summary>
    ''' <param name="objControl">操作対象の親コントロール</param>
    ''' <param name="objParameterInfo">パラメータ情報</param>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Overloads Shared Sub InitControl(ByVal objControl As Control, _
                                            ByVal objParameterInfo As CParameterInfo)
        Dim objMfpSetting As MfpDpwsExtensionSetting = GetControlType(objControl)
        ' Runs without a type check, so the enable control is always initialised. Its states are
        ' labelled with DoUseMessage and DoNotUseMessage from the parameter info, it shares the
        ' panel's ToolTip1, and its value is shown on the spread.
        objMfpSetting.ctlDpwsExtensionEnable.InitControl(objParameterInfo.DoUseMessage, _
                                                      objParameterInfo.DoNotUseMessage, objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
    End Sub
#End Region

#Region "           Private Method   -  GetDefineItem()"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' [機能]
    '''     パラメータからDefineの値を取得する
    ''' </summary>
    ''' <param name="enmType">処理を行うコントロールの種類</param>
    ''' <returns>Defineのパラメータ</returns>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
        ' Gives the WebService DpwsExtensionSetting.Enable define item for the enable type and
        ' Nothing for every other type.
        If enmType = CConst.TypeAdminSetting.ctlDpwsExtensionEnable Then
            Return DefDeviceInfoDetail_WebService.DpwsExtensionSetting.Enable
        End If
        Return Nothing
    End Function
#End Region

End Class
End Namespace
