' Shows a device's IP filtering settings read-only and lets the user apply or save them as
' templates. The constructor builds the form and sets up the helpers. Loading or Refrash then runs
' ObjectToGUI, which calls InitForm to fill the two enable labels and the admission and rejection
' range lists from m_DeviceInfo.DeviceData. Applying a template replaces the IP filtering object
' while keeping its IPv6 lists, then hands the change to CControl. Saving a template converts the
' current settings into the shared template store, which holds at most 100 IP filtering templates.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.DataObject

Namespace GUI.MdiChild.AdminSetting.Network
    Public Class MfpIPFilteringInfo
        Inherits AbstractMfpView
        Private myMessageBox As CMessageBox
        Private myControl As CControl

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_DeviceManagementInfo"></param>
        ''' <param name="_DeviceInfo"></param>
        ''' <param name="_ParameterInfo"></param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor runs first. InitializeComponent must come before myInit,
            ' because myInit uses designer controls such as lblName and ToolTip1.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            myInit()
        End Sub

        ''' <summary>
        ''' myInit()
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit()
            Dim pnlPanel As System.Windows.Forms.Label = Nothing
            Dim lblTittle As System.Windows.Forms.Label = Nothing

            'プロパティ
            Me.myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' CControl is built over DeviceDataB02.DeviceAdminSetting. The display code below
            ' reads DeviceData instead, so the two settings trees are separate inputs.
            Me.myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                        Nothing, m_ParameterInfo, -1)
            ' Styling and the title panel are set up here, before InitControl registers the admin
            ' IP filter root node type with the control helper.
            CFormUtility.SetControlStyle(Me, Me.ToolTip1)
            'パネル
            CTitle.InitPanel(Me.lblName, pnlPanel, lblTittle)

            '設定初期化
            Me.myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRootType, m_ParameterInfo, Nothing)
        End Sub

        ''' <summary>
        ''' Fills every display control from the current IP filtering settings. It is the common
        ''' path for load, Refrash and ReviewSubItem.
        ''' </summary>
        Private Sub InitForm()
            'ControlName
            Const strControlName As String = "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin."

            'IP Filtering Not Enable
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = False Then
                ' When filtering is off, the whole form is disabled and the method returns early.
                ' The labels and lists then keep whatever they showed before.
                Me.Enabled = False
                Return
            Else
                Me.Enabled = True
            End If

            'IP Filtering Admission Enable
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission.IsEnable = True Then
                ' Label text is built as the column name resource, "=", then the Enable or Disable
                ' resource. All keys here carry the plugin namespace prefix in strControlName.
                Me.lblAdmissionEnable.Text = CResource.GetResource(strControlName + "ColumnName_IPFilteringAdmissionEnable", "", "") + "=" + CResource.GetResource(strControlName + "Enable", "", "")
            Else
                Me.lblAdmissionEnable.Text = CResource.GetResource(strControlName + "ColumnName_IPFilteringAdmissionEnable", "", "") + "=" + CResource.GetResource(strControlName + "Disable", "", "")
            End If
            'IP Filtering Rejection Enable
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.IsEnable = True Then
                Me.lblRejectionEnable.Text = CResource.GetResource(strControlName + "ColumnName_IPFilteringRejectionEnable", "", "") + "=" + CResource.GetResource(strControlName + "Enable", "", "")
            Else
                Me.lblRejectionEnable.Text = CResource.GetResource(strControlName + "ColumnName_IPFilteringRejectionEnable", "", "") + "=" + CResource.GetResource(strControlName + "Disable", "", "")
            End If

            ' The admission and rejection lists are built the same way, each from its own
            ' AddressRangeList.
            CreateList(Me.lstAdmission, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission.AddressRangeList)
            CreateList(Me.lstRejection, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.AddressRangeList)
        End Sub

        ''' <summary>データからGUIに設定</summary>
        Private Sub ObjectToGUI()
            ' Holds the data-to-screen step used by both the load handler and Refrash.
            InitForm()
        End Sub

        ''' <summary>Form_Load</summary>
        Private Sub MfpIPFilteringInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ObjectToGUI()
        End Sub

        ''' <summary>
        ''' 一覧を作成する
        ''' </summary>
        ''' <param name="objListView"></param>
        ''' <param name="objAddressRangeList"></param>
        Private Sub CreateList(ByVal objListView As ListView, ByVal objAddressRangeList As CFilteringAddressRangeList)
            '一覧初期化
            Dim i As Integer
            Dim objItem As System.Windows.Forms.ListViewItem
            ' BeginUpdate and EndUpdate suspend repainting while the list is rebuilt. Clear
            ' removes both the columns and the items, so a repeated call rebuilds the view instead
            ' of adding a second set of columns.
            objListView.BeginUpdate()
            objListView.Clear()

            'スタイル定義
            objListView.View = System.Windows.Forms.View.Details
            ' Single, full-row, non-hover selection with fixed headers makes the list a read-only
            ' table.
            objListView.MultiSelect = False
            objListView.GridLines = True
            objListView.CheckBoxes = False
            objListView.HideSelection = False
            objListView.HeaderStyle = ColumnHeaderStyle.Nonclickable
            objListView.FullRowSelect = True
            objListView.HoverSelection = False

            '列定義
            objListView.Columns.Add(CResource.GetResource("ColumnName_Number", "", ""), 50, HorizontalAlignment.Left)
            ' The header keys here are looked up without the namespace prefix used in InitForm.
            ' Columns are 50 and 200 pixels wide.
            objListView.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), 200, HorizontalAlignment.Left)

            '行表示
            For i = 0 To objAddressRangeList.Count - 1
                objItem = New System.Windows.Forms.ListViewItem(objAddressRangeList.Item(i).Index)
                ' Each row shows the entry's Index in the first column and "StartAddress -
                ' EndAddress" in the second, joined by string concatenation.
                objItem.SubItems.Add(objAddressRangeList.Item(i).StartAddress + " - " + objAddressRangeList.Item(i).EndAddress)
                objListView.Items.Add(objItem)
            Next i
            objListView.EndUpdate()
        End Sub

        ''' <summary>
        ''' View格納項目の値のみ再表示
        ''' </summary>
        ''' <remarks></remarks>
        Public Function ReviewSubItem() As CEnumDefine.EEditFlag
            '表示更新
            InitForm()
            ' After redisplaying, it reports GetModeFlag to the caller.
            Return CEnumDefine.EEditFlag.GetModeFlag
        End Function

        ''' <summary>
        ''' 一覧を作成する
        ''' </summary>
        Private Sub CreateViewSubItem(ByVal strNameResource As String, ByVal enmType As CConst.TypeAdminSetting, ByRef intListIndex() As CConst.TypeAdminSetting, Optional ByVal intAutoConfigIndex As Integer = -1, Optional ByVal strAutoConfigName As String = "")
        End Sub

        ''' <summary>
        ''' GetDisplayValue
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <param name="intAutoConfigIndex"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetDisplayValue(ByVal enmType As CConst.TypeAdminSetting, ByVal intAutoConfigIndex As Integer) As String
            Return ""
        End Function

        ''' <summary>
        ''' btnSelectTemplate_AcsD_Click
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnSelectTemplate_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            'テンプレート選択ポップアップ表示
            Dim objPopup As New Template.FList(m_ParameterInfo, Me.m_DeviceInfo)
            Dim objEncrypt As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering = Nothing
            Dim objEncryptCopy As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering = Nothing

            ' Settings change only when the template dialog returns OK. The popup is disposed on
            ' both paths.
            If objPopup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                'IPv6設定を退避
                objEncryptCopy = New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering
                ' The IPv6 admission and rejection lists are copied aside first. The template
                ' conversion assigns a whole new IPFiltering object, which would otherwise replace
                ' the IPv6 lists along with everything else.
                objEncryptCopy.IPv6Admission = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.Copy
                objEncryptCopy.IPv6Rejection = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.Copy

                'テンプレート情報を登録
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering = DataConvertV719.UnityToUnity.V20toV719.Admin.CIPFiltering.ConvertItem(objPopup.SelectedTemplate.Template, objEncrypt)

                'IPv6設定を元に戻す
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission = objEncryptCopy.IPv6Admission
                ' Putting the saved IPv6 lists back means applying a template changes only the
                ' non-IPv6 filtering data.
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection = objEncryptCopy.IPv6Rejection

                'GUI反映
                Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFiltering, m_ParameterInfo, Me.m_DeviceInfo)

            End If
            objPopup.Dispose()
        End Sub

        ''' <summary>
        ''' 現在の設定を追加
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub bntAddTemplate_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Dim objEncrypt As DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPFiltering = Nothing

            ' The limit is checked before the name dialog opens, so the user is not asked for a
            ' name when the template cannot be stored.
            If IsTemplateMaxLimitReached() Then
                Me.myMessageBox.ShowErrorMsg("Message_MaxTemplateLimitReached", "")
                Return
            End If

            Dim objPopup As New Template.FNameSetting(m_ParameterInfo, Me.m_DeviceInfo)

            ' A template is added only if the name dialog returns OK. The dialog is disposed
            ' afterwards in either case.
            If objPopup.ShowDialog() = Windows.Forms.DialogResult.OK Then

                'テンプレート新規追加
                Dim newTemplateInfo As New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CIPFilteringTemplate()
                ' Templates created here are marked as neither default nor system templates.
                newTemplateInfo.IsDefault = False
                newTemplateInfo.IsSystemTemplate = False

                ' The current V719 IP filtering settings are converted back to the v2 template
                ' format that the shared template list stores.
                newTemplateInfo.Template = DataConvertV719.UnityToUnity.V719toV20.Admin.CIPFiltering.ConvertItem(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering, objEncrypt)
                newTemplateInfo.TemplateName = objPopup.SettingTemplateName

                Dim objTemplate As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate = m_ParameterInfo.FDeviceView.GetTemplate
                objTemplate.IPFilteringTemplateList.Add(newTemplateInfo)
                ' The new template is appended to the shared template object from FDeviceView and
                ' saved at once, so no further confirmation step exists.
                objTemplate.Save()

            End If
            objPopup.Dispose()

        End Sub


        ''' <summary>
        ''' IsTemplateMaxLimitReached
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsTemplateMaxLimitReached() As Boolean
            'テンプレートリスト数超過チェック
            Dim objTemplate As CTemplate = m_ParameterInfo.FDeviceView.GetTemplate
            ' With 99 stored templates, Count < 100 holds and the method returns False, allowing
            ' one more. At 100 or more it returns True and adding is refused.
            If objTemplate.IPFilteringTemplateList.Count < 100 Then
                Return False
            End If
            Return True
        End Function

#Region "IDeviceView"

        ''' <summary>再表示処理(個別項目の再表示)</summary>
        Public Sub Refrash()
            ' Redisplay reuses the same ObjectToGUI path as the form load handler.
            ObjectToGUI()
        End Sub


#End Region
    End Class

End Namespace
