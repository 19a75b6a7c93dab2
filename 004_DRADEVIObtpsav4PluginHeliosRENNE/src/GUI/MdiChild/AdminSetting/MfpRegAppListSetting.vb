' Edits the name and icon of the first registered application list entry in the device's panel
' settings. On Load, ObjectToGUI copies that entry into the two editor controls, builds a two-row
' list through CControl and only then attaches the DataChanged handlers. Selecting a row hides
' both editors and shows the one for that row. Each edit is passed to CControl.DataChengedProcess,
' and GUIToObject writes the editor values back into a given admin setting object. myInit must run
' before Load because it creates myControl, which InitForm and ReviewSubItem use.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting
Public Class MfpRegAppListSetting
    Inherits AbstractMfpView

#Region " Variables "
    Private myMessageBox As CMessageBox

    Private myControl As CControl
    ''' <summary>
    ''' Passed ByRef to CControl.CreateViewSubItem for each row; the selection handler reads a row's
    ''' setting type from it by row position.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting

#End Region

#Region " Form Init "
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Nothing)
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp_List, m_ParameterInfo, Nothing)

        Me.ctlRegAppListName.txtData.txtData.Dock = DockStyle.None
        ' The text box takes three fifths of the editor width, so 500 pixels gives 300, and the
        ' supplement label starts 5 pixels to its right, at 305; the anchors keep both aligned on
        ' resize.
        Me.ctlRegAppListName.txtData.txtData.Width = Convert.ToInt32(Me.ctlRegAppListName.Width / 5 * 3)
        Me.ctlRegAppListName.txtData.txtData.Anchor = AnchorStyles.Right Or AnchorStyles.Top Or AnchorStyles.Left
        Me.ctlRegAppListName.txtData.lblSupplement.Dock = DockStyle.None
        Me.ctlRegAppListName.txtData.lblSupplement.Left = Me.ctlRegAppListName.txtData.txtData.Width + 5
        Me.ctlRegAppListName.txtData.lblSupplement.Visible = True
        Me.ctlRegAppListName.txtData.lblSupplement.Anchor = AnchorStyles.Right Or AnchorStyles.Top

        ' Both editors fill the same area, so they are shown one at a time through AllOff and
        ' VisibleTargetPanel.
        AllInitialize()

        myControl.InitListView(22, False)
    End Sub

    Private Sub InitForm()
        myControl.BeginUpdateListView()
        myControl.CreateViewSubItem("ColumnName_RegAPPListName", CConst.TypeAdminSetting.ctlRegAppListName, myTypeList)
        myControl.CreateViewSubItem("ColumnName_RegAPPListIcon", CConst.TypeAdminSetting.ctlRegAppListIcon, myTypeList)
        myControl.EndUpdateListView()
    End Sub
#End Region

#Region " GUIオブジェクト操作 "
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        If Me.lstSetting.SelectedIndices.Count > 0 Then

            ' Hiding both editors first leaves only the panel for the newly selected row visible.
            AllOff()

            myControl.VisibleTargetPanel(myTypeList(Me.lstSetting.SelectedIndices.Item(0)))

        End If
    End Sub

    Private Sub AllOff()
        Me.ctlRegAppListName.Visible = False
        Me.ctlRegAppListIcon.Visible = False
    End Sub

    Private Sub AllInitialize()
        Me.ctlRegAppListName.Dock = DockStyle.Fill
        Me.ctlRegAppListIcon.Dock = DockStyle.Fill
    End Sub

    Private Sub AddHandlerProcess()
        AddHandler Me.ctlRegAppListName.DataChanged, AddressOf ctlRegAppListNameDataChanged
        AddHandler Me.ctlRegAppListIcon.DataChanged, AddressOf ctlRegAppListIcon_DataChanged
    End Sub

    Private Sub ctlRegAppListNameDataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRegAppListName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlRegAppListIcon_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The icon picker is usable only while the custom icon box is checked.
        SetControlEnable(Me.ctlRegAppListIcon.chkCustomIcon_Acs.Checked)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRegAppListIcon, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

    Private Sub ObjectToGUI()
        ' Only entry 0 of OpenapiAppList is edited. The icon editor's SetData reports through
        ' blnInitErrFlg. When the flag is set, the stored IconData is cleared, and after the list
        ' is built the whole admin setting is revalidated and refreshed through ReviewSubItem.
        Dim blnInitErrFlg As Boolean = False
        Me.ctlRegAppListName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName)
        Me.ctlRegAppListIcon.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IsIconRegistration, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IconData, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IconFormat, blnInitErrFlg)
        If blnInitErrFlg = True Then
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IconData = ""
        End If
        InitForm()
        SetControlEnable(Me.ctlRegAppListIcon.chkCustomIcon_Acs.Checked)
        If blnInitErrFlg = True Then
            CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)
            ReviewSubItem()
        End If
        ' Handlers are attached only after the initial values are set, so any DataChanged raised
        ' while loading is not processed.
        AddHandlerProcess()
    End Sub

    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
        Me.ctlRegAppListIcon.Button_SelectIcon.Enabled = blnEnable
        Me.ctlRegAppListIcon.IconPictureBox.Enabled = blnEnable
    End Sub

    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        ' Starts from the stored registration flag, which the icon editor's GetData may change;
        ' the result is written back after the icon data and format are read.
        Dim blnCustomIcon As Boolean = objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IsIconRegistration
        Me.ctlRegAppListName.GetData(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName)
        Me.ctlRegAppListIcon.GetData(blnCustomIcon, objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IconData, objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IconFormat)

        objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).IsIconRegistration = blnCustomIcon
    End Sub

    Private Sub MfpRegAppListSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
        ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ' Delegates to CControl with -1, the same value passed as the last constructor argument in
        ' myInit.
        Return myControl.ReviewSubItem(-1)
    End Function
End Class
End Namespace
