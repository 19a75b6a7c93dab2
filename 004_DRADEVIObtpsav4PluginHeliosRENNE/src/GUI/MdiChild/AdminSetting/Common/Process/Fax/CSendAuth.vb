' Routes admin-setting requests for fax send authentication to the matching child control of an
' MfpSendAuth panel, which each public shared method reaches by casting the Control it is given.
' Three items are handled: the send-auth password and the two input-twice flags for sending and
' registration. Each method switches on CConst.TypeAdminSetting to read a child's value or text,
' return the child, show it, or build the matching default from the original device admin setting.
' InitControl binds the three children to the parameter info's on/off messages and ToolTip1, and
' GUIToObject hands the copy back to the panel.
Option Strict On
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Common
Namespace GUI.MdiChild.AdminSetting.Common.Process.Fax
Public Class CSendAuth

#Region "GetControlType"
    ''' <summary>
    ''' CType raises InvalidCastException for any control that is not an MfpSendAuth, and Nothing
    ''' passes through to fail at the caller's first member access.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Control) As GUI.MdiChild.AdminSetting.Fax.MfpSendAuth
        Return CType(objControl, GUI.MdiChild.AdminSetting.Fax.MfpSendAuth)
    End Function
#End Region

#Region "Property"

    ''' <summary>
    ''' Returns the picked child's GetValue string, or an empty string for any type outside the
    ''' three send-auth items.
    ''' </summary>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strData As String = ""
        Dim objControlConcreteType As GUI.MdiChild.AdminSetting.Fax.MfpSendAuth = CSendAuth.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword
                strData = objControlConcreteType.ctlAdminSendAuthPassword.GetValue

            Case CConst.TypeAdminSetting.ctlInputTwiceSend
                strData = objControlConcreteType.ctlInputTwiceSend.GetValue

            Case CConst.TypeAdminSetting.ctlInputTwiceRegistration
                strData = objControlConcreteType.ctlInputTwiceRegistration.GetValue

        End Select

        Return strData
    End Function

    ''' <summary>
    ''' Same dispatch as GetDisplayData but reads GetText; unmatched types return an empty string.
    ''' </summary>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strData As String = ""
        Dim objControlConcreteType As GUI.MdiChild.AdminSetting.Fax.MfpSendAuth = CSendAuth.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword
                strData = objControlConcreteType.ctlAdminSendAuthPassword.GetText

            Case CConst.TypeAdminSetting.ctlInputTwiceSend
                strData = objControlConcreteType.ctlInputTwiceSend.GetText

            Case CConst.TypeAdminSetting.ctlInputTwiceRegistration
                strData = objControlConcreteType.ctlInputTwiceRegistration.GetText
        End Select

        Return strData
    End Function

    ''' <summary>
    ''' Gives back the child control itself, or Nothing when enmType is not one of the three
    ''' send-auth items.
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        Dim objControlConcreteType As GUI.MdiChild.AdminSetting.Fax.MfpSendAuth = CSendAuth.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword
                Return objControlConcreteType.ctlAdminSendAuthPassword

            Case CConst.TypeAdminSetting.ctlInputTwiceSend
                Return objControlConcreteType.ctlInputTwiceSend

            Case CConst.TypeAdminSetting.ctlInputTwiceRegistration
                Return objControlConcreteType.ctlInputTwiceRegistration

            Case Else
                Return Nothing

        End Select
    End Function

#End Region

    ''' <summary>
    ''' Builds the default from the original admin setting, not from the panel; objControl is cast
    ''' only for the password case, and unmatched types return an empty string.
    ''' </summary>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
        Dim strDefaultData As String = ""

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword
                ' The password default is a single string made by the control's CreateValueList
                ' from three stored values: the destination-check display flag, the send-auth
                ' enable flag and the password itself.
                strDefaultData = CSendAuth.GetControlType(objControl).ctlAdminSendAuthPassword.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsDisplayDestinationCheck, _
                                                                                                                objOriginalDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.IsEnable, _
                                                                                                                objOriginalDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.Password)

            Case CConst.TypeAdminSetting.ctlInputTwiceSend
                ' Convert.ToString formats the stored flag as text without changing its case; if
                ' it is a Boolean True, the result is "True".
                strDefaultData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend)

            Case CConst.TypeAdminSetting.ctlInputTwiceRegistration
                strDefaultData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration)

        End Select

        Return strDefaultData
    End Function

    ''' <summary>
    ''' Only sets the picked child's Visible to True and never hides the others; an unmatched type
    ''' changes nothing.
    ''' </summary>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objControlConcreteType As GUI.MdiChild.AdminSetting.Fax.MfpSendAuth = CSendAuth.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword
                objControlConcreteType.ctlAdminSendAuthPassword.Visible = True

            Case CConst.TypeAdminSetting.ctlInputTwiceSend
                objControlConcreteType.ctlInputTwiceSend.Visible = True

            Case CConst.TypeAdminSetting.ctlInputTwiceRegistration
                objControlConcreteType.ctlInputTwiceRegistration.Visible = True

        End Select
    End Sub

#Region "Public"
    ''' <summary>
    ''' Delegates to the panel's own GUIToObject, with the admin setting passed by reference.
    ''' </summary>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        CSendAuth.GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub

    ''' <summary>
    ''' The password child gets no definition item, the Password control type and the
    ''' OnMessage/OffMessage pair, with no DoDispValueOnSpread argument. The two input-twice flags
    ''' share the same on/off labels and are passed DoDispValueOnSpread.Yes.
    ''' </summary>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
        Dim objControlConcreteType As GUI.MdiChild.AdminSetting.Fax.MfpSendAuth = CSendAuth.GetControlType(objControl)

        'AdminSendAuthPassword
        objControlConcreteType.ctlAdminSendAuthPassword.InitControl(Nothing, _
                                                             ControlType.Password, _
                                                             objControlConcreteType.ToolTip1, _
                                                             objParameterInfo, _
                                                             objParameterInfo.OnMessage, _
                                                             objParameterInfo.OffMessage)

        objControlConcreteType.ctlInputTwiceSend.InitControl(objParameterInfo.OnMessage, _
                                                             objParameterInfo.OffMessage, _
                                                           objControlConcreteType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        objControlConcreteType.ctlInputTwiceRegistration.InitControl(objParameterInfo.OnMessage, _
                                                                     objParameterInfo.OffMessage, _
                                                                     objControlConcreteType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

    End Sub
#End Region

    ''' <summary>
    ''' Maps only ctlAdminSendAuthPassword to the FunctionInfo Bind definition item; every other
    ''' type gets Nothing, and no branch reads objDevice.
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, _
                                          Optional ByVal objDevice As DataObjectV719.CDevice = Nothing) As CDefineItem
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword
                Return DefDevicePermanentSetting_Fax.FunctionInfo.Bind

            Case Else
                Return Nothing
        End Select
    End Function
End Class
End Namespace
