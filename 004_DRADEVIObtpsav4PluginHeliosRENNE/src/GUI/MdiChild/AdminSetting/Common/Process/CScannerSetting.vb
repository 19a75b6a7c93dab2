' Connects the scanner settings page, an MfpScannerSetting control, to the device admin-setting
' data through Shared methods that take the page as a plain Control plus a CConst.TypeAdminSetting
' value. A Select Case routes the type to one of twelve fields, covering TWAIN lock time,
' compression levels, file naming, PDF/A and linearized PDF. InitControl binds each field to a
' definition item from GetDefineItem, an option list from Utility.CAdmin, and the shared ToolTip1.
' The getters then read the fields, GetDefaultData reads matching stored values from the original
' settings object, and GUIToObject lets the page write itself back.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.datatype
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Namespace GUI.MdiChild.AdminSetting.Common.Process
	''' <summary>
	''' The class is stateless: every member is Shared and works only on the control and settings
	''' passed in.
	''' </summary>
	Public Class CScannerSetting
#Region "検索以外の操作"

		''' <summary>
		''' A control of another type raises InvalidCastException here, and Nothing comes back as
		''' Nothing, failing at the caller's first member access.
		''' </summary>
		Private Shared Function GetControlType(ByVal objControl As Control) As MfpScannerSetting

			Return CType(objControl, MfpScannerSetting)
		End Function

		''' --------------------------------------------------
		''' <summary>
		''' 内部表現データを取得する. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="enmType">取得するデータのタイプ</param>
		''' <returns>内部表現データ</returns>
		''' <remarks></remarks>
		''' --------------------------------------------------
		Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
			' This returns "" for any type without a case. That includes ctlScanToUSB and
			' ctlScanPrefixSuffixDefaultNo, even though GetDefaultData handles both.
			Dim strDisplayData As String = ""
			Dim ctlTargetControl As MfpScannerSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlTwainLockTime
					' Each branch takes GetValue, the internal form named in the summary. CStr
					' makes it a string whatever type the field returns.
					strDisplayData = CStr(ctlTargetControl.ctlTwainLockTime.GetValue)
				Case CConst.TypeAdminSetting.ctlCompressMono
					strDisplayData = CStr(ctlTargetControl.ctlCompressMono.GetValue)
				Case CConst.TypeAdminSetting.ctlCompressJPEG
					strDisplayData = CStr(ctlTargetControl.ctlCompressJPEG.GetValue)
				Case CConst.TypeAdminSetting.ctlCompressCompactPDF
					strDisplayData = CStr(ctlTargetControl.ctlCompressCompactPDF.GetValue)
				Case CConst.TypeAdminSetting.ctlCompactPDFOperationSetting
					strDisplayData = CStr(ctlTargetControl.ctlCompactPDFOperationSetting.GetValue)
				Case CConst.TypeAdminSetting.ctlADFSkewSetting
					strDisplayData = CStr(ctlTargetControl.ctlADFSkewSetting.GetValue)
				Case CConst.TypeAdminSetting.ctlOcrSetting
					strDisplayData = CStr(ctlTargetControl.ctlOcrSetting.GetValue)
				Case CConst.TypeAdminSetting.ctlGraphicOutline
					strDisplayData = CStr(ctlTargetControl.ctlGraphicOutline.GetValue)
				Case CConst.TypeAdminSetting.ctlScanFileNameSetting
					strDisplayData = CStr(ctlTargetControl.ctlScanFileNameSetting.GetValue)
				Case CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate
					strDisplayData = CStr(ctlTargetControl.ctlSearchablePdfFileNameCreate.GetValue)
				Case CConst.TypeAdminSetting.ctlPdf_A
					strDisplayData = CStr(ctlTargetControl.ctlPdf_A.GetValue)
				Case CConst.TypeAdminSetting.ctlLinearizedPdf
					strDisplayData = CStr(ctlTargetControl.ctlLinearizedPdf.GetValue)
			End Select

			Return strDisplayData
		End Function

		''' --------------------------------------------------
		''' <summary>
		''' 表示データを取得する. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="enmType">取得するデータのタイプ</param>
		''' <returns>表示データ</returns>
		''' <remarks></remarks>
		''' --------------------------------------------------
		Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
			' This mirrors GetDisplayData case by case but reads GetText, the text shown to the
			' user. Keep the two case lists in step when a field is added.
			Dim strDisplayValue As String = ""
			Dim ctlTargetControl As MfpScannerSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlTwainLockTime
					strDisplayValue = CStr(ctlTargetControl.ctlTwainLockTime.GetText)
				Case CConst.TypeAdminSetting.ctlCompressMono
					strDisplayValue = CStr(ctlTargetControl.ctlCompressMono.GetText)
				Case CConst.TypeAdminSetting.ctlCompressJPEG
					strDisplayValue = CStr(ctlTargetControl.ctlCompressJPEG.GetText)
				Case CConst.TypeAdminSetting.ctlCompressCompactPDF
					strDisplayValue = CStr(ctlTargetControl.ctlCompressCompactPDF.GetText)
				Case CConst.TypeAdminSetting.ctlCompactPDFOperationSetting
					strDisplayValue = CStr(ctlTargetControl.ctlCompactPDFOperationSetting.GetText)
				Case CConst.TypeAdminSetting.ctlADFSkewSetting
					strDisplayValue = CStr(ctlTargetControl.ctlADFSkewSetting.GetText)
				Case CConst.TypeAdminSetting.ctlOcrSetting
					strDisplayValue = CStr(ctlTargetControl.ctlOcrSetting.GetText)
				Case CConst.TypeAdminSetting.ctlGraphicOutline
					strDisplayValue = CStr(ctlTargetControl.ctlGraphicOutline.GetText)
				Case CConst.TypeAdminSetting.ctlScanFileNameSetting
					strDisplayValue = CStr(ctlTargetControl.ctlScanFileNameSetting.GetText)
				Case CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate
					strDisplayValue = CStr(ctlTargetControl.ctlSearchablePdfFileNameCreate.GetText)
				Case CConst.TypeAdminSetting.ctlPdf_A
					strDisplayValue = CStr(ctlTargetControl.ctlPdf_A.GetText)
				Case CConst.TypeAdminSetting.ctlLinearizedPdf
					strDisplayValue = CStr(ctlTargetControl.ctlLinearizedPdf.GetText)

			End Select

			Return strDisplayValue
		End Function

		''' --------------------------------------------------
		''' <summary>
		''' コントロールを返す. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="enmType">取得するコントロールの設定タイプ</param>
		''' <returns>コントロール</returns>
		''' <remarks></remarks>
		''' --------------------------------------------------
		Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
			' The cases cover the same twelve fields as the getters above. Each returns the field
			' itself, so callers can work on it directly.
			Dim ctlTargetControl As MfpScannerSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlTwainLockTime
					Return ctlTargetControl.ctlTwainLockTime
				Case CConst.TypeAdminSetting.ctlCompressMono
					Return ctlTargetControl.ctlCompressMono
				Case CConst.TypeAdminSetting.ctlCompressJPEG
					Return ctlTargetControl.ctlCompressJPEG
				Case CConst.TypeAdminSetting.ctlCompressCompactPDF
					Return ctlTargetControl.ctlCompressCompactPDF
				Case CConst.TypeAdminSetting.ctlCompactPDFOperationSetting
					Return ctlTargetControl.ctlCompactPDFOperationSetting
				Case CConst.TypeAdminSetting.ctlADFSkewSetting
					Return ctlTargetControl.ctlADFSkewSetting
				Case CConst.TypeAdminSetting.ctlOcrSetting
					Return ctlTargetControl.ctlOcrSetting
				Case CConst.TypeAdminSetting.ctlGraphicOutline
					Return ctlTargetControl.ctlGraphicOutline
				Case CConst.TypeAdminSetting.ctlScanFileNameSetting
					Return ctlTargetControl.ctlScanFileNameSetting
				Case CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate
					Return ctlTargetControl.ctlSearchablePdfFileNameCreate
				Case CConst.TypeAdminSetting.ctlPdf_A
					Return ctlTargetControl.ctlPdf_A
				Case CConst.TypeAdminSetting.ctlLinearizedPdf
					Return ctlTargetControl.ctlLinearizedPdf

				' Nothing comes back for ctlScanToUSB, ctlScanPrefixSuffixDefaultNo and any type
				' belonging to another page, so check the result before use.
				Case Else
					Return Nothing
			End Select
		End Function

		''' --------------------------------------------------
		''' <summary>
		''' デフォルトデータを返す. </summary>
		''' <param name="objOriginalDeviceAdminSetting">対象となるCDeviceAdminSetting</param>
		''' <param name="enmType">取得するデータのタイプ</param>
		''' <param name="objControl">対象となるコントロール</param>
		''' <returns>デフォルトデータ</returns>
		''' <remarks></remarks>
		''' --------------------------------------------------
		Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting,
											 ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
			' Only objOriginalDeviceAdminSetting is read; objControl plays no part here. An
			' unmatched type returns "".
			Dim strDefaultData As String = ""

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlTwainLockTime
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut
				Case CConst.TypeAdminSetting.ctlCompressMono
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.CompressMono
				Case CConst.TypeAdminSetting.ctlCompressJPEG
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.CompressJpeg
				Case CConst.TypeAdminSetting.ctlCompressCompactPDF
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality
				' ctlScanPrefixSuffixDefaultNo and ctlScanToUSB have defaults here but no field in
				' GetControl, GetDisplayData or VisibleTargetPanel.
				Case CConst.TypeAdminSetting.ctlScanPrefixSuffixDefaultNo
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo
				Case CConst.TypeAdminSetting.ctlCompactPDFOperationSetting
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.CompactPDFOperationSetting
				Case CConst.TypeAdminSetting.ctlADFSkewSetting
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.ADFSkewSetting
				Case CConst.TypeAdminSetting.ctlScanToUSB
					strDefaultData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Scan.ScanToUsb.IsEnable)
				Case CConst.TypeAdminSetting.ctlOcrSetting
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.OcrSetting
				Case CConst.TypeAdminSetting.ctlGraphicOutline
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.GraphicOutline
				Case CConst.TypeAdminSetting.ctlScanFileNameSetting
					' The default is a comma-joined string: the initial flag, then AddString, then
					' AnyString only when AddString equals "AnyString". For example, a Boolean
					' true flag with AddString "AnyString" and AnyString "abc" gives
					' "True,AnyString,abc". With AddString "DeviceName" the result is just
					' "True,DeviceName". A comma inside AnyString is appended as is, which gives
					' more than three parts.
					strDefaultData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.IsFunctionInitial)
					strDefaultData = strDefaultData & "," & objOriginalDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AddString
					' The third part is added only on an exact match with "AnyString". Any other
					' AddString value leaves two parts.
					If (objOriginalDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AddString = "AnyString") Then
						strDefaultData = strDefaultData & "," & objOriginalDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AnyString
					End If
				Case CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate
					' IsEnable is tested as a condition, so the first part is "True" or "False".
					' MaxLength and the file-name-confirm flag follow only when it is enabled. For
					' example, MaxLength 40 with no confirm gives "True,40,False", while a
					' disabled setting gives just "False".
					strDefaultData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsEnable)
					If (objOriginalDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsEnable) Then
						strDefaultData = strDefaultData & "," & objOriginalDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.MaxLength
						strDefaultData = strDefaultData & "," & objOriginalDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsFileNameConfirm.ToString()
					End If
				Case CConst.TypeAdminSetting.ctlPdf_A
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Scan.Pdf_A
				Case CConst.TypeAdminSetting.ctlLinearizedPdf
					' Like the other flag defaults, this goes through Convert.ToString rather than
					' a direct assignment.
					strDefaultData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Scan.IsLinearizedPdf)
			End Select

			Return strDefaultData
		End Function

		''' --------------------------------------------------
		''' <summary>
		''' ページを表示する. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="enmType">パネルを表示させる設定タイプ</param>
		''' <remarks>
		''' 処理が合わない場合はオーバーライドして変更してください. 
		''' </remarks>
		''' --------------------------------------------------
		Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
			' Only the chosen field is made visible; nothing here hides fields. A type without a
			' case leaves the page as it is.
			Dim ctlTargetControl As MfpScannerSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlTwainLockTime
					ctlTargetControl.ctlTwainLockTime.Visible = True
				Case CConst.TypeAdminSetting.ctlCompressMono
					ctlTargetControl.ctlCompressMono.Visible = True
				Case CConst.TypeAdminSetting.ctlCompressJPEG
					ctlTargetControl.ctlCompressJPEG.Visible = True
				Case CConst.TypeAdminSetting.ctlCompressCompactPDF
					ctlTargetControl.ctlCompressCompactPDF.Visible = True
				Case CConst.TypeAdminSetting.ctlCompactPDFOperationSetting
					ctlTargetControl.ctlCompactPDFOperationSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlADFSkewSetting
					ctlTargetControl.ctlADFSkewSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlOcrSetting
					ctlTargetControl.ctlOcrSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlGraphicOutline
					ctlTargetControl.ctlGraphicOutline.Visible = True
				Case CConst.TypeAdminSetting.ctlScanFileNameSetting
					ctlTargetControl.ctlScanFileNameSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate
					ctlTargetControl.ctlSearchablePdfFileNameCreate.Visible = True
				Case CConst.TypeAdminSetting.ctlPdf_A
					ctlTargetControl.ctlPdf_A.Visible = True
				Case CConst.TypeAdminSetting.ctlLinearizedPdf
					ctlTargetControl.ctlLinearizedPdf.Visible = True
			End Select
		End Sub

		''' --------------------------------------------------
		''' <summary>
		''' 内部表現データに変換する. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="objDeviceAdminSetting">変換後のCDeviceAdminSetting</param>
		''' <remarks></remarks>
		''' --------------------------------------------------
		Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
			Dim ctlTargetControl As MfpScannerSetting = GetControlType(objControl)

			' The whole page-to-object mapping is delegated to MfpScannerSetting.GUIToObject, with
			' the caller's settings reference passed through.
			ctlTargetControl.GUIToObject(objDeviceAdminSetting)
		End Sub

		''' --------------------------------------------------
		''' <summary>
		''' ページを初期化する. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="objParameterInfo">パラメータ情報</param>
		''' <param name="objDevice">デバイスリスト</param>
		''' <remarks>
		''' 処理が合わない場合はオーバーライドして変更してください. 
		'''  </remarks>
		''' --------------------------------------------------
		Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV719.CDevice)
			Dim ctlTargetControl As MfpScannerSetting = GetControlType(objControl)

			' The lock time is an editable value-area text field. Every field on this page shares
			' ToolTip1 and shows its value in the spread.
			ctlTargetControl.ctlTwainLockTime.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTwainLockTime), UserComponent.PsaInputText.ControlType.ValueArea, ctlTargetControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

			' Each choice field takes its option list from a Utility.CAdmin getter, paired with
			' the definition item for the same type.
			ctlTargetControl.ctlCompressMono.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlCompressMono), Utility.CAdmin.GetCompressMonoItemList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			ctlTargetControl.ctlCompressJPEG.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlCompressJPEG), Utility.CAdmin.GetCompressJpegItemList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			ctlTargetControl.ctlCompressCompactPDF.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlCompressCompactPDF), Utility.CAdmin.GetCompressCompactPDFItemList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			ctlTargetControl.ctlCompactPDFOperationSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlCompactPDFOperationSetting), Utility.CAdmin.GetCompactPDFOperationSettingItemList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			ctlTargetControl.ctlADFSkewSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlADFSkewSetting), Utility.CAdmin.GetADFSkewSettingItemList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			ctlTargetControl.ctlOcrSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlOcrSetting), Utility.CAdmin.GetOcrSettingItemList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			ctlTargetControl.ctlGraphicOutline.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlGraphicOutline), Utility.CAdmin.GetGraphicOutlineItemList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			' The file-name field takes more than a list. It gets the add-string options, the
			' add-initial and do-not-use messages from the parameter info, a column title from
			' resources, the literal "DeviceName", and the validator's AnyString definition for
			' its free-text part.
			ctlTargetControl.ctlScanFileNameSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanFileNameSetting), Utility.CAdmin.GetScanFileNameAddStringItemList, ctlTargetControl.ToolTip1,
																objParameterInfo, objParameterInfo.AddInitial, objParameterInfo.DoNotUseMessage, CResource.GetResource("ColumnName_ScanFileNameSetting", "", ""),
																CConst.DoControlEnable.Yes, "DeviceName", Validater.DefDevicePermanentSetting_Scan.ScanFileNameSetting.AnyString, CConst.DoDispValueOnSpread.Yes)


			' The searchable-PDF field uses the PortNumber text type with the MaxLength definition
			' item. It also gets use/do-not-use and manage on/off messages and two resource
			' strings for its title and confirm prompt, and it is enabled and editable.
			ctlTargetControl.ctlSearchablePdfFileNameCreate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate), UserComponent.PsaInputText.ControlType.PortNumber, ctlTargetControl.ToolTip1, objParameterInfo,
																		objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage,
																		CResource.GetResource("SearchablePdfFileNameCreate_Title", "", ""),
																		CResource.GetResource("SearchablePdfFileNameCreate_DispConfirm", "", ""),
																		CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

			' GetDefineItem has no ctlPdf_A case, so this field receives Nothing as its definition
			' item.
			ctlTargetControl.ctlPdf_A.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPdf_A), Utility.CAdmin.GetPdf_AList, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			' The linearized-PDF field takes no definition item, only the setting and no-setting
			' messages from the parameter info.
			ctlTargetControl.ctlLinearizedPdf.InitControl(objParameterInfo.MsgFuncSetting, objParameterInfo.MsgFuncNoSetting, ctlTargetControl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)


		End Sub

		''' --------------------------------------------------
		''' <summary>
		''' CDefineItemをタイプから返す. </summary>
		''' <param name="enmType">設定タイプ</param>
		''' <returns>objDefineItem</returns>
		''' <remarks>
		''' 処理が合わない場合はオーバーライドして変更してください. 
		''' </remarks>
		''' --------------------------------------------------
		Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
			' Each type maps to its validator definition under
			' Validater.DefDevicePermanentSetting_Scan. For the two composite fields only one
			' sub-item is returned: AnyString for file naming and MaxLength for searchable PDF.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlTwainLockTime
					Return Validater.DefDevicePermanentSetting_Scan.FunctionInfo.RealTwainDefault.PanelLockTimeOut
				Case CConst.TypeAdminSetting.ctlCompressMono
					Return Validater.DefDevicePermanentSetting_Scan.CompressMono
				Case CConst.TypeAdminSetting.ctlCompressJPEG
					Return Validater.DefDevicePermanentSetting_Scan.CompressJpeg
				Case CConst.TypeAdminSetting.ctlCompressCompactPDF
					Return Validater.DefDevicePermanentSetting_Scan.CompactPdfQuality
				Case CConst.TypeAdminSetting.ctlCompactPDFOperationSetting
					Return Validater.DefDevicePermanentSetting_Scan.CompactPDFOperationSetting
				Case CConst.TypeAdminSetting.ctlADFSkewSetting
					Return Validater.DefDevicePermanentSetting_Scan.ADFSkewSetting
				Case CConst.TypeAdminSetting.ctlScanToUSB
					Return Validater.DefDevicePermanentSetting_Scan.ScanToUsb.Enable
				Case CConst.TypeAdminSetting.ctlOcrSetting
					Return Validater.DefDevicePermanentSetting_Scan.OcrSetting
				Case CConst.TypeAdminSetting.ctlGraphicOutline
					Return Validater.DefDevicePermanentSetting_Scan.GraphicOutline

				Case CConst.TypeAdminSetting.ctlScanFileNameSetting
					Return Validater.DefDevicePermanentSetting_Scan.ScanFileNameSetting.AnyString
				Case CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate
					Return Validater.DefDevicePermanentSetting_Scan.SearchablePdfFileNameCreate.MaxLength

				' Types without a case, including ctlPdf_A and ctlLinearizedPdf, fall through here
				' and give Nothing.
				Case Else
					Return Nothing
			End Select
		End Function
#End Region

	End Class
End Namespace
