' Shows one check setting of the device's common paper handling as a single list row with its
' editor, and writes it back on request. The constructor creates the controls and a
' Common.CControl over lstSetting. Load sets the check state, builds the row, and then hooks
' DataChanged. The list, myTypeList and myEditors each hold one entry at position 0, which both
' handlers rely on.
Namespace GUI.MdiChild.AdminSetting
    ''' <summary>
    ''' Admin-setting screen of node AdminCommonPaperHandling (CommonPaperHandlingSetting). It holds the
    ''' list of settings (Common.CControl, which reads the editors through
    ''' Common.Process.CCommonPaperHandlingSetting), one editor per setting (shown for the selected
    ''' row), and the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpCommonPaperHandlingSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlManualTrayPCPrintOverwrite As UserControl.UCtlAdminCheck

        Private myControl As Common.CControl
        ''' <summary>
        ''' One-entry type list built in InitForm; index 0 is the only row and the only editor.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Passed to CControl as -1 and never changed here.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor must run before myInit, which reads m_DeviceInfo and
            ' m_ParameterInfo; this class does not declare them.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' After InitializeComponent, because CControl takes lstSetting.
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
            Me.ctlManualTrayPCPrintOverwrite = New UserControl.UCtlAdminCheck()
            Me.ctlManualTrayPCPrintOverwrite.Name = "ctlManualTrayPCPrintOverwrite"
            Me.ctlManualTrayPCPrintOverwrite.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlManualTrayPCPrintOverwrite.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlManualTrayPCPrintOverwrite)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpCommonPaperHandlingSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            ' Setup matches the other admin screens apart from the node type,
            ' AdminCommonPaperHandling.
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminCommonPaperHandling, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpCommonPaperHandlingSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' Set before any DataChanged handler is attached, so the loaded value is not processed
            ' as an edit.
            ctlManualTrayPCPrintOverwrite.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.CommonPaperHandling.IsManualTrayPCPrintOverwrite)
            ' Attached before the row is created, so a selection raised while InitForm runs is
            ' handled.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Runs after the row exists; the flag it returns is dropped.
            myControl.ReviewSubItem(-1)
            AddHandler ctlManualTrayPCPrintOverwrite.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Creates row 0, whose type must match myEditors(0).
            myControl.CreateViewSubItem("ColumnName_ManualTrayPCPrintOverwrite", Common.CConst.TypeAdminSetting.ctlManualTrayPCPrintOverwrite, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Clearing the selection leaves the editor as it is.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' The only row, index 0, maps to ctlManualTrayPCPrintOverwrite.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The sole editor is at index 0, so enmType is myTypeList(0). Any other sender gives
            ' -1 and throws.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                Return New Object() {ctlManualTrayPCPrintOverwrite}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' GetData returns the check state, which is assigned back to the field ObjectToGUI
            ' read.
            objDeviceAdminSetting.PermanentSetting.CommonPaperHandling.IsManualTrayPCPrintOverwrite = ctlManualTrayPCPrintOverwrite.GetData()
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Gives the owner CControl's edit flag with the same -1 argument used after loading.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
