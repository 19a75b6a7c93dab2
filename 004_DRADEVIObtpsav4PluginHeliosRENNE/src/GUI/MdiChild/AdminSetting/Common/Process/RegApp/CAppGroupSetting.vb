' Connects the generic admin-setting screen, which identifies items by CConst.TypeAdminSetting
' values, to one MfpAppGroupSetting control with three children for a group's enabled state, name
' and icon. Each public shared method casts the given control through GetControlType, then selects
' one child by type value. Through that child it reads the value or text, returns or shows the
' child, or builds a default string from one row of the original OpenapiAppGroupList. InitControl
' configures all three children, using validation definitions from GetDefineItem, a menu list for
' the given menu number, and resource texts. GUIToObject lets the container write the edited
' values back.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.RegApp
    ''' <summary>
    ''' [IP-1.aプラグイン化]アプリケーショングループの管理情報出力クラス
    '''   コントロール群ではなく、単一のコントロールに対するクラス変更を行う
    ''' [Ver4.0]
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CAppGroupSetting
        ''' <summary>
        ''' The single cast point for the class. DirectCast throws InvalidCastException when
        ''' objControl is not an MfpAppGroupSetting.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As MfpAppGroupSetting
            Return DirectCast(objControl, MfpAppGroupSetting)
        End Function
        ''' <summary>
        ''' [IP-1.aプラグイン化]表示用の値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">管理転送設定グループTEBLかの判断する変数</param>
        ''' <returns>表示用の値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Stays "" for any type other than enable, name or icon.
            Dim strResult As String = ""
            ' The cast happens before the Select, so a wrong control type fails even for an
            ' unmatched enmType.
            Dim objMfpAppGroupSetting As MfpAppGroupSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppGroupEnable
                    ' All three children share the same reader pair: GetValue here and GetText in
                    ' GetDisplayValue.
                    strResult = objMfpAppGroupSetting.ctlAppGroupEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlAppGroupName
                    strResult = objMfpAppGroupSetting.ctlAppGroupName.GetValue()
                Case CConst.TypeAdminSetting.ctlAppGroupIcon
                    strResult = objMfpAppGroupSetting.ctlAppGroupIcon.GetValue()

            End Select

            Return strResult
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示用テキストを取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">管理転送設定グループTEBLかの判断する変数</param>
        ''' <returns>表示用テキスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Uses the same three-way dispatch as GetDisplayData, but returns each child's display
            ' text. Unmatched types give "".
            Dim strResult As String = ""
            Dim objMfpAppGroupSetting As MfpAppGroupSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppGroupEnable
                    strResult = objMfpAppGroupSetting.ctlAppGroupEnable.GetText()
                Case CConst.TypeAdminSetting.ctlAppGroupName
                    strResult = objMfpAppGroupSetting.ctlAppGroupName.GetText()
                Case CConst.TypeAdminSetting.ctlAppGroupIcon
                    strResult = objMfpAppGroupSetting.ctlAppGroupIcon.GetText()
            End Select

            Return strResult

        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]コントロール取得
        ''' </summary>
        ''' <param name="objControl">対象コントロール</param>
        ''' <param name="enmType">コントロール識別用</param>
        ''' <returns>取得コントロール</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control

            ' Returns the child for the given type, so the caller can work with it directly.
            Dim objMfpAppGroupSetting As MfpAppGroupSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppGroupEnable
                    Return objMfpAppGroupSetting.ctlAppGroupEnable
                Case CConst.TypeAdminSetting.ctlAppGroupName
                    Return objMfpAppGroupSetting.ctlAppGroupName
                Case CConst.TypeAdminSetting.ctlAppGroupIcon
                    Return objMfpAppGroupSetting.ctlAppGroupIcon
            End Select

            ' Reached only for types outside the three group items.
            Return Nothing

        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]デフォルト値取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">比較用オブジェクト</param>
        ''' <param name="enmType">管理転送設定グループTEBLの項目名称を判断する変数</param>
        ''' <param name="objControl">対象コントロール</param>
        ''' <param name="intIndex">管理転送設定グループTEBLの行インデックス</param>
        ''' <returns>デフォルトの値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting _
                                            , ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Windows.Forms.Control _
                                            , ByVal intIndex As Integer) As String

            ' intIndex selects a row of OpenapiAppGroupList in the original settings and is used
            ' without any check, so it must be a valid index of that list. The cast runs only
            ' inside a matching Case, so an unmatched type returns "" without touching objControl.
            Dim strResult As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppGroupEnable
                    ' The enable child's string combines the row's IsEnable flag with a top-menu
                    ' index. That index is found by passing the row's Index to GetTopMenuIndex as
                    ' the group id to look up.
                    strResult = GetControlType(objControl).ctlAppGroupEnable.CreateValueList( _
                    objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(intIndex).IsEnable, _
                    GetTopMenuIndex(objOriginalDeviceAdminSetting, objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(intIndex).Index))
                Case CConst.TypeAdminSetting.ctlAppGroupName
                    ' The name is returned exactly as stored, without going through any child
                    ' control.
                    strResult = objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(intIndex).GroupName
                Case CConst.TypeAdminSetting.ctlAppGroupIcon
                    ' IsIconRegistration and IconData from the same row go to the icon child's
                    ' CreateValueList.
                    strResult = GetControlType(objControl).ctlAppGroupIcon.CreateValueList( _
                    objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(intIndex).IsIconRegistration, _
                    objOriginalDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(intIndex).IconData)

            End Select

            ' Returns "" when the type matches none of the three cases.
            Return strResult

        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示項目
        ''' </summary>
        ''' <param name="objControl">対象オブジェクト</param>
        ''' <param name="enmType">管理転送設定グループTEBL用</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            ' Only sets Visible to True on the selected child. Other children are never hidden,
            ' and an unmatched type changes nothing.
            Dim objMfpAppGroupSetting As MfpAppGroupSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppGroupEnable
                    objMfpAppGroupSetting.ctlAppGroupEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlAppGroupName
                    objMfpAppGroupSetting.ctlAppGroupName.Visible = True

                Case CConst.TypeAdminSetting.ctlAppGroupIcon
                    objMfpAppGroupSetting.ctlAppGroupIcon.Visible = True

            End Select

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]GUI level to Object level
        ''' </summary>
        ''' <param name="objControl">設定対象コントロール</param>
        ''' <param name="objDeviceAdminSetting">値を格納するオブジェクト</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            ' Delegates entirely to the container's GUIToObject. The ByRef settings object is
            ' passed straight on.
            Dim objMfpAppGroupSetting As MfpAppGroupSetting = GetControlType(objControl)
            objMfpAppGroupSetting.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]コントロール初期化
        ''' </summary>
        ''' <param name="objControl">初期設定対象コントロール</param>
        ''' <param name="objParameterInfo">上位インタフェース情報</param>
        ''' <param name="objDevice">取得管理情報を保持しているオブジェクト生成</param>
        ''' <param name="intMenuNo">取得管理情報を設定するコントロールに対する項番</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV719.CDevice, ByVal intMenuNo As Integer)
            ' The enable child gets its CDefineItem, the list from
            ' Utility.CAdmin.GetAppGroupMenuList built from intMenuNo and objDevice, the shared
            ' ToolTip1, and resource texts for the checked and unchecked states. The name child is
            ' set up for all input types and not read-only. Only after that are its maximum length
            ' and hint label changed, and then the icon child gets its resource messages, file
            ' filter and definition.
            Dim objMfpAppGroupSetting As MfpAppGroupSetting = GetControlType(objControl)

            'Openapi対応で使用したアプリケーショングループ
            objMfpAppGroupSetting.ctlAppGroupEnable.InitControl( _
                                                                    GetDefineItem(CConst.TypeAdminSetting.ctlAppGroupEnable), _
                                                                    Utility.CAdmin.GetAppGroupMenuList(True, intMenuNo, objDevice), _
                                                                    objMfpAppGroupSetting.ToolTip1, objParameterInfo, _
                                                                    Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupEnable_Checked", "", ""), _
                                                                    Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupEnable_UnChecked", "", ""), _
                                                                    "", CConst.DoControlEnable.Yes, CConst.DoDispValueOnSpread.Yes)

            'アプリケーショングループ名称
            objMfpAppGroupSetting.ctlAppGroupName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAppGroupName), GUI.UserComponent.PsaInputText.ControlType.All, _
                                                                objMfpAppGroupSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' #1093 : アプリケーショングループ名の入力上限を16に変更 2017.07.12 ---------<<
            objMfpAppGroupSetting.ctlAppGroupName.txtData.txtData.MaxLength = 16
            'エラーメッセージ中の{0}に入力値の下限(8)を、{1}に16（入力上限）を入れる。
            If objMfpAppGroupSetting.ctlAppGroupName.txtData.lblSupplement.Text.IndexOf("{1}") > -1 Then
                ' The label text is overwritten in place with the formatted result. For a template
                ' such as "{0} to {1}", the result is "8 to 16". After formatting, the label no
                ' longer holds the "{1}" placeholder that this check looks for.
                objMfpAppGroupSetting.ctlAppGroupName.txtData.lblSupplement.Text = String.Format( _
                    objMfpAppGroupSetting.ctlAppGroupName.txtData.lblSupplement.Text, _
                    "8", _
                    "16")
            Else
                ' Used when the template has no "{1}", so "16" fills "{0}". For example, "up to
                ' {0}" becomes "up to 16".
                objMfpAppGroupSetting.ctlAppGroupName.txtData.lblSupplement.Text = String.Format( _
                    objMfpAppGroupSetting.ctlAppGroupName.txtData.lblSupplement.Text, _
                    "16")
            End If
            ' #1093 : End ----------------------------------------------------------------------------->>
            objMfpAppGroupSetting.ctlAppGroupIcon.InitControl(Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_EnableMessage", "", ""),
                                                Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_DisableMessage", "", ""),
                                                Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessage", "", ""),
                                                Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_SizeOverErrMessageSVG", "", ""),
                                                Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_OutMemErrMessage", "", ""),
                                                Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_Filter", "", ""),
                                                Library.CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupIcon_FilterIndex", "", ""),
                                                GetDefineItem(CConst.TypeAdminSetting.ctlAppGroupIcon),
                                                objMfpAppGroupSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]アプリケーショングループの入力チェック設定取得
        ''' </summary>
        ''' <param name="enmType">管理転送設定グループTEBLを判断する変数</param>
        ''' <returns>管理転送設定グループ設定の場合、CDefineItemオブジェクト</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

            ' Each of the three group items maps to its own definition in
            ' DefDevicePermanentSetting_AppGroup, which InitControl passes to the matching child.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppGroupEnable
                    Return Define.Validater.DefDevicePermanentSetting_AppGroup.AppGroupEnabled
                Case CConst.TypeAdminSetting.ctlAppGroupName
                    Return Define.Validater.DefDevicePermanentSetting_AppGroup.AppGroupName
                Case CConst.TypeAdminSetting.ctlAppGroupIcon
                    Return Define.Validater.DefDevicePermanentSetting_AppGroup.AppGroupIcon
            End Select

            ' Any other type gets no definition.
            Return Nothing
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]トップメニューインデックス取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">管理情報オブジェクト</param>
        ''' <param name="strAppGroupId">アプリケーショングループID</param>
        ''' <returns>トップメニューのインデックス</returns>
        ''' <remarks></remarks>
        Private Shared Function GetTopMenuIndex(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting _
                                                , ByVal strAppGroupId As String) As String
            ' 初期値設定
            Dim strIndex As String = "0"
            ' Scans PanelTopMenuList in order and stops at the first entry whose OpenapiAppGroupId
            ' equals the given id, so if ids repeat, the earliest entry wins. For example, entries
            ' with id and Index pairs ("2","1") and ("5","3") give "3" for id "5".
            For Each objPanelTopMenu As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu In objOriginalDeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList
                If objPanelTopMenu.OpenapiAppGroupId.Equals(strAppGroupId) Then
                    strIndex = objPanelTopMenu.Index
                    Exit For
                End If
            Next
            ' Returns "0" when no top-menu entry has the id, for example id "7" in the list above.
            Return strIndex
        End Function
    End Class
End Namespace
