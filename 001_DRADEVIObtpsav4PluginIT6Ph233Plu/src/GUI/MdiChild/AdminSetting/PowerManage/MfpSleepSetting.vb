' Shows and edits a device's power-saving admin settings (power-save key, low power, sleep, deep
' sleep, fax power save, touch sensor, auto power-off and manual staple priority). Each setting is
' a docked panel, and choosing a row in lstSetting brings the matching panel to the front. On
' Load, ObjectToGUI copies the device data into the panels, builds the rows, applies the
' manual-staple lock rules and then attaches the change handlers. GUIToObject writes the panels
' back into an admin setting object. While manual staple priority is on, three controls are forced
' to fixed values; the two remembered fields let the user's own choices come back when priority is
' cleared.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.ElementDataObject

Namespace GUI.MdiChild.AdminSetting.PowerManage
    Public Class MfpSleepSetting
        Inherits AbstractMfpView
        Private myMessageBox As CMessageBox
        Private myControl As Common.CControl
        ''' <summary>
        ''' Row-to-setting map: the CreateViewSubItem calls in InitForm fill it in the same order as
        ''' the rows they add, so a row index selects the right panel type.
        ''' </summary>
        Private myTypeList() As CConst.TypeAdminSetting
        ''' <summary>
        ''' Power-save key selection remembered before manual staple priority forces it to
        ''' "LowPower", and put back when priority is cleared.
        ''' </summary>
        Private m_SavePowerKey_UserChangedValue As Object
        ''' <summary>
        ''' Deep sleep selection remembered before manual staple priority forces it to "Off", and
        ''' put back when priority is cleared.
        ''' </summary>
        Private m_DeepSleep_UserChangedValue As Object
        ''' <summary>
        ''' The base constructor must run first because myInit reads m_ParameterInfo and
        ''' m_DeviceInfo, and InitializeComponent must come before myInit, which uses the designer
        ''' controls.
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            'この呼び出しは、Windows フォーム デザイナーで必要です。
            InitializeComponent()
            '初期化処理をこの Sub に追加してください。
            myInit()
        End Sub
        ''' <summary>
        ''' Only builds the helpers and layout; device values are not loaded until the Load event
        ''' runs ObjectToGUI.
        ''' </summary>
        Private Sub myInit()
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)
            CFormUtility.SetControlStyle(Me, ToolTip1)
            GUI.UserComponent.CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)
            myControl.InitControl(CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSleepSettingType, m_ParameterInfo, m_DeviceInfo)
            ' Docking every panel to Fill makes them share one area, so visibility alone decides
            ' which one is seen.
            AllInitialize()
            myControl.InitListView(22, False)
        End Sub
        ''' <summary>
        ''' Builds one row per setting the device supports. For example, a device without fax
        ''' support and without an electrostatic panel gets five rows: power-save key, low power,
        ''' sleep mode, fax scan power save and deep sleep. Selecting index 3 then shows the fax
        ''' scan power save panel.
        ''' </summary>
        Private Sub InitForm()
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_SavePowerKey", CConst.TypeAdminSetting.ctlSavePowerKey, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LowPowerValue", CConst.TypeAdminSetting.ctlLowPowerValue, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SleepMode", CConst.TypeAdminSetting.ctlSleepMode, myTypeList)
            If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True Then
                myControl.CreateViewSubItem("ColumnName_FaxPowerSave", CConst.TypeAdminSetting.ctlFaxPowerSave, myTypeList)
            End If
            myControl.CreateViewSubItem("ColumnName_FaxScanPowerSave", CConst.TypeAdminSetting.ctlFaxScanPowerSave, myTypeList)
            myControl.CreateViewSubItem("ColumnName_DeepSleep", CConst.TypeAdminSetting.ctlDeepSleep, myTypeList)
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.TouchPanel.Equals("Electrostatic") = True Then
                myControl.CreateViewSubItem("ColumnName_ElectrostaticSensor", CConst.TypeAdminSetting.ctlElectrostaticSensor, myTypeList)
            End If
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction = True AndAlso Not m_DeviceInfo.IsHeliosRENNEVO_Chinese_Device() Then
                myControl.CreateViewSubItem("ColumnName_ManualStapleSetting", CConst.TypeAdminSetting.ctlManualStapleSetting, myTypeList)
            End If
            myControl.EndUpdateListView()
        End Sub
        ''' <summary>
        ''' Copies the device's stored power settings into the panels. The manual staple panel is
        ''' filled only under the same support check that InitForm uses for its row.
        ''' </summary>
        Private Sub ObjectToGUI()
            ctlSavePowerKey.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SavePowerKey)
            ctlLowPowerValue.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.LowPower.Value)
            ctlSleepMode.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SleepMode.IsEnable, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SleepMode.Value)
            ctlDeepSleep.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.DeepSleep.ExtendedEnable)
            ctlElectrostaticSensor.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.IsElectrostaticSensor)
            ctlFaxPowerSave.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.IsFaxPowerSave)
            ctlSleepMode.chkData_Acs.Enabled = False
            ctlFaxScanPowerSave.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.IsFaxScanPowerSave)
            ctlPowerOff.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.IsEnable, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Hour, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Minute)
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction = True AndAlso Not m_DeviceInfo.IsHeliosRENNEVO_Chinese_Device() Then
                ctlManualStapleSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.IsManualStaplePriority, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.StapleStartTime)
            End If
            ' Captured before SetControlEnable runs. When priority is off on load, the Else branch
            ' puts back these same loaded values instead of empty ones.
            m_DeepSleep_UserChangedValue = ctlDeepSleep.cmbData.SelectedValue
            m_SavePowerKey_UserChangedValue = ctlSavePowerKey.cmbData.SelectedValue
            ' Order matters: rows are built after the panels hold data, the enable rules are
            ' applied next, and handlers are attached last. None of the SetData calls or forced
            ' selections above reach the change processing.
            InitForm()
            SetControlEnable()
            myControl.ReviewSubItem(-1)
            AddHandlerProcess()
        End Sub
        ''' <summary>
        ''' Fills the caller's object from the panels. Two Boolean fields go through locals that
        ''' start from the object's current values and are stored back at the end. If the manual
        ''' staple block is skipped, IsManualStaplePriority is written back unchanged.
        ''' </summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            Dim bDeviceAdminSetting As Boolean = objDeviceAdminSetting.PermanentSetting.Power.SleepMode.IsEnable
            Dim bManualStaplePriority As Boolean = objDeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.IsManualStaplePriority

            ctlSavePowerKey.GetData(objDeviceAdminSetting.PermanentSetting.Power.SavePowerKey)
            ctlLowPowerValue.GetData(objDeviceAdminSetting.PermanentSetting.Power.LowPower.Value)
            ctlSleepMode.GetData(bDeviceAdminSetting, objDeviceAdminSetting.PermanentSetting.Power.SleepMode.Value)
            ctlDeepSleep.GetData(objDeviceAdminSetting.PermanentSetting.Power.DeepSleep.ExtendedEnable)

            objDeviceAdminSetting.PermanentSetting.Power.IsElectrostaticSensor = ctlElectrostaticSensor.GetData()
            ' This must run after the assignment from the check box. A device without an
            ' electrostatic touch panel is then sent the sensor off.
            If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.TouchPanel.Equals("Electrostatic") Then
                objDeviceAdminSetting.PermanentSetting.Power.IsElectrostaticSensor = False
            End If
            objDeviceAdminSetting.PermanentSetting.Power.IsFaxPowerSave = ctlFaxPowerSave.GetData()
            objDeviceAdminSetting.PermanentSetting.Power.IsFaxScanPowerSave = ctlFaxScanPowerSave.GetData()
            ' Auto power-off is read back even though InitForm gives it no row.
            ctlPowerOff.GetData(objDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.IsEnable, objDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Hour, objDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Minute)
            ' Same support check as the load path, so StapleStartTime is left as it was on devices
            ' without the staple row.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction = True AndAlso Not m_DeviceInfo.IsHeliosRENNEVO_Chinese_Device() Then
                ctlManualStapleSetting.GetData(bManualStaplePriority, objDeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.StapleStartTime)
            End If

            objDeviceAdminSetting.PermanentSetting.Power.SleepMode.IsEnable = bDeviceAdminSetting
            objDeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.IsManualStaplePriority = bManualStaplePriority
        End Sub
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' The event also fires when the selection is cleared; with zero selected rows, the
            ' current panel is left showing.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' Hides every panel first, so exactly one is visible after VisibleTargetPanel.
                AllOff()
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub
        'enable制御
        Private Sub SetControlEnable()
            ' Does nothing unless the device supports manual stapling; in that case the tree is
            ' not updated either. The priority flag is read from the device data, not from the
            ' staple control.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction Then
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.IsManualStaplePriority Then
                    'OPC-595
                    If ctlDeepSleep.Enabled Then
                        m_DeepSleep_UserChangedValue = ctlDeepSleep.cmbData.SelectedValue
                    End If
                    'OPC-595
                    If ctlSavePowerKey.Enabled Then
                        m_SavePowerKey_UserChangedValue = ctlSavePowerKey.cmbData.SelectedValue
                    End If
                    ' Priority on forces these values. Example: a user who had chosen value X for
                    ' the power-save key sees "LowPower" now and gets X back when priority is
                    ' cleared.
                    ctlSavePowerKey.cmbData.SelectedValue = "LowPower"
                    ctlSavePowerKey.Enabled = False
                    ctlSleepMode.chkData_Acs.Checked = False
                    ctlSleepMode.Enabled = False
                    ctlDeepSleep.cmbData.SelectedValue = "Off"
                    ctlDeepSleep.Enabled = False
                Else
                    'OPC-595
                    ctlSavePowerKey.cmbData.SelectedValue = m_SavePowerKey_UserChangedValue
                    'OPC-595
                    ctlSavePowerKey.Enabled = True
                    ' Sleep mode is not remembered separately; it is restored from the device
                    ' data's stored flag.
                    ctlSleepMode.chkData_Acs.Checked = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SleepMode.IsEnable
                    ctlSleepMode.Enabled = True
                    ctlDeepSleep.cmbData.SelectedValue = m_DeepSleep_UserChangedValue
                    ctlDeepSleep.Enabled = True
                End If
                ' Re-evaluates the list rows after the forced changes, then refreshes the tree.
                ReviewSubItem()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
        End Sub
        ''' <summary>
        ''' Hides all nine panels, including auto power-off, which has no row.
        ''' </summary>
        Private Sub AllOff()
            'Init
            ctlSavePowerKey.Visible = False
            ctlLowPowerValue.Visible = False
            ctlSleepMode.Visible = False
            ctlDeepSleep.Visible = False
            ctlElectrostaticSensor.Visible = False
            ctlFaxPowerSave.Visible = False
            ctlPowerOff.Visible = False
            ctlFaxScanPowerSave.Visible = False
            ctlManualStapleSetting.Visible = False
        End Sub
        Private Sub AllInitialize()
            ctlSavePowerKey.Dock = DockStyle.Fill
            ctlLowPowerValue.Dock = DockStyle.Fill
            ctlSleepMode.Dock = DockStyle.Fill
            ctlDeepSleep.Dock = DockStyle.Fill
            ctlElectrostaticSensor.Dock = DockStyle.Fill
            ctlFaxPowerSave.Dock = DockStyle.Fill
            ctlPowerOff.Dock = DockStyle.Fill
            ctlFaxScanPowerSave.Dock = DockStyle.Fill
            ctlManualStapleSetting.Dock = DockStyle.Fill
        End Sub
        ''' <summary>
        ''' Called once, at the end of ObjectToGUI. Each panel change reaches DataChengedProcess
        ''' with its own setting type.
        ''' </summary>
        Private Sub AddHandlerProcess()
            AddHandler ctlSavePowerKey.DataChanged, AddressOf ctlSavePowerKey_DataChanged
            AddHandler ctlLowPowerValue.DataChanged, AddressOf ctlLowPowerValue_DataChanged
            AddHandler ctlSleepMode.DataChanged, AddressOf ctlSleepMode_DataChanged
            AddHandler ctlDeepSleep.DataChanged, AddressOf ctlDeepSleep_DataChanged
            AddHandler ctlElectrostaticSensor.DataChanged, AddressOf ctlElectrostaticSensor_DataChanged
            AddHandler ctlFaxPowerSave.DataChanged, AddressOf ctlFaxPowerSave_DataChanged
            AddHandler ctlPowerOff.DataChanged, AddressOf ctlPowerOff_DataChanged
            AddHandler ctlFaxScanPowerSave.DataChanged, AddressOf ctlFaxScanPowerSave_DataChanged
            AddHandler ctlManualStapleSetting.DataChanged, AddressOf ctlManualStapleSetting_DataChanged
        End Sub
        ''' <summary>
        ''' The power-save key and deep sleep handlers first refresh the rows with
        ''' ReviewSubItem(-1), then run the shared change processing.
        ''' </summary>
        Private Sub ctlSavePowerKey_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.ReviewSubItem(-1)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSavePowerKey, m_ParameterInfo, m_DeviceInfo)
        End Sub
        Private Sub ctlLowPowerValue_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLowPowerValue, m_ParameterInfo, m_DeviceInfo)
        End Sub
        Private Sub ctlSleepMode_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSleepMode, m_ParameterInfo, m_DeviceInfo)
        End Sub
        Private Sub ctlManualStapleSetting_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlManualStapleSetting, m_ParameterInfo, m_DeviceInfo)
            ' Runs the lock rules again after every staple setting change, so the power-save key,
            ' sleep mode and deep sleep controls are locked or restored.
            SetControlEnable()
        End Sub
        Private Sub ctlDeepSleep_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.ReviewSubItem(-1)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDeepSleep, m_ParameterInfo, m_DeviceInfo)
        End Sub
        Private Sub ctlElectrostaticSensor_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlElectrostaticSensor, m_ParameterInfo, m_DeviceInfo)
        End Sub
        Private Sub ctlFaxPowerSave_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFaxPowerSave, m_ParameterInfo, m_DeviceInfo)
        End Sub
        Private Sub ctlPowerOff_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPowerOff, m_ParameterInfo, m_DeviceInfo)
        End Sub
        Private Sub ctlFaxScanPowerSave_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFaxScanPowerSave, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Loading happens here rather than in the constructor.
        ''' </summary>
        Private Sub MfpSleepSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub
        ''' <summary>
        ''' Public wrapper that returns the edit flag from refreshing every row; SetControlEnable
        ''' also calls it after changing the locks.
        ''' </summary>
        Public Function ReviewSubItem() As CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function
    End Class
End Namespace
