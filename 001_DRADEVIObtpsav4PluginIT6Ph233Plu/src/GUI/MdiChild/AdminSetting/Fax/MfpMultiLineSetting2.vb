' Shows the fax second line's nine settings as rows of lstSetting, with one editor per row stacked
' in grpSetting and only the selected row's editor visible. On Load, the device values are pushed
' into the editors, the rows are built in InitForm, and only then are the editors' DataChanged
' events wired. A changed editor is matched by its position in myEditors to the same position in
' myTypeList, and that setting type is passed to CControl. GUIToObject later copies every editor
' back into an admin-setting object the caller supplies, and turns the monitor-sound check into
' text.
Namespace GUI.MdiChild.AdminSetting.Fax
    ''' <summary>
    ''' Admin-setting screen of node AdminFaxMultiLine2Type (MultiLineSetting2), whose process class is
    ''' Common.Process.CMultiLineSetting2. Like the screens beside it, it holds the list of settings
    ''' (Common.CControl), one editor per setting
    ''' (shown for the selected row), and the device values read into the editors and written
    ''' back by GUIToObject.
    ''' </summary>
    Public Class MfpMultiLineSetting2
        Inherits AbstractMfpView

        ''' <summary>
        ''' Docked Top at 200 pixels; grpSetting is added to Controls before it, and since docking
        ''' is applied from the last-added control first, the list takes its strip and the group
        ''' fills the rest.
        ''' </summary>
        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        ''' <summary>
        ''' The nine editors all fill grpSetting and start hidden, so only the visible one shows;
        ''' their order here is the order of myEditors and of the rows in InitForm.
        ''' </summary>
        Friend ctlLine2Setting As UserControl.UCtlAdminCombo
        Friend ctlFaxIdName2 As UserControl.UCtlAdminCombo
        Friend ctlDialType2nd As UserControl.UCtlAdminCombo
        Friend ctlNumberOfReceive2nd As UserControl.UCtlAdminText
        Friend ctlTimeOfReceive2nd As UserControl.UCtlAdminText
        Friend ctlSoundEnable2nd As UserControl.UCtlAdminCheck
        Friend ctlFaxIDMulti2 As UserControl.UCtlAdminText
        Friend ctlRingPattern2nd As UserControl.UCtlAdminCombo
        Friend ctlPausetime2nd As UserControl.UCtlAdminText

        Private myControl As Common.CControl
        ''' <summary>
        ''' Setting type per list row, filled only by the CreateViewSubItem calls in InitForm; it is
        ''' indexed by row in lstSetting_SelectedIndexChanged and by editor position in
        ''' Editor_DataChanged, so both orders must match those calls.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV751.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' myInit uses controls that InitializeComponent creates, and m_DeviceInfo and
            ' m_ParameterInfo, which this class only receives through MyBase.New, so it has to run
            ' last.
            myInit()
        End Sub

        Private Sub InitializeComponent()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip()
            Me.lstSetting = New System.Windows.Forms.ListView()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.SuspendLayout()
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
            Me.lstSetting.Height = 200
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlLine2Setting = New UserControl.UCtlAdminCombo()
            Me.ctlLine2Setting.Name = "ctlLine2Setting"
            Me.ctlLine2Setting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlLine2Setting.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlLine2Setting)
            Me.ctlFaxIdName2 = New UserControl.UCtlAdminCombo()
            Me.ctlFaxIdName2.Name = "ctlFaxIdName2"
            Me.ctlFaxIdName2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlFaxIdName2.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlFaxIdName2)
            Me.ctlDialType2nd = New UserControl.UCtlAdminCombo()
            Me.ctlDialType2nd.Name = "ctlDialType2nd"
            Me.ctlDialType2nd.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlDialType2nd.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlDialType2nd)
            Me.ctlNumberOfReceive2nd = New UserControl.UCtlAdminText()
            Me.ctlNumberOfReceive2nd.Name = "ctlNumberOfReceive2nd"
            Me.ctlNumberOfReceive2nd.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlNumberOfReceive2nd.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlNumberOfReceive2nd)
            Me.ctlTimeOfReceive2nd = New UserControl.UCtlAdminText()
            Me.ctlTimeOfReceive2nd.Name = "ctlTimeOfReceive2nd"
            Me.ctlTimeOfReceive2nd.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlTimeOfReceive2nd.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlTimeOfReceive2nd)
            Me.ctlSoundEnable2nd = New UserControl.UCtlAdminCheck()
            Me.ctlSoundEnable2nd.Name = "ctlSoundEnable2nd"
            Me.ctlSoundEnable2nd.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlSoundEnable2nd.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlSoundEnable2nd)
            Me.ctlFaxIDMulti2 = New UserControl.UCtlAdminText()
            Me.ctlFaxIDMulti2.Name = "ctlFaxIDMulti2"
            Me.ctlFaxIDMulti2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlFaxIDMulti2.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlFaxIDMulti2)
            Me.ctlRingPattern2nd = New UserControl.UCtlAdminCombo()
            Me.ctlRingPattern2nd.Name = "ctlRingPattern2nd"
            Me.ctlRingPattern2nd.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlRingPattern2nd.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlRingPattern2nd)
            Me.ctlPausetime2nd = New UserControl.UCtlAdminText()
            Me.ctlPausetime2nd.Name = "ctlPausetime2nd"
            Me.ctlPausetime2nd.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPausetime2nd.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPausetime2nd)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpMultiLineSetting2"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        ''' <summary>
        ''' Handles MyBase.Load, so the editors are filled when the form is about to be shown, not
        ''' in the constructor.
        ''' </summary>
        Private Sub MfpMultiLineSetting2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ctlLine2Setting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting)
            ctlFaxIdName2.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2)
            ctlDialType2nd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.DialType)
            ctlNumberOfReceive2nd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive)
            ctlTimeOfReceive2nd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive)
            ' The line's monitor sound is kept as text ("True"/"False", as CMultiLineSetting2 compares it); a device that names none has it off.
            ctlSoundEnable2nd.SetData(String.Equals(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable, "True", StringComparison.OrdinalIgnoreCase))
            ctlFaxIDMulti2.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID)
            ctlRingPattern2nd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.RingPattern)
            ctlPausetime2nd.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.Pausetime)
            ' The list selects its first row when built, which shows that row's editor.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Its EEditFlag result is dropped here; the public ReviewSubItem returns the result of
            ' the same call to callers.
            myControl.ReviewSubItem(-1)
            ' Wired only now because myTypeList is Nothing until InitForm runs; if a SetData call
            ' above raised DataChanged, Editor_DataChanged would index a Nothing array and fail.
            AddHandler ctlLine2Setting.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlFaxIdName2.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlDialType2nd.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlNumberOfReceive2nd.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlTimeOfReceive2nd.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlSoundEnable2nd.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlFaxIDMulti2.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlRingPattern2nd.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlPausetime2nd.DataChanged, AddressOf Editor_DataChanged
        End Sub

        ''' <summary>The second line's settings, titled as the fax screen titles the first line's.</summary>
        Private Sub InitForm()
            ' Reset so that the types come only from the nine calls below, in row order; for
            ' example, the third call makes row 2 map to ctlDialType2nd.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_Line2Setting", Common.CConst.TypeAdminSetting.ctlLine2Setting, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminFaxSenderSetting", Common.CConst.TypeAdminSetting.ctlFaxIdName2, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminDialType", Common.CConst.TypeAdminSetting.ctlDialType2nd, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminNumberOfReceive", Common.CConst.TypeAdminSetting.ctlNumberOfReceive2nd, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminTimeOfReceive", Common.CConst.TypeAdminSetting.ctlTimeOfReceive2nd, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminSoundEnable", Common.CConst.TypeAdminSetting.ctlSoundEnable2nd, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminFaxID", Common.CConst.TypeAdminSetting.ctlFaxIDMulti2, myTypeList)
            myControl.CreateViewSubItem("ColumnName_RingPattern", Common.CConst.TypeAdminSetting.ctlRingPattern2nd, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminPausetime", Common.CConst.TypeAdminSetting.ctlPausetime2nd, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' A ListView raises SelectedIndexChanged with nothing selected while moving between
            ' rows; that call is skipped, and the old editor stays shown until the new row is
            ' selected.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' Every control in grpSetting is hidden, not just the current one, before CControl
                ' shows the selected row's editor.
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' The row index picks the type: selecting the sixth row (index 5) passes the
                ' ctlSoundEnable2nd type.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Only the nine editors are wired to this handler, so IndexOf gives 0 to 8; for
            ' example, ctlTimeOfReceive2nd is at position 4 and maps to myTypeList(4), the
            ' ctlTimeOfReceive2nd type.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A new array is built on every read, in the same order as the InitForm rows;
                ' adding an editor means adding it both here and there at the same position.
                Return New Object() {ctlLine2Setting, ctlFaxIdName2, ctlDialType2nd, ctlNumberOfReceive2nd, ctlTimeOfReceive2nd, ctlSoundEnable2nd, ctlFaxIDMulti2, ctlRingPattern2nd, ctlPausetime2nd}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)
            ctlLine2Setting.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting)
            ctlFaxIdName2.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2)
            ctlDialType2nd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.DialType)
            ctlNumberOfReceive2nd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive)
            ctlTimeOfReceive2nd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive)
            ' The check value goes back as text through Convert.ToString, the form that
            ' ObjectToGUI compares case-insensitively with "True".
            objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable = Convert.ToString(ctlSoundEnable2nd.GetData())
            ctlFaxIDMulti2.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID)
            ctlRingPattern2nd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.RingPattern)
            ctlPausetime2nd.GetData(objDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter.Pausetime)
        End Sub

        Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
            ' Passes -1, as ObjectToGUI does, and returns CControl's edit flag to the caller.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
