' Maps the TCP socket items of the admin setting screen onto the sub-controls of an
' MfpTcpSocketSetting panel, so shared code can handle them by CConst.TypeAdminSetting alone.
' Every public method receives the panel as a plain Control, casts it through GetControlType and
' picks the sub-control with a Select Case on the item type. Values are read through
' GetDisplayData, GetDisplayValue and GetDefaultData and written back through GUIToObject.
' InitControl binds each sub-control to its validation definition from GetDefineItem. The ASCII
' mode port number is not given a control here; it is carried by the ASCII mode control, so
' ctlTcpSocketAsciiModePortNo does nothing in any method except GetDefineItem.
Imports CommonLib = DRADEVIO.bt.psa.v4.Library
Imports DefValidator = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports CParameterInfo = DRADEVIO.bt.psa.v4.Object.Parameter.CParameterInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.NetworkSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
Public Class CTcpSocketSetting
    ''' <summary>
    ''' CType throws InvalidCastException when the control is of another type, and it lets Nothing
    ''' through, so a Nothing argument fails later at the first sub-control access in the caller.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpTcpSocketSetting
        Return CType(objControl, MfpTcpSocketSetting)
    End Function

    ''' <summary>
    ''' Returns the stored value of the chosen sub-control through GetValue, where GetDisplayValue
    ''' returns its shown text instead; ctlTcpSocketAsciiModePortNo and unlisted types leave the
    ''' result as an empty string.
    ''' </summary>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strResult As String = ""
        Dim objTarget As MfpTcpSocketSetting = GetControlType(objControl)

        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                strResult = objTarget.ctlTcpSocketEnable.GetValue()
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                strResult = objTarget.ctlTcpSocketPortNo.GetValue()
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                strResult = objTarget.ctlTcpSocketUserSslTsl.GetValue()
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                strResult = objTarget.ctlTcpSocketSslPortNo.GetValue()
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                strResult = objTarget.ctlTcpSocketAsciiMode.GetValue()
            ' This item's value is part of ctlTcpSocketAsciiMode (see GetDefaultData), so it
            ' yields an empty string here.
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                'Do Nothing
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' Uses the same dispatch as GetDisplayData but calls GetText, so it gives the text the
    ''' sub-control shows rather than its value; the same types fall through to an empty string.
    ''' </summary>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strResult As String = ""
        Dim objTarget As MfpTcpSocketSetting = GetControlType(objControl)

        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                strResult = objTarget.ctlTcpSocketEnable.GetText()
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                strResult = objTarget.ctlTcpSocketPortNo.GetText()
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                strResult = objTarget.ctlTcpSocketUserSslTsl.GetText()
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                strResult = objTarget.ctlTcpSocketSslPortNo.GetText()
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                strResult = objTarget.ctlTcpSocketAsciiMode.GetText()
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                'Do Nothing
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' Returns the sub-control for an item type, or Nothing for ctlTcpSocketAsciiModePortNo and any
    ''' unlisted type, so callers must check the result before using it.
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        Dim objTarget As MfpTcpSocketSetting = GetControlType(objControl)

        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                Return objTarget.ctlTcpSocketEnable
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                Return objTarget.ctlTcpSocketPortNo
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                Return objTarget.ctlTcpSocketUserSslTsl
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                Return objTarget.ctlTcpSocketSslPortNo
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                Return objTarget.ctlTcpSocketAsciiMode
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                'Do Nothing
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes the value from objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket instead of the
    ''' GUI, and flags become strings through ToString, so IsEnable = True gives "True". objControl
    ''' is cast only in the ASCII mode case, and the other items never use it.
    ''' </summary>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
        Dim strResult As String = ""
        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket.IsEnable.ToString()
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket.PortNo
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket.IsUserSslTsl.ToString()
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket.SslPortNo
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                ' The ASCII mode flag and its port number are merged into one string by the ASCII
                ' mode control's CreateValueList, with the flag first and the port number second.
                strResult = GetControlType(objControl).ctlTcpSocketAsciiMode.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket.IsAsciiMode, objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket.AsciiModePortNo)
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                'Do Nothing
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' Only ever sets Visible to True on the matching sub-control and never hides one; the ASCII
    ''' mode port number and unlisted types change nothing.
    ''' </summary>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objTarget As MfpTcpSocketSetting = GetControlType(objControl)
        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                objTarget.ctlTcpSocketEnable.Visible = True
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                objTarget.ctlTcpSocketPortNo.Visible = True
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                objTarget.ctlTcpSocketUserSslTsl.Visible = True
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                objTarget.ctlTcpSocketSslPortNo.Visible = True
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                objTarget.ctlTcpSocketAsciiMode.Visible = True
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                'Do Nothing
        End Select
    End Sub

    ''' <summary>
    ''' The panel does the write-back itself, and objDeviceAdminSetting is passed on to it by
    ''' reference.
    ''' </summary>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
        Dim objTarget As MfpTcpSocketSetting = GetControlType(objControl)
        objTarget.GUIToObject(objDeviceAdminSetting)
    End Sub

    ''' <summary>
    ''' Sets up the five sub-controls, and every one is set to show its value on the spread.
    ''' </summary>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
        Dim objTarget As MfpTcpSocketSetting = GetControlType(objControl)
        objTarget.ctlTcpSocketEnable.InitControl(objParameterInfo.OnMessage, _
                                                  objParameterInfo.OffMessage, _
                                                  objTarget.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.DoDispValueOnSpread.Yes)

        objTarget.ctlTcpSocketPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTcpSocketPortNo), _
                                                  PsaInputText.ControlType.PortNumber, _
                                                  objTarget.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.IsReadOnly.No, _
                                                  CConst.DoDispValueOnSpread.Yes)

        ' Unlike the enable switch, the SSL/TLS switch gets a define item whose Necessary flag
        ' GetDefineItem has cleared, plus the Manage on/off messages, and it gets no tooltip.
        objTarget.ctlTcpSocketUserSslTsl.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl), _
                                                objParameterInfo.ManageOnMessage, _
                                                objParameterInfo.ManageOffMessage, _
                                                objParameterInfo, _
                                                CConst.DoDispValueOnSpread.Yes)

        ' The SSL port number accepts any characters (ControlType.All) but is read-only, so it
        ' cannot be edited on this panel.
        objTarget.ctlTcpSocketSslPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTcpSocketSslPortNo), _
                                                 PsaInputText.ControlType.All, _
                                                 objTarget.ToolTip1, _
                                                 objParameterInfo, _
                                                 CConst.IsReadOnly.Yes, _
                                                 CConst.DoDispValueOnSpread.Yes)

        ' The ASCII mode control is a switch with a port-number field. It is validated against the
        ' AsciiModePortNo definition rather than AsciiMode, uses the port-number input type and
        ' labels its field with the ColumnName_AsciiModePortNo resource.
        objTarget.ctlTcpSocketAsciiMode.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo), _
                                                 PsaInputText.ControlType.PortNumber, _
                                                 objTarget.ToolTip1, _
                                                 objParameterInfo, _
                                                 objParameterInfo.ManageOnMessage, _
                                                 objParameterInfo.ManageOffMessage, _
                                                 Library.CResource.GetResource("ColumnName_AsciiModePortNo", "", ""), _
                                                 CConst.DoControlEnable.Yes, _
                                                 CConst.IsReadOnly.No, _
                                                 CConst.DoDispValueOnSpread.Yes)
    End Sub

    ''' <summary>
    ''' Returns the validation definition for an item, or Nothing for unlisted types.
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                Return DefValidator.DefDeviceInfoDetail_TcpSocket.Enable
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                Return DefValidator.DefDeviceInfoDetail_TcpSocket.PortNo
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                ' For the SSL/TLS switch and the SSL port number, Necessary is set to False on the
                ' object that Copy() returns, so neither is required input on this screen. The
                ' other cases return the DefValidator entries as they are.
                Dim objResult As Define.Objects.Defines.Parameter.CDefineItem = DefValidator.DefDeviceInfoDetail_TcpSocket.UserSslTsl.Copy()
                objResult.Necessary = False
                Return objResult
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                Dim objResult As Define.Objects.Defines.Parameter.CDefineItem = DefValidator.DefDeviceInfoDetail_TcpSocket.SslPortNo.Copy()
                objResult.Necessary = False
                Return objResult
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                Return DefValidator.DefDeviceInfoDetail_TcpSocket.AsciiMode
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                Return DefValidator.DefDeviceInfoDetail_TcpSocket.AsciiModePortNo
        End Select
        Return Nothing
    End Function
End Class
End Namespace
