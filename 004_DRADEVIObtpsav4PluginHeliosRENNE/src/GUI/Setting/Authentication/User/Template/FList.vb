' Shows a dialog listing the user-setting templates from the device view's template store and
' returns copies of the one the user picks. Construction styles the form and builds the four
' columns. The Load event fills the rows, marks and preselects the default template, and enables
' or locks the list according to rdoUseDefault. Selection changes turn OK on or off. OK copies the
' template at the row's stored position from both UserTemplateList and UserTemplateListV50, so the
' rows and both lists must keep the same order because one index addresses all three.
Imports DRADEVIO.bt.psa.v2.plugin.InterfaceDefine.template
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Authentication.User.Template
Public Class FList

#Region "Declare"
    ''' <summary>
    ''' Sub-item positions of the four columns. DispList adds the sub-items in this same order after
    ''' the number text, so the values must stay 0 to 3 in column order.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0              '番号
    Private Const SUBITEM_NAME As Integer = 1                '名前
    Private Const SUBITEM_PRINT_ENABLED As Integer = 2       '機能設定
    Private Const SUBITEM_LIMIT_MANAGE As Integer = 3        '制限値

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As v4.DataObjectV719.CDevice
    Private myMessageBox As Library.CMessageBox
    Private myListColumnCollection As CListColumnCollection
    ''' <summary>
    ''' Row index of the template flagged IsDefault, set by DispList. The value -1 means none was
    ''' found, and setDefaultTemplate then clears the selection instead of selecting a row.
    ''' </summary>
    Private myDefaultTemplate As Integer = -1

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Both selected templates stay Nothing until OK is clicked, so a cancelled dialog leaves
    ''' SelectedTemplate and SelectedTemplateV50 as Nothing.
    ''' </summary>
    Private myTemplateV50 As CUserSettingTemplateV50
    ReadOnly Property SelectedTemplate() As CUserSettingTemplate
        Get
            Return myTemplate
        End Get
    End Property
    Private myTemplate As CUserSettingTemplate


    ReadOnly Property SelectedTemplateV50() As CUserSettingTemplateV50
        Get
            Return myTemplateV50
        End Get
    End Property

#End Region

#Region "コンストラクタ"
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As v4.DataObjectV719.CDevice, ByVal _VisibleCancelButton As Boolean)
        InitializeComponent()

        myInit(_ParameterInfo, _DeviceInfo, _VisibleCancelButton)
    End Sub
#End Region

#Region "初期化"

    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As v4.DataObjectV719.CDevice, ByVal _VisibleCancelButton As Boolean)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)
        myTemplate = Nothing
        myTemplateV50 = Nothing
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ttlSelectAuthMode, hlpSelectAuthMode, myParameterInfo.HelpFolderPath, True, False, True)

        Me.InitListView()

        ' Without a Cancel button, OK moves into Cancel's place and the title-bar close box is
        ' removed, so OK is the visible way to leave the dialog.
        If Not _VisibleCancelButton Then
            btnOK.Left = btnCancel.Left
            btnCancel.Visible = False
            Me.ControlBox = False
        End If
    End Sub

    ''' <summary>
    ''' リストの初期化を行います
    '''</summary>
    Private Sub InitListView()
        ' The columns must be built before ResetListColumns, which reads myListColumnCollection.
        Me.CreateListColumns()

        '--------------------------------
        '設定
        '--------------------------------
        CFormUtility.SetListViewStyle(lstAuthTemplate, Nothing, Nothing, False)
        '--------------------------------
        '登録
        '--------------------------------
        Me.ResetListColumns()
    End Sub

    ''' <summary>
    ''' リストのカラムの追加
    ''' </summary>
    Private Sub CreateListColumns()
        myListColumnCollection = New CListColumnCollection
        myListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_TemplateName", "", ""), -2, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_PRINT_ENABLED, CResource.GetResource("ListColumn_FunctionSetting2", "", ""), 170, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_LIMIT_MANAGE, CResource.GetResource("ListColumn_LimitOn", "", ""), 170, HorizontalAlignment.Left, True))
    End Sub

    Private Sub ResetListColumns()
        ' ListView.Clear removes both the items and the column headers, so the headers are rebuilt
        ' from myListColumnCollection each time.
        lstAuthTemplate.Clear()

        Dim objColumns As ListView.ColumnHeaderCollection = lstAuthTemplate.Columns
        For Each objListColumn As CListColumn In myListColumnCollection
            objListColumn.AddColumn(objColumns)
        Next

    End Sub

#End Region

#Region "OK・キャンセル"
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' Tag holds the zero-based position written by DispList. For example, the third row
        ' carries "2" although it shows "3" or "3*", and that same position indexes both template
        ' lists below. SelectedItems(0) relies on OK being enabled only while a row is selected.
        Dim iIndex As Integer = System.Convert.ToInt32 _
                (lstAuthTemplate.SelectedItems(0).Tag)
        myTemplate = _
            CType(myParameterInfo.FDeviceView.GetTemplate.UserTemplateList(iIndex).Copy, _
                           CUserSettingTemplate)

        myTemplateV50 = _
            CType(myParameterInfo.FDeviceView.GetTemplate.UserTemplateListV50(iIndex).Copy, _
                           CUserSettingTemplateV50)
        ' Setting DialogResult closes a modally shown form and hands OK back to the ShowDialog
        ' caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

#End Region

#Region "リストボックス制御"

#Region "フォームロード"
    Private Sub FList_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The list is filled before its enabled state is set, so any default row is already
        ' selected when the list gets locked.
        DispList()
        If rdoUseDefault.Checked Then
            SetTemplateListEnable(False)
        Else
            SetTemplateListEnable(True)
        End If
    End Sub
#End Region

#Region "リスト表示"

    ''' <summary>
    ''' Rebuilds the rows from UserTemplateListV50. Each row shows its one-based number with "*"
    ''' added for the default, then the name and the function and limit texts built from the
    ''' template's converted auth settings, and keeps its zero-based position in Tag. For example,
    ''' if the second of three templates is the default, the rows read "1", "2*", "3", iDefault
    ''' becomes 1, and that row is preselected.
    ''' </summary>
    Private Sub DispList()
        Dim iNo As Integer
        Dim strNumber As String
        Dim iDefault As Integer = -1

        Dim objAuthUserSetting As v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = Nothing
        Dim objAppOption As v2.plugin.InterfaceDefine.AppOption.CAppOption = CParameterInfo.GetAppOption
        ' These device capabilities are read once and then passed to the conversion and
        ' column-text helpers for every row.
        Dim blnEnableOriginality As Boolean = myDeviceInfo.IsMonoMachine
        Dim blnDeviceIsInstalled As Boolean = _
            myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
        Dim blnEnableLanFax As Boolean = _
            myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax
        Dim blnSparrow2 As Boolean = _
            myDeviceInfo.IsSparrow_2_AIO_Device()

        '--------------------------------
        'リストボックスを初期化する
        '--------------------------------
        '番号のカウンタを初期化
        iNo = 0
        ' Redrawing is suspended while the rows are rebuilt and resumed by EndUpdate below.
        Me.lstAuthTemplate.BeginUpdate()
        '今までのitemsを削除
        Me.lstAuthTemplate.Items.Clear()

        'ソートを解除
        Me.lstAuthTemplate.ListViewItemSorter = Nothing
        ' When the V50 list is Nothing, the list stays empty, nothing is preselected and
        ' SetEnabledButtons disables OK.
        If Not myParameterInfo.FDeviceView.GetTemplate.UserTemplateListV50() Is Nothing Then
            Dim objAuthTempItem As CUserSettingTemplateV50
            For Each objAuthTempItem In myParameterInfo.FDeviceView.GetTemplate.UserTemplateListV50()
                '----------------
                '番号を作成
                '----------------
                strNumber = (iNo + 1).ToString()
                ' If several templates are flagged default, each gets a "*" but iDefault keeps the
                ' last one.
                If objAuthTempItem.IsDefault Then
                    strNumber = strNumber & "*"
                    iDefault = iNo
                End If
                Dim objItem As ListViewItem = Me.lstAuthTemplate.Items.Add(strNumber)

                'Templateの権限情報
                v4.DataConvertV719.UnityToUnity.v50tov719.UserAuth.CUser.ConvertAuthUserSetting(objAuthTempItem.Template.AuthUserSetting,
                                                                                        objAuthUserSetting, objAppOption, blnEnableOriginality)

                'テンプレート名
                objItem.SubItems.Add(objAuthTempItem.TemplateName)
                'プリント可否
                objItem.SubItems.Add(myParameterInfo.GetUserPrintEnabled(objAuthUserSetting, _
                                            blnDeviceIsInstalled, blnEnableLanFax, blnSparrow2))
                '制限値
                objItem.SubItems.Add(myParameterInfo.GetLimitManage(objAuthUserSetting.TotalPrint, _
                                                                    objAuthUserSetting.ColorPrint, _
                                                                    objAuthUserSetting.BwPrint))
                objItem.Tag = iNo.ToString()
                '番号のカウンタを進める
                iNo += 1
            Next
        End If
        '再描画を可にする
        Me.lstAuthTemplate.EndUpdate()

        '----------------------------
        'デフォルトが設定されている場合、デフォルトを選択
        '----------------------------
        If iDefault <> -1 Then
            lstAuthTemplate.Items(iDefault).Selected = True
            ' Remembered so that choosing rdoUseDefault later can reselect this row.
            myDefaultTemplate = iDefault
        End If


        'ボタンの状態を決める
        SetEnabledButtons()

    End Sub
#End Region

#Region "ボタンのEnable/Disable制御"
    ''' <summary>
    ''' OK is enabled exactly when at least one row is selected. This runs after filling the list
    ''' and on every selection change.
    ''' </summary>
    Private Sub SetEnabledButtons()
        If lstAuthTemplate.SelectedItems.Count = 0 Then
            '選択されていない
            btnOK.Enabled = False
        Else
            '選択されている
            btnOK.Enabled = True
        End If
    End Sub
#End Region

    'リストでの選択項目が変更された場合、ボタンの制御を行う
    Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstAuthTemplate.SelectedIndexChanged
        Me.SetEnabledButtons()
    End Sub

    'リストでの項目がダブルクリックされた場合、ボタンを押したものとする
    Private Sub lstAuthTemplate_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstAuthTemplate.DoubleClick
        ' PerformClick raises Click only when the button can be selected, so a double-click does
        ' nothing while OK is disabled.
        Me.btnOK.PerformClick()
    End Sub

#End Region

#Region "キー制御"
    ''' <summary>
    ''' Alt + F4 によるフォームを閉じる操作をCancel時と同じ動作にする。
    ''' </summary>
    Private Sub FList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.Alt Then
            If e.KeyCode = Keys.F4 Then
                ' Routed through the Cancel button so that Alt+F4 ends with the same
                ' DialogResult.Cancel.
                btnCancel.PerformClick()
            End If
        End If

    End Sub
#End Region

#Region "HELP"
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, hlpSelectAuthMode)
    End Sub
#End Region

#Region "テンプレートを使うを選択時の動き"
    '----------------------------------------------------
    ' テンプレートリストのEnable制御
    '----------------------------------------------------
    Private Sub SetTemplateListEnable(ByVal bEnable As Boolean)
        lstAuthTemplate.Enabled = bEnable
    End Sub

    '----------------------------------------------------
    ' テンプレートを使わないの選択状態変更時
    '----------------------------------------------------

    Private Sub rdoUseDefault_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoUseDefault.CheckedChanged
        ' Choosing the default option reselects the default row before locking the list, so OK
        ' then returns the default template. Clearing the option only unlocks the list and keeps
        ' the current selection.
        If rdoUseDefault.Checked = True Then
            Me.setDefaultTemplate()
            SetTemplateListEnable(False)
        Else
            SetTemplateListEnable(True)
        End If
    End Sub


    Private Sub setDefaultTemplate()
        ' With no default template the selection is cleared, leaving nothing for OK to return.
        If myDefaultTemplate = -1 Then
            lstAuthTemplate.SelectedItems.Clear()
            Return
        End If
        If lstAuthTemplate.Items.Count >= myDefaultTemplate Then
            If lstAuthTemplate.Items(myDefaultTemplate).Selected = False Then
                Me.lstAuthTemplate.Items(myDefaultTemplate).Selected = True
            End If
        End If

    End Sub

#End Region

End Class
End Namespace
