' Connects the registered-application-list settings page, an MfpRegAppListSetting control, to the
' device admin-setting data. Every method is Shared and takes a CConst.TypeAdminSetting value that
' picks either the name field or the icon field. Most methods first narrow the generic Control
' with GetControlType and then switch on that type. InitControl prepares both fields.
' GetDisplayData and GetDisplayValue read the field's internal value and its shown text,
' GetDefaultData reads the stored value from the first entry of the device's app list, and
' GUIToObject hands the whole page to the control's own conversion. Any other type gives an empty
' string, Nothing or no action.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process

	''' <summary>
	''' The class holds no state, so callers must pass the page control on every call.
	''' </summary>
	Public Class CRegAppListSetting

#Region "検索以外の操作"

		''' --------------------------------------------------
		''' <summary>
		'''     Controlの型をMfpRegAppListSettingにキャストする </summary>
		''' <param name="objControl"> 対象のコントロール </param>
		''' <returns>   変換後のコントロール型 </returns>
		''' --------------------------------------------------
		Private Shared Function GetControlType(ByVal objControl As Control) As MfpRegAppListSetting
			' CType raises InvalidCastException when the control is a different page type. A
			' Nothing argument comes back as Nothing and fails later, at the caller's first member
			' access.
			Dim objTargetControl As MfpRegAppListSetting = CType(objControl, MfpRegAppListSetting)

			Return objTargetControl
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
			' The variable starts as an empty string, so a type with no case below returns ""
			' rather than Nothing.
			Dim strDisplayData As String = ""
			Dim ctlTargetControl As MfpRegAppListSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlRegAppListName
					' Both branches use GetValue, the internal form, while GetDisplayValue uses
					' GetText. CStr turns whatever the field returns into a string.
					strDisplayData = CStr(ctlTargetControl.ctlRegAppListName.GetValue)
				Case CConst.TypeAdminSetting.ctlRegAppListIcon
					strDisplayData = CStr(ctlTargetControl.ctlRegAppListIcon.GetValue)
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
			Dim strDisplayValue As String = ""
			Dim ctlTargetControl As MfpRegAppListSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlRegAppListName
					' This is the same case list as GetDisplayData but reads GetText, the text
					' shown to the user. Keep the two lists in step when a field is added.
					strDisplayValue = CStr(ctlTargetControl.ctlRegAppListName.GetText)
				Case CConst.TypeAdminSetting.ctlRegAppListIcon
					strDisplayValue = CStr(ctlTargetControl.ctlRegAppListIcon.GetText)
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
			Dim ctlTargetControl As MfpRegAppListSetting = GetControlType(objControl)

			' Only the name and icon types map to a field. Any other type reaches Case Else, so
			' callers must check the result for Nothing before using it.
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlRegAppListName
					Return ctlTargetControl.ctlRegAppListName
				Case CConst.TypeAdminSetting.ctlRegAppListIcon
					Return ctlTargetControl.ctlRegAppListIcon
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
		Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
			' The value comes from the original settings object, not from the page. objControl is
			' used only to encode the icon default, and an unmatched type returns "".
			Dim strDefaultData As String = ""

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlRegAppListName
					' Only the first entry, OpenapiAppList(0), is read, so an empty list makes
					' this index throw.
					strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName
				Case CConst.TypeAdminSetting.ctlRegAppListIcon
					' The icon default combines two stored values, the registration flag and the
					' icon data. The page's own icon control joins them through CreateValueList.
					' The cast here bypasses GetControlType but fails the same way for another
					' control type.
					strDefaultData = CType(objControl, MfpRegAppListSetting).ctlRegAppListIcon.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IsIconRegistration, objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IconData)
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
			' This only ever sets Visible to True on the chosen field. Hiding the other field is
			' left to the caller, and an unknown type changes nothing.
			Dim ctlTargetControl As MfpRegAppListSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlRegAppListName
					ctlTargetControl.ctlRegAppListName.Visible = True
				Case CConst.TypeAdminSetting.ctlRegAppListIcon
					ctlTargetControl.ctlRegAppListIcon.Visible = True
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
			Dim ctlTargetControl As MfpRegAppListSetting = GetControlType(objControl)

			' The page control does the actual field-to-object mapping, and the caller's settings
			' reference is passed straight on.
			ctlTargetControl.GUIToObject(objDeviceAdminSetting)
		End Sub

		''' --------------------------------------------------
		''' <summary>
		''' ページを初期化する. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="objParameterInfo">パラメータ情報</param>
		''' <remarks>
		''' 処理が合わない場合はオーバーライドして変更してください. 
		'''  </remarks>
		''' --------------------------------------------------
		Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
			' The name field is set up as an editable value-area text box that shares the page's
			' ToolTip1 and shows its value in the spread. The icon field then gets seven resource
			' strings keyed under the app-group icon settings: enable and disable messages,
			' size-over errors for ordinary and SVG images, an out-of-memory message, and a file
			' filter with its index.
			Dim ctlTargetControl As MfpRegAppListSetting = GetControlType(objControl)
			ctlTargetControl.ctlRegAppListName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRegAppListName), UserComponent.PsaInputText.ControlType.ValueArea, ctlTargetControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			' MaxLength is set after InitControl, so this 16 replaces any limit InitControl
			' applied. The label below is formatted to match it.
			ctlTargetControl.ctlRegAppListName.txtData.MaxLength = 16
			' The supplement label is a format string. With a {1} placeholder it gets a range,
			' e.g. "{0}-{1} characters" becomes "8-16 characters". Otherwise only {0} is filled,
			' e.g. "Up to {0} characters" becomes "Up to 16 characters". A placeholder above {1}
			' makes String.Format throw FormatException.
			If (ctlTargetControl.ctlRegAppListName.txtData.lblSupplement.Text.IndexOf("{1}") > -1) Then
				ctlTargetControl.ctlRegAppListName.txtData.lblSupplement.Text = String.Format(ctlTargetControl.ctlRegAppListName.txtData.lblSupplement.Text, "8", "16")
			Else
				ctlTargetControl.ctlRegAppListName.txtData.lblSupplement.Text = String.Format(ctlTargetControl.ctlRegAppListName.txtData.lblSupplement.Text, "16")
			End If

			'アイコン設定
			ctlTargetControl.ctlRegAppListIcon.InitControl(Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_EnableMessage", "", ""),
														   Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_DisableMessage", "", ""),
														   Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessage", "", ""),
														   Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessageSVG", "", ""),
														   Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_OutMemErrMessage", "", ""),
														   Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_Filter", "", ""),
														   Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_FilterIndex", "", ""),
														   GetDefineItem(CConst.TypeAdminSetting.ctlRegAppListIcon),
														   ctlTargetControl.ToolTip1,
														   objParameterInfo,
														   CConst.DoDispValueOnSpread.Yes)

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
			' Both Case branches are empty, so objDefineItem stays Nothing for every type.
			' InitControl therefore passes Nothing as the definition item to both fields.
			Dim objDefineItem As CDefineItem = Nothing

			With Validater.DefDevicePermanentSetting_RegAppList
				Select Case enmType
					Case CConst.TypeAdminSetting.ctlRegAppListName
					Case CConst.TypeAdminSetting.ctlRegAppListIcon
				End Select
			End With

			Return objDefineItem
		End Function
#End Region

	End Class

End Namespace
