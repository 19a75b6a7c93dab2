' Provides the same Shared entry points as the other admin-setting process classes for the
' security information page, an MfpSecurityInfo control, so callers can treat every page alike.
' None of the methods reads or changes a page field. The getters return an empty string or Nothing
' whatever the type, and the Subs change nothing. GetControlType still runs in most methods, so a
' control of another page type raises InvalidCastException even though no field is used.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process

	''' <summary>
	''' The class is stateless and made only of Shared members, like the other process classes.
	''' </summary>
	Public Class CSecurityInfo

#Region "検索以外の操作"

		''' --------------------------------------------------
		''' <summary>
		''' Controlの型をMfpSecurityInfoにキャストする </summary>
		''' <param name="objControl"> 対象のコントロール </param>
		''' <returns>   変換後のコントロール型 </returns>
		''' --------------------------------------------------
		Private Shared Function GetControlType(ByVal objControl As Control) As MfpSecurityInfo
			' This throws InvalidCastException for a control that is not MfpSecurityInfo, which is
			' the only effect of calling most methods below.
			Dim objTargetControl As MfpSecurityInfo = CType(objControl, MfpSecurityInfo)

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
			' The result is "" whatever enmType is, so a comparison with GetDefaultData sees two
			' empty strings.
			Dim strDisplayData As String = ""
			Dim ctlTargetControl As MfpSecurityInfo = GetControlType(objControl)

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
			' This also returns "" for every type, so the display value and the internal value are
			' the same on this page.
			Dim strDisplayValue As String = ""
			Dim ctlTargetControl As MfpSecurityInfo = GetControlType(objControl)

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
			' The cast runs even though the result is not used, so a wrong control type still
			' throws here.
			Dim ctlTargetControl As MfpSecurityInfo = GetControlType(objControl)

			' Nothing is returned for every type, so callers that use the returned control must
			' handle Nothing.
			Return Nothing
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
			' There is no cast here, so any control, or Nothing, is accepted and "" is returned.
			Dim strDefaultData As String = ""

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
			' The control is cast and no field is made visible.
			Dim ctlTargetControl As MfpSecurityInfo = GetControlType(objControl)

		End Sub

		''' --------------------------------------------------
		''' <summary>
		''' 内部表現データに変換する. </summary>
		''' <param name="objControl">対象となるコントロール</param>
		''' <param name="objDeviceAdminSetting">変換後のCDeviceAdminSetting</param>
		''' <remarks></remarks>
		''' --------------------------------------------------
		Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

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
			' The control is cast and no field is initialised, so this page has no definition
			' items or tooltips to set up.
			Dim ctlTargetControl As MfpSecurityInfo = GetControlType(objControl)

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
			' The Select below has no cases, so the result is Nothing for every type.
			Dim objDefineItem As CDefineItem = Nothing

			Select Case enmType
			End Select

			Return objDefineItem
		End Function
#End Region

	End Class

End Namespace
