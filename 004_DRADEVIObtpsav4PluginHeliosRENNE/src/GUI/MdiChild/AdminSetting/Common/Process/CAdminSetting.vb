' Maps each administrator item of CConst.TypeAdminSetting (device name, serial number, location,
' admin name, phone and e-mail) to its sub-control on an MfpAdminSetting panel and to the matching
' field of a CDeviceAdminSetting. Every public method takes the panel as a plain Control and casts
' it through GetControlType, so the caller picks the helper class that matches the panel it holds.
' InitControl configures the six inputs, using validation definitions from GetDefineItem.
' GetDisplayData, GetDisplayValue and GetControl then read the one input that the enum value
' selects. GetDefaultData reads the stored value from the settings object, and GUIToObject hands
' the whole panel back to write into the data object. Items that belong to no case here fall
' through every Select and give an empty string, Nothing or no action.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility


Namespace GUI.MdiChild.AdminSetting.Common.Process
    Public Class CAdminSetting

#Region " Field "

#End Region

#Region " Constructor "

#End Region

#Region " Property "

#End Region

#Region " Method "

#Region " Public Method"

        ''' <summary>
        ''' Casts the caller's Control to the concrete panel. A control of any other type makes
        ''' CType throw InvalidCastException. Nothing stays Nothing, so the first member access in
        ''' the calling method fails instead.
        ''' </summary>
        Private Shared Shadows Function GetControlType(ByVal objControl As Control) As MfpAdminSetting
            Return CType(objControl, MfpAdminSetting)
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' データを取得。
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Starts empty, so an enum value outside the six admin items returns an empty string
            ' rather than Nothing.
            Dim strData As String = ""
            Dim objCastControl As MfpAdminSetting = GetControlType(objControl)

            ' For each item, this case list reads the same sub-control that GetDisplayValue,
            ' GetControl and VisibleTargetPanel pick. Adding an item means adding a case to all of
            ' them, and also to GetDefaultData and GetDefineItem, so the methods stay aligned.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    strData = objCastControl.ctlDeviceName.GetValue()
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    strData = objCastControl.ctlSerialNumber.GetValue()
                Case CConst.TypeAdminSetting.ctlLocation
                    strData = objCastControl.ctlLocation.GetValue()
                Case CConst.TypeAdminSetting.ctlAdminName
                    strData = objCastControl.ctlAdminName.GetValue()
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    strData = objCastControl.ctlAdminPhone.GetValue()
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    strData = objCastControl.ctlAdminEmail.GetValue()
            End Select

            Return strData
        End Function


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' データを取得。
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Uses the same dispatch as GetDisplayData, but asks each sub-control for GetText
            ' rather than GetValue. Callers can take both forms of one item from the same enum
            ' value.
            Dim strData As String = ""
            Dim objCastControl As MfpAdminSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    strData = objCastControl.ctlDeviceName.GetText()
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    strData = objCastControl.ctlSerialNumber.GetText()
                Case CConst.TypeAdminSetting.ctlLocation
                    strData = objCastControl.ctlLocation.GetText()
                Case CConst.TypeAdminSetting.ctlAdminName
                    strData = objCastControl.ctlAdminName.GetText()
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    strData = objCastControl.ctlAdminPhone.GetText()
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    strData = objCastControl.ctlAdminEmail.GetText()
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
            ' Stays Nothing for an item this panel does not own, and callers then have no control
            ' to work with.
            Dim objRtn As Control = Nothing
            Dim objCastControl As MfpAdminSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    objRtn = objCastControl.ctlDeviceName
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    objRtn = objCastControl.ctlSerialNumber
                Case CConst.TypeAdminSetting.ctlLocation
                    objRtn = objCastControl.ctlLocation
                Case CConst.TypeAdminSetting.ctlAdminName
                    objRtn = objCastControl.ctlAdminName
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    objRtn = objCastControl.ctlAdminPhone
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    objRtn = objCastControl.ctlAdminEmail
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
            ' Defaults come from the original settings object, not from the panel. objControl is
            ' not read here; the same parameter list appears in the other helper classes, where
            ' CAppSetting reads the control's Tag.
            Dim strDefaultData As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    ' The device-name item is read from DeviceGeneralInfo.UserContanct.Name, while
                    ' the admin name below comes from PermanentSetting.Admin.Name. The two names
                    ' live in different branches of the settings tree.
                    strDefaultData = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Name
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    strDefaultData = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.SerialNumber
                Case CConst.TypeAdminSetting.ctlLocation
                    strDefaultData = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Location
                Case CConst.TypeAdminSetting.ctlAdminName
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Admin.Name
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Admin.InternalTelephone
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    ' The e-mail item maps to Admin.Address, just as the phone item above maps to
                    ' Admin.InternalTelephone.
                    strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Admin.Address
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
            ' Only ever sets Visible to True on the chosen input and never hides the others. An
            ' unknown item changes nothing.
            Dim objCastControl As MfpAdminSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    objCastControl.ctlDeviceName.Visible = True
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    objCastControl.ctlSerialNumber.Visible = True
                Case CConst.TypeAdminSetting.ctlLocation
                    objCastControl.ctlLocation.Visible = True
                Case CConst.TypeAdminSetting.ctlAdminName
                    objCastControl.ctlAdminName.Visible = True
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    objCastControl.ctlAdminPhone.Visible = True
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    objCastControl.ctlAdminEmail.Visible = True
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
            Dim objCastControl As MfpAdminSetting = GetControlType(objControl)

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
            ' Each input gets, in order: its validation definition, the characters it accepts, the
            ' panel's shared ToolTip1, the parameter info, a read-only flag and the spread display
            ' flag. Only the serial number is read-only, and it alone receives Nothing from
            ' GetDefineItem. The phone accepts numerals only, the admin name accepts any
            ' characters, and the rest accept letters and digits.
            Dim objCastControl As MfpAdminSetting = GetControlType(objControl)

            objCastControl.ctlDeviceName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDeviceName), GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, objCastControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlSerialNumber.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSerialNumber), GUI.UserComponent.PsaInputText.ControlType.All, objCastControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlLocation.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlLocation), GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, objCastControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlAdminName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAdminName), GUI.UserComponent.PsaInputText.ControlType.All, objCastControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlAdminPhone.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAdminPhone), GUI.UserComponent.PsaInputText.ControlType.OnlyNumeric, objCastControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objCastControl.ctlAdminEmail.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAdminEmail), GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, objCastControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        End Sub


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 定義チェック処理用項目取得
        ''' </summary>
        ''' <returns></returns>
        ''' -----------------------------------------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' Returns the validation definition for the field behind an item, matching the fields
            ' GetDefaultData reads. For example, ctlLocation yields UserContact.Location, the
            ' definition for the value GetDefaultData takes from UserContanct.Location.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    Return Define.Validater.DefDeviceInfoDetail_System.UserContact.Name
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    ' Returns Nothing, the same as Case Else. The serial number is the one input
                    ' that InitControl marks read-only.
                    Return Nothing
                Case CConst.TypeAdminSetting.ctlLocation
                    Return Define.Validater.DefDeviceInfoDetail_System.UserContact.Location
                Case CConst.TypeAdminSetting.ctlAdminName
                    Return Define.Validater.DefDevicePermanentSetting_Admin.Name
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    Return Define.Validater.DefDevicePermanentSetting_Admin.InternalTelephone
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    Return Define.Validater.DefDevicePermanentSetting_Admin.Address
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
