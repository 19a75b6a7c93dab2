'===============================================================================
'
' File Name		: Consts.Process.Network.CIppSetting.vb
'
' Outline		: Network
'
' Create		: 12/7/2011
'-------------------------------------------------------------------------------
Option Strict Off

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
	'-------------------------------------------------------------------------------
	'
	' Class	: CIppSetting
	'
	'-------------------------------------------------------------------------------
	Public Class CIppSetting

		' Get TypeControl
		Private Shared Function GetControlType(objControl As System.Windows.Forms.Control) As MfpIppSetting
			' With Option Strict Off, this Return narrows the general Control to MfpIppSetting
			' through an implicit runtime conversion. Any control that is not an MfpIppSetting or
			' a subclass fails here with an InvalidCastException, not a compile error. Every
			' public member except GetDefaultData does this cast unconditionally on entry.
			' GetDefaultData does it only in its ctlIppAuthSetting case.
			Return objControl
		End Function
		''' <summary>
		''' Get Display Data
		''' </summary>
		''' <param name="objControl">Get Control</param>
		''' <param name="enmType">Type of the Control</param>
		''' <returns>Display Data</returns>
		''' <remarks>
		''' </remarks>
		Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

			' Stays as the empty string when enmType matches none of the IPP cases below, so
			' callers cannot tell an unknown type from a control whose value is empty.
			Dim strDataDisplay As String = ""

			' Get TypeControl
			Dim ctlIPP = GetControlType(objControl)

			' Each enum member maps to the child control of the same name on the panel.
			' ctlIppPrinterUri3, for example, reads ctlIPP.ctlIppPrinterUri3. This switch lists
			' the same 22 types as GetDisplayValue, GetControl, GetDefaultData and
			' VisibleTargetPanel. A new IPP setting has to be added to all of those switches, and
			' to InitControl and GetDefineItem, or it silently falls through in the ones that were
			' missed.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					strDataDisplay = ctlIPP.ctlIppSetting.GetValue()
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					strDataDisplay = ctlIPP.ctlIppAcceptingJob.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					strDataDisplay = ctlIPP.ctlIppPrintJob.GetValue()
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					strDataDisplay = ctlIPP.ctlIppJobEnable.GetValue()
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					strDataDisplay = ctlIPP.ctlIppJobCancel.GetValue()
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					strDataDisplay = ctlIPP.ctlIppJobAttribute.GetValue()
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					strDataDisplay = ctlIPP.ctlIppJobOperation.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					strDataDisplay = ctlIPP.ctlIppPrinterAttribute.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					strDataDisplay = ctlIPP.ctlIppPrinterName.GetValue()
				Case CConst.TypeAdminSetting.ctlIppLocation
					strDataDisplay = ctlIPP.ctlIppLocation.GetValue()
				Case CConst.TypeAdminSetting.ctlIppInfo
					strDataDisplay = ctlIPP.ctlIppInfo.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					strDataDisplay = ctlIPP.ctlIppPrinterUri1.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					strDataDisplay = ctlIPP.ctlIppPrinterUri2.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					strDataDisplay = ctlIPP.ctlIppPrinterUri3.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					strDataDisplay = ctlIPP.ctlIppPrinterUri4.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					strDataDisplay = ctlIPP.ctlIppPrinterUri5.GetValue()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					strDataDisplay = ctlIPP.ctlIppPrinterUri6.GetValue()
                Case CConst.TypeAdminSetting.ctlIppPrinterUri7
                    strDataDisplay = ctlIPP.ctlIppPrinterUri7.GetValue()
                Case CConst.TypeAdminSetting.ctlIppPrinterUri8
                    strDataDisplay = ctlIPP.ctlIppPrinterUri8.GetValue()
                ' For the authentication control, the string comes from that control's own
                ' GetValue. GetDefaultData builds the matching default through the same control's
                ' CreateValueList, so that control decides the format on both sides.
                Case CConst.TypeAdminSetting.ctlIppAuthSetting
					strDataDisplay = ctlIPP.ctlIppAuthSetting.GetValue()
				Case CConst.TypeAdminSetting.ctlIppSslSetting
					strDataDisplay = ctlIPP.ctlIppSslSetting.GetValue()
				Case CConst.TypeAdminSetting.ctlHTTPVersionSetting
					strDataDisplay = ctlIPP.ctlHTTPVersionSetting.GetValue()
			End Select

			' The result is whatever the selected child's GetValue produced. GetDisplayValue
			' differs only in calling GetText on the same child.
			Return strDataDisplay
		End Function

		''' <summary>
		''' Get Display Value
		''' </summary>
		''' <param name="objControl">Get Control</param>
		''' <param name="enmType">Type of the Control</param>
		''' <returns>Display Value</returns>
		''' <remarks>
		''' </remarks>
		Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

			' Same empty-string fallback as GetDisplayData, used for any enum value outside the 22
			' IPP cases.
			Dim strDataDisplay As String = ""

			' Get TypeControl
			Dim ctlIPP = GetControlType(objControl)

			' Case-for-case mirror of the GetDisplayData switch, but this one calls GetText
			' instead of GetValue. Keep the two lists in step when adding or removing a setting,
			' or one accessor will return empty for a type the other handles.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					strDataDisplay = ctlIPP.ctlIppSetting.GetText()
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					strDataDisplay = ctlIPP.ctlIppAcceptingJob.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					strDataDisplay = ctlIPP.ctlIppPrintJob.GetText()
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					strDataDisplay = ctlIPP.ctlIppJobEnable.GetText()
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					strDataDisplay = ctlIPP.ctlIppJobCancel.GetText()
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					strDataDisplay = ctlIPP.ctlIppJobAttribute.GetText()
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					strDataDisplay = ctlIPP.ctlIppJobOperation.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					strDataDisplay = ctlIPP.ctlIppPrinterAttribute.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					strDataDisplay = ctlIPP.ctlIppPrinterName.GetText()
				Case CConst.TypeAdminSetting.ctlIppLocation
					strDataDisplay = ctlIPP.ctlIppLocation.GetText()
				Case CConst.TypeAdminSetting.ctlIppInfo
					strDataDisplay = ctlIPP.ctlIppInfo.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					strDataDisplay = ctlIPP.ctlIppPrinterUri1.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					strDataDisplay = ctlIPP.ctlIppPrinterUri2.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					strDataDisplay = ctlIPP.ctlIppPrinterUri3.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					strDataDisplay = ctlIPP.ctlIppPrinterUri4.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					strDataDisplay = ctlIPP.ctlIppPrinterUri5.GetText()
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					strDataDisplay = ctlIPP.ctlIppPrinterUri6.GetText()
                Case CConst.TypeAdminSetting.ctlIppPrinterUri7
                    strDataDisplay = ctlIPP.ctlIppPrinterUri7.GetText()
                Case CConst.TypeAdminSetting.ctlIppPrinterUri8
                    strDataDisplay = ctlIPP.ctlIppPrinterUri8.GetText()
                Case CConst.TypeAdminSetting.ctlIppAuthSetting
					strDataDisplay = ctlIPP.ctlIppAuthSetting.GetText()
				Case CConst.TypeAdminSetting.ctlIppSslSetting
					strDataDisplay = ctlIPP.ctlIppSslSetting.GetText()
				Case CConst.TypeAdminSetting.ctlHTTPVersionSetting
					strDataDisplay = ctlIPP.ctlHTTPVersionSetting.GetText()
			End Select

			Return strDataDisplay
		End Function

		''' <summary>
		''' Get Control in Panel by type
		''' </summary>
		''' <param name="objControl">Get Control</param>
		''' <param name="enmType">Type of the Control</param>
		''' <returns>Control in Panel</returns>
		''' <remarks>
		''' </remarks>
		Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

			' Get TypeControl
			Dim ctlIPP = GetControlType(objControl)

			' Returns the child control itself, not a string, so the caller can work on the
			' control directly. The mapping is identical to the two getter switches above.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					Return ctlIPP.ctlIppSetting
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					Return ctlIPP.ctlIppAcceptingJob
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					Return ctlIPP.ctlIppPrintJob
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					Return ctlIPP.ctlIppJobEnable
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					Return ctlIPP.ctlIppJobCancel
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					Return ctlIPP.ctlIppJobAttribute
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					Return ctlIPP.ctlIppJobOperation
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					Return ctlIPP.ctlIppPrinterAttribute
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					Return ctlIPP.ctlIppPrinterName
				Case CConst.TypeAdminSetting.ctlIppLocation
					Return ctlIPP.ctlIppLocation
				Case CConst.TypeAdminSetting.ctlIppInfo
					Return ctlIPP.ctlIppInfo
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					Return ctlIPP.ctlIppPrinterUri1
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					Return ctlIPP.ctlIppPrinterUri2
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					Return ctlIPP.ctlIppPrinterUri3
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					Return ctlIPP.ctlIppPrinterUri4
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					Return ctlIPP.ctlIppPrinterUri5
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					Return ctlIPP.ctlIppPrinterUri6
                Case CConst.TypeAdminSetting.ctlIppPrinterUri7
                    Return ctlIPP.ctlIppPrinterUri7
                Case CConst.TypeAdminSetting.ctlIppPrinterUri8
                    Return ctlIPP.ctlIppPrinterUri8
                Case CConst.TypeAdminSetting.ctlIppAuthSetting
					Return ctlIPP.ctlIppAuthSetting
				Case CConst.TypeAdminSetting.ctlIppSslSetting
					Return ctlIPP.ctlIppSslSetting
				Case CConst.TypeAdminSetting.ctlHTTPVersionSetting
					Return ctlIPP.ctlHTTPVersionSetting
				' Unlike the string getters, which fall back to the empty string, an unknown type
				' yields Nothing here, so callers must check the result before using it.
				Case Else
					Return Nothing
			End Select

		End Function

		''' <summary>
		''' Get Default Data
		''' </summary>
		''' <param name="objOriginalDeviceAdminSetting">[IN/OUT]DeviceAdminSetting Object</param>
		''' <param name="enmType">Type of the Control</param>
		''' <param name="objControl">Control to be set Inputting Property</param>
		''' <remarks>
		''' </remarks>
		Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As _
		 CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String

			' Stays empty for any type outside the listed cases. Apart from the ctlIppAuthSetting
			' case, every value here is read from the device settings object, not from the panel.
			Dim strDataDefault As String = ""

			' The defaults come from objOriginalDeviceAdminSetting.NetworkSetting.Ipp, and
			' objControl is touched only in the ctlIppAuthSetting case. Callers asking for any
			' other type therefore do not depend on objControl at all.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IsAcceptingJob.ToString()
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					' The six operation toggles read entries from OperationList by a type key. The
					' lookup result is dereferenced with no null check, so each key used below
					' must exist in the list.
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType(
						"PrintJob").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					' The control name does not match the key here: ctlIppJobEnable reads the
					' "ValidateJob" entry. Likewise ctlIppJobOperation below reads "GetJobs", and
					' ctlIppJobAttribute reads "GetJobAttributes".
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType(
						"ValidateJob").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType(
						"CancelJob").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType(
						"GetJobAttributes").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType(
						"GetJobs").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType(
						"GetPrinterAttributes").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					' The printer name, location and info are plain properties assigned as they
					' are, with no ToString call. Under Option Strict Off, any non-String value
					' would be converted implicitly.
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterName
				Case CConst.TypeAdminSetting.ctlIppLocation
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.Location
				Case CConst.TypeAdminSetting.ctlIppInfo
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.Info
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					' The URI slots are looked up by an index passed as a string.
					' ctlIppPrinterUriN reads index "N", so ctlIppPrinterUri5 reads "5". The .Uri
					' access has no null check, so all eight indexes must be present in
					' PrinterUriList.
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"1").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"2").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"3").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"4").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"5").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"6").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri7
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"7").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri8
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex(
						"8").Uri
				' This is the only case that needs objControl. It must be an MfpIppSetting,
				' because GetControlType casts it to reach ctlIppAuthSetting. The nine
				' authentication fields are passed positionally, so their order here must match
				' CreateValueList's parameter order, or values end up in the wrong slots of the
				' built string.
				Case CConst.TypeAdminSetting.ctlIppAuthSetting
					strDataDefault = GetControlType(objControl).ctlIppAuthSetting.CreateValueList(
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.IsEnable,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.AuthenticationType,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.IsUserAuthSyncEnable,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.UserAuthLogin,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.UserName,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.IsPasswordEnable,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.Password,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.Realm,
						objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.ExpirationDate)
				' The SSL and HTTP version settings are assigned directly, with no ToString call.
				' Under Option Strict Off, any non-String value is converted implicitly at
				' runtime.
				Case CConst.TypeAdminSetting.ctlIppSslSetting
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.IppSslSetting
				Case CConst.TypeAdminSetting.ctlHTTPVersionSetting
					strDataDefault = objOriginalDeviceAdminSetting.NetworkSetting.Ipp.HTTPVersionSetting
			End Select

			' The string returned is the stored value for the type. It lines up with
			' GetDisplayData's GetValue result for the same type only as far as each child control
			' formats its value the same way.
			Return strDataDefault
		End Function

		''' <summary>
		''' Set Visible setting target Panel
		''' </summary>
		''' <param name="objControl">Visible Control</param>
		''' <param name="enmType">Type of the Control</param>
		''' <remarks>
		''' </remarks>
		Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

			' Get TypeControl
			Dim ctlIPP = GetControlType(objControl)

			' Only sets Visible to True for the one matched child. Nothing here ever hides the
			' other children, and an unknown type changes nothing. A caller that wants a single
			' setting visible must hide the others itself beforehand.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					ctlIPP.ctlIppSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					ctlIPP.ctlIppAcceptingJob.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					ctlIPP.ctlIppPrintJob.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					ctlIPP.ctlIppJobEnable.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					ctlIPP.ctlIppJobCancel.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					ctlIPP.ctlIppJobAttribute.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					ctlIPP.ctlIppJobOperation.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					ctlIPP.ctlIppPrinterAttribute.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					ctlIPP.ctlIppPrinterName.Visible = True
				Case CConst.TypeAdminSetting.ctlIppLocation
					ctlIPP.ctlIppLocation.Visible = True
				Case CConst.TypeAdminSetting.ctlIppInfo
					ctlIPP.ctlIppInfo.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					ctlIPP.ctlIppPrinterUri1.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					ctlIPP.ctlIppPrinterUri2.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					ctlIPP.ctlIppPrinterUri3.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					ctlIPP.ctlIppPrinterUri4.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					ctlIPP.ctlIppPrinterUri5.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					ctlIPP.ctlIppPrinterUri6.Visible = True
                Case CConst.TypeAdminSetting.ctlIppPrinterUri7
                    ctlIPP.ctlIppPrinterUri7.Visible = True
                Case CConst.TypeAdminSetting.ctlIppPrinterUri8
                    ctlIPP.ctlIppPrinterUri8.Visible = True
                Case CConst.TypeAdminSetting.ctlIppAuthSetting
					ctlIPP.ctlIppAuthSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlIppSslSetting
					ctlIPP.ctlIppSslSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlHTTPVersionSetting
					ctlIPP.ctlHTTPVersionSetting.Visible = True
			End Select

		End Sub
		''' <summary>
		''' Set information display to objDeviceAdminSetting.
		''' </summary>
		''' <param name="objControl">Get Control</param>
		''' <param name="objDeviceAdminSetting">[IN/OUT]DeviceAdminSetting Object</param>
		''' <remarks>
		''' </remarks>
		Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)

			' Get TypeControl
			Dim ctlIPP = GetControlType(objControl)

			' All of the copying from panel to settings object happens inside the panel's own
			' GUIToObject. This wrapper adds only the cast and forwards the ByRef settings object
			' unchanged.
			ctlIPP.GUIToObject(objDeviceAdminSetting)

		End Sub

		''' <summary>
		''' Init Control
		''' </summary>
		''' <param name="objControl">Control.</param>
		''' <param name="objParameterInfo">[IN]Use for Init Value Control</param>
		''' <remarks>
		''' </remarks>
		Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)

			' Get TypeControl
			Dim ctlIPP = GetControlType(objControl)

			' Init ctl 
			ctlIPP.ctlIppSetting.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			' ctlIppSetting on the line above and the next seven controls are the on/off toggles.
			' Each gets the on and off captions from objParameterInfo. All controls in this method
			' share the panel's ToolTip1 and pass DoDispValueOnSpread.Yes.
			ctlIPP.ctlIppAcceptingJob.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppPrintJob.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppJobEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppJobCancel.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppJobAttribute.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppJobOperation.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppPrinterAttribute.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			' Printer name, location and info are the editable text fields. Each takes its
			' definition from GetDefineItem and is limited to AlphabetAndNumeric input with
			' IsReadOnly.No.
			ctlIPP.ctlIppPrinterName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterName), _
				PsaInputText.ControlType.AlphabetAndNumeric, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppLocation.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppLocation), _
				PsaInputText.ControlType.AlphabetAndNumeric, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppInfo), _
				PsaInputText.ControlType.AlphabetAndNumeric, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			' All eight URI slots accept any characters (ControlType.All) but are set up
			' read-only, so they display values without letting the user edit them. All eight
			' receive the same definition object from GetDefineItem, so they share one definition
			' for every slot.
			ctlIPP.ctlIppPrinterUri1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri1), _
			PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppPrinterUri2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri2), _
				PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppPrinterUri3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri3), _
				PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppPrinterUri4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri4), _
				PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppPrinterUri5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri5), _
				PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlIppPrinterUri6.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri6), _
				PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
            ctlIPP.ctlIppPrinterUri7.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri7), _
                PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
            ctlIPP.ctlIppPrinterUri8.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri8), _
                PsaInputText.ControlType.All, ctlIPP.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
            ' The authentication control takes DefDeviceInfoDetail_Ipp.IppAuthentication directly,
            ' because GetDefineItem has no ctlIppAuthSetting case and would return Nothing. Its
            ' type list depends on objDevice. Its argument order differs from the other controls,
            ' with objParameterInfo placed before ToolTip1, so check the signature when editing
            ' this line.
            ctlIPP.ctlIppAuthSetting.InitControl(DefDeviceInfoDetail_Ipp.IppAuthentication, _
				CAdmin.GetIppAuthTypeItemList(objDevice), CAdmin.GetIppUserAuthLogin(), objParameterInfo, ctlIPP.ToolTip1, objDevice, CConst.DoDispValueOnSpread.Yes)
			' The SSL and HTTP version choices are built per device by CAdmin from objDevice.
			' These controls therefore need a valid objDevice, unlike the toggles and text fields
			' above.
			ctlIPP.ctlIppSslSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppSslSetting), _
				CAdmin.GetIppSslSettingList(objDevice), ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlIPP.ctlHTTPVersionSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlHTTPVersionSetting), _
				CAdmin.GetHTTPVersionSettingList(objDevice), ctlIPP.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
		End Sub

		''' <summary>
		''' Get Define Item
		''' </summary>
		''' <param name="enmType">Type of the Control.</param>
		''' <returns>CDefineItem</returns>
		''' <remarks>
		''' </remarks>
		Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
			' Maps a setting type to the definition object used to initialise its control. Several
			' types share one definition here. The six operation toggles, from ctlIppPrintJob
			' through ctlIppPrinterAttribute, all map to OperationList.Operation.Enable. The eight
			' URI slots all map to PrinterUriList.PrinterUri.Uri. For example, ctlIppJobCancel and
			' ctlIppPrintJob get the identical item.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					Return DefDeviceInfoDetail_Ipp.Enable
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					Return DefDeviceInfoDetail_Ipp.AcceptingJob
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					' The operation toggles are set up with the on/off captions in InitControl and
					' never call this function. Their cases here are not used by the calls in this
					' file.
					Return DefDeviceInfoDetail_Ipp.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					Return DefDeviceInfoDetail_Ipp.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					Return DefDeviceInfoDetail_Ipp.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					Return DefDeviceInfoDetail_Ipp.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					Return DefDeviceInfoDetail_Ipp.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					Return DefDeviceInfoDetail_Ipp.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					Return DefDeviceInfoDetail_Ipp.PrinterName
				Case CConst.TypeAdminSetting.ctlIppLocation
					Return DefDeviceInfoDetail_Ipp.Location
				Case CConst.TypeAdminSetting.ctlIppInfo
					Return DefDeviceInfoDetail_Ipp.Info
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					' Every URI slot returns this same item, so a per-slot difference cannot be
					' expressed through GetDefineItem. A change here applies to all eight URI
					' controls at once.
					Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
                Case CConst.TypeAdminSetting.ctlIppPrinterUri7
                    Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
                Case CConst.TypeAdminSetting.ctlIppPrinterUri8
                    Return DefDeviceInfoDetail_Ipp.PrinterUriList.PrinterUri.Uri
                Case CConst.TypeAdminSetting.ctlIppSslSetting
					Return DefDeviceInfoDetail_Ipp.IppSslSetting
				Case CConst.TypeAdminSetting.ctlHTTPVersionSetting
					Return DefDeviceInfoDetail_Ipp.HTTPVersionSetting
				' Any type not listed, including ctlIppAuthSetting, yields Nothing. For that
				' reason InitControl passes the authentication definition explicitly instead of
				' calling this function.
				Case Else
					Return Nothing
			End Select
		End Function

	End Class

End Namespace
