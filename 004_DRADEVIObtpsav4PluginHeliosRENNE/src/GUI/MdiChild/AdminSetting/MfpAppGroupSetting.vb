' Edits one entry of the Open API app group list, chosen by the index given to the constructor:
' its enabled state with its top-menu slot, its group name and its icon. On load, ObjectToGUI
' copies the device data into three setting controls, builds the settings list view, and only then
' attaches the change handlers. Choosing a list row shows just the matching control. GUIToObject
' writes the controls back and moves the group between top-menu entries by clearing the old slot
' before claiming the new one. Refrash rebuilds the top-menu combo while myRefreshFlg stops the
' change handlers.
Imports System.Resources

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting

Namespace GUI.MdiChild.AdminSetting
''' <summary>
''' Works on one app group at a time: every read and write goes through
''' OpenapiAppGroupList(myIndex), and the top-menu list is searched through the helpers at the end
''' of the class.
''' </summary>
Public Class MfpAppGroupSetting
    Inherits AbstractMfpView

#Region " 内部変数定義 "
    Private myMessageBox As CMessageBox
    Private myControl As CControl

    ''' <summary>
    ''' lstSetting_SelectedIndexChanged looks up the selected row's position in this array to find
    ''' the panel to show. It is handed to each CreateViewSubItem call in InitForm.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting

    ''' <summary>
    ''' Position of the edited group in OpenapiAppGroupList. It also picks the Group1 to Group6 node
    ''' type in myInit and is passed to ReviewSubItem.
    ''' </summary>
    Private myIndex As Integer
    ''' <summary>
    ''' The group's own Index string, not its position. UpdateTopMenu stores it as OpenapiAppGroupId
    ''' when a top-menu slot is assigned to this group.
    ''' </summary>
    Private myGroupIndex As String
    ''' <summary>
    ''' True only while Refrash runs, so the DataChanged handlers return without processing the
    ''' combo rebuild.
    ''' </summary>
    Private myRefreshFlg As Boolean
#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' インスタンス宣言用コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"> </param>
    ''' <param name="_DeviceInfo"> </param>
    ''' <param name="_ParameterInfo"> </param>
    ''' <remarks>
    ''' </remarks>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo, ByVal _Index As Integer)
        ' The base class is built first so that m_DeviceInfo and m_ParameterInfo exist before
        ' myInit reads them. InitializeComponent must run before myInit because myInit styles and
        ' positions the designer controls.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        '   この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '   初期処理
        myInit(_Index)
    End Sub
#End Region

#Region " フォームロード/クローズ/トップページ "
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="_Index"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _Index As Integer)
        'indexプロパティ初期化
        myIndex = _Index
        ' An index outside the list's range fails here, before any control is set up.
        myGroupIndex = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).Index

        '   メッセージボックス生成
        Me.myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        '   コントロール操作クラスインスタンス生成
        Me.myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)

        '   フォーム部品をまとめて設定する
        CFormUtility.SetControlStyle(Me, ToolTip1)

        '   タイトルパネルの表示設定
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' Positions 0 to 5 map to Group1 to Group6. Any other index leaves InitControl uncalled.
        Select Case myIndex
            Case 0
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group1, m_ParameterInfo, m_DeviceInfo)

            Case 1
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group2, m_ParameterInfo, m_DeviceInfo)

            Case 2
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group3, m_ParameterInfo, m_DeviceInfo)

            Case 3
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group4, m_ParameterInfo, m_DeviceInfo)

            Case 4
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group5, m_ParameterInfo, m_DeviceInfo)

            Case 5
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group6, m_ParameterInfo, m_DeviceInfo)

        End Select

        ctlAppGroupName.txtData.txtData.Dock = DockStyle.None
        ' Integer division happens before the doubling. For example, a width of 301 gives 301 \ 3
        ' = 100, so the text box gets 200.
        ctlAppGroupName.txtData.txtData.Width = Convert.ToInt32((ctlAppGroupName.Width \ 3) * 2)
        ctlAppGroupName.txtData.txtData.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

        ctlAppGroupName.txtData.lblSupplement.Dock = DockStyle.None
        ' Places the supplement label 5 pixels to the right of the narrowed text box. This only
        ' works because both controls were taken out of docking above.
        ctlAppGroupName.txtData.lblSupplement.Left = ctlAppGroupName.txtData.txtData.Width + 5
        ctlAppGroupName.txtData.lblSupplement.Visible = True
        ctlAppGroupName.txtData.lblSupplement.Anchor = AnchorStyles.Top Or AnchorStyles.Right

        ' Raises the title label 4 pixels above the combo box's top edge.
        ctlAppGroupEnable.lblTitleName_Acs.Top = ctlAppGroupEnable.cmbData.Top - 4

        '   設定コントロールの配置を初期化する
        AllInitialize()


        '   リストビューの初期設定（カラム幅）
        myControl.InitListView(22, False)
    End Sub

    ''' <summary>
    ''' 設定一覧の生成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        '   ListView再表示処理開始（スクロールを最上段に設定）
        myControl.BeginUpdateListView()
        '   ListViewサブアイテム生成
        '　項目名　-　データ　を生成

        myControl.CreateViewSubItem("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_ColumnName_AppGroupEnable", m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).Index, CConst.TypeAdminSetting.ctlAppGroupEnable, myTypeList)

        ' Rows are created in enable, name, icon order between BeginUpdateListView and
        ' EndUpdateListView. Only the enable row also receives the group's Index.
        myControl.CreateViewSubItem("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_ColumnName_AppGroupName", CConst.TypeAdminSetting.ctlAppGroupName, myTypeList)

        ' #18715　対応 BEGIN
        myControl.CreateViewSubItem("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_ColumnName_AppGroupIcon", CConst.TypeAdminSetting.ctlAppGroupIcon, myTypeList)
        ' #18715　対応 END

        '   ListView再表示処理終了
        myControl.EndUpdateListView()
    End Sub

    ''' <summary>
    ''' オブジェクトの値をコントロールに表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        ' #18715　対応 BEGIN
        Dim bolInvalidIconFile As Boolean = False
        ' #18715　対応 END

        '   各データをコントロールに設定（Objectデータ→コントロール）
        ctlAppGroupEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IsEnable, GetTopMenuIndex(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).Index))
        ' The enable control receives both the stored flag and the top-menu slot that currently
        ' points at this group. That slot is "0" when no slot does.
        ctlAppGroupName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).GroupName)
        ' The last argument is checked after this call. When it comes back True, the stored icon
        ' data is cleared and the validators are run again.
        ctlAppGroupIcon.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IsIconRegistration, _
                                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IconData, _
                                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IconFormat, _
                                bolInvalidIconFile)

        ' #18715　対応 BEGIN
        If bolInvalidIconFile = True Then
            ' Clears the stored icon data so that the icon the control reported as invalid is not
            ' kept in the device data.
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IconData = ""
        End If
        ' #18715　対応 END

        '   設定一覧の生成
        InitForm()


        '   コントロールのEnable制御
        SetControlEnable()

        ' #18715　対応 BEGIN
        ' アイコンデータの検証処理
        If bolInvalidIconFile = True Then
            ' Runs every admin validator again so the cleared icon is taken into account before
            ' ReviewSubItem(-1) shows the check results.
            CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)
        End If
        ' #18715　対応 END

        '   単体のコントロールにチェック結果を反映
        myControl.ReviewSubItem(-1)


        '　事象にハンドラを追加
        AddHandlerProcess()

    End Sub

    ''' <summary>
    ''' コントロールに設定された内容をObjectに設定
    ''' </summary>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        ' #18715　対応 BEGIN
        Dim bolBufAppGroupIconEnableFlag As Boolean = False
        ' #18715　対応 END

        Dim strNewMenuIndex As String = ""

        '   退避
        Dim strOldMenuIndex As String = GetTopMenuIndex(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).Index)
        Dim strOldEnable As Boolean = objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IsEnable
        Dim strOldIconEnable As Boolean = objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IsIconRegistration

        '   データを取得（コントロール→Objectデータ）
        ctlAppGroupEnable.GetData(bolBufAppGroupIconEnableFlag, strNewMenuIndex)
        ' When the enable flag reads False, the combo is set to its first entry with change events
        ' turned off and read again. strNewMenuIndex then comes from that entry rather than from
        ' the earlier selection.
        If bolBufAppGroupIconEnableFlag = False Then
            '　クラッシュ対策処置　本来であれば　String.Empyとはじなくてはいけない
            ctlAppGroupEnable.SetCmbChangedEvents(False)
            ctlAppGroupEnable.cmbData.SelectedIndex = 0
            ctlAppGroupEnable.GetData(bolBufAppGroupIconEnableFlag, strNewMenuIndex)
            ctlAppGroupEnable.SetCmbChangedEvents(True)
        End If

        '   チェックボックスのオフ処理を先に行う。トップメニュー情報の上書きをされるため
        If strOldMenuIndex <> "0" Then
            ' The old slot is cleared only when it is set and differs from the new one. For
            ' example, moving from "2" to "3" resets slot 2 to group "0" with SelectFunction
            ' "None", then slot 3 gets myGroupIndex. Keeping "2" leaves the slot as it is and
            ' reassigns it to the same group.
            If strOldMenuIndex <> strNewMenuIndex Then
                '   トップメニュー情報のクリア
                UpdateTopMenu(strOldMenuIndex, "0")
            End If
        End If

        '   チェックボックスのオン処理
        Call ctlAppGroupEnable.GetData(strOldEnable, strNewMenuIndex)
        ' A new slot of "0" means no top-menu entry is claimed, so a change to "0" only clears the
        ' old slot.
        If strNewMenuIndex <> "0" Then
            '   トップメニュー情報の再設定
            UpdateTopMenu(strNewMenuIndex, myGroupIndex)
        End If

        ' The name is read straight into the object. The icon call below fills the icon data and
        ' format in the same way.
        ctlAppGroupName.GetData(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).GroupName)

        ' #18715　対応 BEGIN
        ctlAppGroupIcon.GetData(strOldIconEnable, objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IconData, objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IconFormat)
        ' Writes the flags returned by the GetData calls, not the values captured at the start of
        ' this method.
        objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IsEnable = strOldEnable
        objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).IsIconRegistration = strOldIconEnable
        ' #18715　対応 END
    End Sub
#End Region

#Region " コントロール操作イベント "
    ''' <summary>
    ''' 設定内容一覧クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged

        '   リストビューの選択項目があれば指定されたGroupPanelを表示する

        If lstSetting.SelectedIndices.Count > 0 Then
            ' Hides all three setting controls first, because they share the same filled area and
            ' only the selected one should show.
            AllOff()
            ' The selected row position indexes myTypeList, so rows and array entries must stay in
            ' the same order.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If

    End Sub
#End Region

#Region " Form内共有処理 "

    ''' <summary>
    ''' その他オプション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTextBoxEnable(ByVal strLdapAuthMethod As String, ByVal strAddress As String, ByVal strPort As String)

    End Sub

    ''' <summary>
    ''' 設定コントロールを全て非表示にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()

        ctlAppGroupEnable.Visible = False
        ctlAppGroupName.Visible = False
        ctlAppGroupIcon.Visible = False

    End Sub

    ''' <summary>
    ''' 設定コントロールの配置を初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()

        ' All three controls fill the same area on top of each other, so their Visible settings
        ' decide which one shows.
        ctlAppGroupEnable.Dock = DockStyle.Fill
        ctlAppGroupName.Dock = DockStyle.Fill
        ctlAppGroupIcon.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' 事象にハンドラを追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        ' Attached at the end of ObjectToGUI, after SetData has filled the controls, so loading
        ' the values does not run DataChengedProcess.
        AddHandler ctlAppGroupEnable.DataChanged, AddressOf ctlAppGroupEnable_DataChanged
        AddHandler ctlAppGroupName.DataChanged, AddressOf ctlAppGroupName_DataChanged
        AddHandler ctlAppGroupIcon.DataChanged, AddressOf ctlAppGroupIcon_DataChanged
    End Sub
#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' Each handler returns early during Refrash. Otherwise it passes its own setting type to
    ''' DataChengedProcess.
    ''' </summary>
    Private Sub ctlAppGroupEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) ' #19420　対応

        If myRefreshFlg = True Then
            Exit Sub
        End If

        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAppGroupEnable, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' Same flag check as the enable handler, then passes the name setting type to
    ''' DataChengedProcess.
    ''' </summary>
    Private Sub ctlAppGroupName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) ' #19420　対応

        If myRefreshFlg = True Then
            Exit Sub
        End If

        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAppGroupName, m_ParameterInfo, m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' Same flag check as the other handlers, then passes the icon setting type to
    ''' DataChengedProcess.
    ''' </summary>
    Private Sub ctlAppGroupIcon_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) ' #19420　対応

        If myRefreshFlg = True Then
            Exit Sub
        End If

        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAppGroupIcon, m_ParameterInfo, m_DeviceInfo)


    End Sub

#End Region

    ''' <summary>
    ''' Every control is filled and every handler attached from here, on the form's Load event, not
    ''' in the constructor.
    ''' </summary>
    Private Sub MfpServerSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '   オブジェクトの値をコントロールに設定
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' 最終チェックの入口に処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Shadows Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ' Hides the base member and checks only this group's position through the shared control
        ' helper.
        Return myControl.ReviewSubItem(myIndex)
    End Function

    Public Sub Refrash()
        Try
            ' 一覧更新時にイベントでSetControlEnable()を呼ぶため.
            myRefreshFlg = True

            ' Reads the group's own Index, which GetAppGroupMenuList uses when it builds the menu
            ' choices for this group.
            Dim strGroupIndex As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(myIndex).Index
            Dim strTopMenuIndex As String = "0"
            ' Falls back to "0" when nothing is selected, so the value restored after the rebuild
            ' is defined.
            If ctlAppGroupEnable.cmbData.SelectedIndex >= 0 Then
                strTopMenuIndex = ctlAppGroupEnable.cmbData.SelectedValue.ToString
            End If
            ' イベント起さないよう状態設定
            If True Then
                ctlAppGroupEnable.SetCmbChangedEvents(False)
                Try
                    ' #20205 BEGIN
                    Try
                        ' Rebuilds the combo items with change events off, then puts back the
                        ' previously selected value.
                        CFormUtility.SetComboBoxItem(ctlAppGroupEnable.cmbData, CAdmin.GetAppGroupMenuList(True, strGroupIndex, m_DeviceInfo))
                        ctlAppGroupEnable.cmbData.SelectedValue = strTopMenuIndex
                        ctlAppGroupEnable.SetCmbChangedEvents(True)

                        ' #20205 END
                    Catch
                    End Try
                Finally
                    ' The flag is reset here and again in the outer Finally, so it ends False
                    ' whether or not the rebuild throws.
                    myRefreshFlg = False
                End Try
            End If
        Catch ex As Exception
            Throw ex
        Finally
            myRefreshFlg = False
        End Try
    End Sub

    Private Sub SetControlEnable()

    End Sub

    ' #20205 BEGIN
    ''' <summary>
    ''' トップメニュー情報の取得
    ''' </summary>
    ''' <param name="strAppGroupId"></param>
    ''' <remarks></remarks>
    Private Function GetTopMenuIndex(ByVal strAppGroupId As String) As String
        ' Returns the Index of the first top-menu entry whose OpenapiAppGroupId matches, or "0"
        ' when none does. For example, if entry "4" holds group "12", looking up "12" returns "4".
        Dim strIndex As String = "0"

        For Each objTopMenu As Permanent.Parameter.CPanelTopMenu In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList
            If objTopMenu.OpenapiAppGroupId.Equals(strAppGroupId) = True Then
                strIndex = objTopMenu.Index
                Exit For
            End If
        Next
        Return strIndex
    End Function

    ''' <summary>
    ''' トップメニュー情報の取得
    ''' </summary>
    ''' <param name="strAppGroupId"></param>
    ''' <remarks></remarks>
    Private Function GetTopMenuObject(ByVal strAppGroupId As String) As Permanent.Parameter.CPanelTopMenu
        ' Same search as GetTopMenuIndex, but it returns the entry itself, or Nothing when no
        ' entry matches.
        Dim objPanelTopMenu As Permanent.Parameter.CPanelTopMenu = Nothing

        For Each objTopMenu As Permanent.Parameter.CPanelTopMenu In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList
            If objTopMenu.OpenapiAppGroupId.Equals(strAppGroupId) = True Then
                objPanelTopMenu = objTopMenu
                Exit For
            End If
        Next
        Return objPanelTopMenu
    End Function

    ''' <summary>
    ''' トップメニュー情報の設定
    ''' </summary>
    ''' <param name="strMenuIndex"></param>
    ''' <param name="strAppGroupId"></param>
    ''' <remarks></remarks>
    Private Sub UpdateTopMenu(ByVal strMenuIndex As String, ByVal strAppGroupId As String)

        ' Changes only the first entry whose Index matches, and changes nothing when none matches.
        ' A group id of "0" marks the slot as unassigned with SelectFunction "None". Any other id
        ' sets SelectFunction to "OpenapiAppGroup".
        For Each objTopMenu As Permanent.Parameter.CPanelTopMenu In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList
            If objTopMenu.Index.Equals(strMenuIndex) = True Then
                objTopMenu.OpenapiAppGroupId = strAppGroupId
                If strAppGroupId <> "0" Then
                    objTopMenu.SelectFunction = "OpenapiAppGroup"
                Else
                    objTopMenu.SelectFunction = "None"
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' トップメニュー要素の重複しないIndexを取得する
    ''' </summary>
    ''' <param name="intDefaultIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNewGroupIndex(ByVal intDefaultIndex As Integer) As String
        ' Counts up from the default until no app group uses the value. For example, with a
        ' default of 1 and groups using "1" and "2", it returns "3".
        Dim strIndex As String = intDefaultIndex.ToString

        While GetDupGroupIndex(strIndex)
            strIndex = (Convert.ToInt32(strIndex) + 1).ToString
        End While
        Return strIndex
    End Function

    ''' <summary>
    ''' トップメニュー要素の指定したIndexが使用されているか取得する
    ''' </summary>
    ''' <param name="strIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDupGroupIndex(ByVal strIndex As String) As Boolean
        Dim bolRet As Boolean = False

        ' Checks the Index of the app groups in OpenapiAppGroupList, not the top-menu entries, and
        ' stops at the first match.
        For Each objTopMenu As Permanent.Parameter.COpenapiAppGroup In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList
            If objTopMenu.Index.Equals(strIndex) = True Then
                bolRet = True
                Exit For
            End If
        Next

        Return bolRet
    End Function
    ' #20205 END
End Class
End Namespace
