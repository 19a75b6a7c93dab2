' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.Auth.Template
    ''' <summary>
    ''' Dialog that lists the authentication templates this device can use and lets the user pick
    ''' one. Rows are built in DispList when the form loads, filtered through IsView. On OK, the
    ''' chosen template is exposed through SelectedTemplate.
    ''' </summary>
    Public Class FList

#Region "定数"
        ''' <summary>リストビューカラム位置定数</summary>
        Private Const SUBITEM_NUMBER As Integer = 0

        ''' <summary>リストビューカラム位置定数</summary>
        Private Const SUBITEM_NAME As Integer = 1

        ''' <summary>リストビューカラム位置定数</summary>
        Private Const SUBITEM_AUTH_MODE As Integer = 2

#End Region

#Region "変数"
        ''' <summary>
        ''' Parent-screen settings. They supply the message box title, help folder, template source
        ''' and the display text for an authentication mode.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV719.CDevice
        Private myMessageBox As Library.CMessageBox
        Private myListColumnCollection As MainControl.CListView.CListColumnCollection
        Private myTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate
        ''' <summary>
        ''' When True, IsView uses the stricter filter for the VLAN detail screen. It is set in the
        ''' constructor and read only when the list is filled on Load.
        ''' </summary>
        Private myVLANDetail As Boolean
#End Region

#Region " Windows フォーム デザイナで生成されたコード "

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, Optional ByVal _IsVLANDetail As Boolean = False)
            MyBase.New()

            'この呼び出しはWindows フォーム デザイナで必要です。
            InitializeComponent()

            'InitializeComponent() 呼び出しの後で初期化を追加します。
            myVLANDetail = _IsVLANDetail
            Call myInit(_ParameterInfo, _DeviceInfo)
        End Sub

#End Region

#Region "プロパティ"
        ''' <summary>選択されたテンプレート</summary>
        Public ReadOnly Property SelectedTemplate() As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate
            Get
                ' Stays Nothing unless OK was pressed, because myInit clears it and only
                ' btnOK_Click assigns it.
                Return Me.myTemplate
            End Get
        End Property
#End Region

#Region "メソッド"

#Region "初期化"
        ''' <summary>
        ''' 初期化型
        ''' </summary>
        ''' <param name="_ParameterInfo">親画面の設定</param>
        ''' <param name="_DeviceInfo">デバイス情報</param>
        ''' <remarks></remarks>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
            'myParameter初期化
            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo
            Me.myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)
            Me.myTemplate = Nothing

            'フォーム内コントロール初期化
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, _
                                                Me.btnOK, Me.btnCancel, Nothing, Me.ttlSelectAuthMode, Me.hlpSelectAuthMode, myParameterInfo.HelpFolderPath, True, _
                                                False, True)

            ' Called once from the constructor, so the columns exist before FList_Load fills the
            ' rows.
            InitListView()

        End Sub
#End Region

        Private Sub InitListView()

            '情報表示リスト作成
            CreateListColumns()

            'リスト初期化
            Library.CFormUtility.SetListViewStyle(Me.lstAuthTemplate, Nothing, Nothing, False)

            'カラムを作成する
            ResetListColumns()
        End Sub

        ''' <summary>
        ''' Column ids are the SUBITEM constants. They match the order in DispList: the item text is
        ''' column 0, then the name and auth-mode subitems are columns 1 and 2.
        ''' </summary>
        Private Sub CreateListColumns()

            '表示するカラムの追加
            myListColumnCollection = New MainControl.CListView.CListColumnCollection
            myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_TemplateName", "", ""), -2, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_AUTH_MODE, Library.CResource.GetResource("ListColumn_AuthModeSetting", "", ""), 170, HorizontalAlignment.Left, True))
        End Sub

        Private Sub ResetListColumns()

            ' ListView.Clear removes columns as well as items, so the loop below rebuilds every
            ' column from myListColumnCollection.
            Me.lstAuthTemplate.Clear()
            Dim cols As ListView.ColumnHeaderCollection = Me.lstAuthTemplate.Columns
            For Each cmc As MainControl.CListView.CListColumn In Me.myListColumnCollection
                cmc.AddColumn(cols)
            Next

        End Sub

        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

            ' OK is enabled only while a row is selected (see SetEnabledButtons), so item 0 exists
            ' here. Its Tag holds the template's position in the full AuthSettingTemplateList, not
            ' the row number.
            Dim index As Integer = Convert.ToInt32(Me.lstAuthTemplate.SelectedItems(0).Tag)

            ' The Tag index is used because hidden templates make row numbers and list positions
            ' differ.
            myTemplate = myParameterInfo.FDeviceView.GetTemplate.AuthSettingTemplateList(index).Copy()

            ' Setting DialogResult closes the modal dialog. The caller then reads
            ' SelectedTemplate.
            Me.DialogResult = DialogResult.OK

        End Sub


        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            '全体に対してのキャンセル
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub FList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

            ' Rows are filled on Load rather than in the constructor.
            DispList()

        End Sub

        ''' <summary>
        ''' Listの表示
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispList()
            Dim element As String
            ' Stays -1 when no template is marked default, and then nothing is preselected.
            Dim selectedIndex As Integer = -1
            ' Declared once before the loop and passed to ConvertItem for each shown template. Its
            ' display text is then read for that row.
            Dim authMode As DataObjectV719.Device.UserAuth.CAuthSetting = Nothing
            ' datidx counts every template in the source list, while dspIndex counts only the rows
            ' actually shown.
            Dim datidx As Integer = 0
            Dim dspIndex As Integer = 0

            lstAuthTemplate.BeginUpdate()

            lstAuthTemplate.Items.Clear()
            ' The sorter is removed so rows stay in source order and selectedIndex still points at
            ' the default row.
            lstAuthTemplate.ListViewItemSorter = Nothing
            If IsNothing(myParameterInfo.FDeviceView.GetTemplate.TrackTemplateList) = False Then
                For Each objAuthSettingTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate In myParameterInfo.FDeviceView.GetTemplate.AuthSettingTemplateList
                    If IsView(objAuthSettingTemplate, myVLANDetail) Then
                        ' The row number is 1-based over shown rows only, and the default gets a
                        ' trailing "*". For three templates where the second is hidden, the rows
                        ' read "1" with Tag "0" and "2" with Tag "2".
                        element = (dspIndex + 1).ToString
                        If objAuthSettingTemplate.IsDefault Then
                            element &= "*"
                            ' If more than one template is default, each gets "*" but only the
                            ' last one is selected.
                            selectedIndex = dspIndex
                        End If

                        Dim lvi As ListViewItem = lstAuthTemplate.Items.Add(element)
                        'ロック解除やパスワード等一部データは表示に反映されないため防止
                        DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(objAuthSettingTemplate.Template, authMode, Me.myDeviceInfo.IsMonoMachine)
                        lvi.SubItems.Add(objAuthSettingTemplate.TemplateName)
                        lvi.SubItems.Add(myParameterInfo.GetAuthModeDisplayExpression(authMode))
                        ' The source position is stored as a string, and btnOK_Click converts it
                        ' back.
                        lvi.Tag = datidx.ToString
                        dspIndex += 1
                    End If
                    datidx += 1
                Next
            End If
            lstAuthTemplate.EndUpdate()

            ' Selection is applied after EndUpdate. The SelectedIndexChanged handler re-checks the
            ' OK button, and SetEnabledButtons below also covers the case with no default.
            If selectedIndex <> -1 Then
                lstAuthTemplate.Items(selectedIndex).Selected = True
            End If
            SetEnabledButtons()

        End Sub

#Region "private 表示可能か"
        ''' <summary>
        ''' 表示可能か
        ''' </summary>
        ''' <param name="objAuthSettingTemplate">テンプレート情報</param>
        ''' <returns>表示可能な時true</returns>
        ''' <remarks></remarks>
        Private Function IsView(ByVal objAuthSettingTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate, Optional ByVal _IsVLANDetail As Boolean = False) As Boolean
            '認証画面の於ける表示可否の判断
            If _IsVLANDetail Then
                ' In VLAN detail mode, templates whose simple mode is None, UserAndFunctionSet,
                ' AccountInputMode or AccountInputUser are always hidden.
                If objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.None Then
                    Return False
                End If
                If objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAndFunctionSet Then
                    Return False
                End If
                If objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.AccountInputMode Then
                    Return False
                End If
                If objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.AccountInputUser Then
                    Return False
                End If
                ' FunctionSetMode is hidden in detail mode when the device's own auth type is
                ' Device, DeviceAndServer or DeviceAndExtServer. Or evaluates all three Equals
                ' calls.
                If (myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") Or myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") Or myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer")) AndAlso _
                    objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.FunctionSetMode Then
                    Return False
                End If
            Else
                '基本
                If objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.None Then
                    ' In the basic mode only None is hidden unconditionally.
                    Return False
                End If

                '拡張2.0はUserAuth(VLAN)を細分化
                If Me.myDeviceInfo.IsVLANEnable AndAlso _
                    (Me.myDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") Or Me.myDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer")) Then
                    ' These two modes are hidden only when VLAN is enabled and the VLAN auth type
                    ' is Device or DeviceAndServer. DeviceAndExtServer is not in this check.
                    If objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.FunctionSetMode Then
                        Return False
                    End If
                    If objAuthSettingTemplate.Template.SimpleAuthenticateMode = v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple.AccountInputUser Then
                        Return False
                    End If
                End If

            End If

            ' Any template not rejected above is shown.
            Return True
        End Function
#End Region

        Private Sub SetEnabledButtons()

            ' Keeps OK in step with the selection, which btnOK_Click relies on to read
            ' SelectedItems(0).
            If Me.lstAuthTemplate.SelectedItems.Count = 0 Then
                btnOK.Enabled = False
            Else
                btnOK.Enabled = True
            End If
        End Sub

        Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.SelectedIndexChanged
            SetEnabledButtons()
        End Sub

        Private Sub lstAuthTemplate_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.DoubleClick
            ' PerformClick raises Click only while the button is enabled. Double-clicking with
            ' nothing selected therefore does nothing.
            btnOK.PerformClick()
        End Sub

        Private Sub FList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

            ' Alt+F4 is routed through Cancel so the dialog returns DialogResult.Cancel.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                Me.btnCancel.PerformClick()
            End If

        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' Opens help for the topic held by hlpSelectAuthMode, the same help control passed to
            ' SetFormStyle in myInit.
            DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CFormUtility.DoShowHelp(Me, Me.hlpSelectAuthMode)
        End Sub

#End Region

    End Class
End Namespace
