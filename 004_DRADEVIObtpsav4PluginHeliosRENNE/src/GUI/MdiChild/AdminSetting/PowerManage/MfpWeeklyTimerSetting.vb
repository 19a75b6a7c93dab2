' Edits a device's weekly power timer: the master enable and off power mode, the on/off times for
' each weekday, the lunch-time off period and overtime with an optional password. On load,
' ObjectToGUI fills ten docked sub-controls from m_DeviceInfo.DeviceData.DeviceAdminSetting,
' builds the rows of lstSetting and only then attaches the DataChanged handlers. Each handler
' forwards the edit to myControl.DataChengedProcess with its setting type. Selecting a row hides
' every panel and shows the one whose type myTypeList holds at that row index. Two buttons either
' apply a saved template to the device data and redisplay it with handlers detached, or save the
' current timer as a new template, up to 100 of them.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity

Namespace GUI.MdiChild.AdminSetting.PowerManage
Public Class MfpWeeklyTimerSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created in myInit with the parameter's MessageBoxTitle; shows the error when the template
    ''' limit is reached.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Helper bound to this form and lstSetting that builds the list rows, shows the panel for a
    ''' type, reports edits through DataChengedProcess and returns the edit state through
    ''' ReviewSubItem.
    ''' </summary>
    Private myControl As Common.CControl

    ''' <summary>
    ''' Passed to each CreateViewSubItem call in InitForm and later indexed by the selected row of
    ''' lstSetting, so its entries must stay in the same order as the rows InitForm creates.
    ''' </summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting

    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)

        ' The base constructor receives the three objects whose m_DeviceInfo and m_ParameterInfo
        ' members are read throughout this form.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

    ''' <summary>
    ''' Must run after InitializeComponent because it uses designer controls such as lstSetting,
    ''' ToolTip1 and the title labels. CControl is built from DeviceDataB02.DeviceAdminSetting,
    ''' while display, templates and enable checks here read DeviceData.DeviceAdminSetting.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        GUI.UserComponent.CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWeeklySettingType, m_ParameterInfo, m_DeviceInfo)
        ' Docks all ten panels to Fill so they share one area; AllOff and VisibleTargetPanel then
        ' keep only one of them visible.
        AllInitialize()
        myControl.InitListView(22, False)
    End Sub

    ''' <summary>
    ''' Adds one list row per setting between BeginUpdate and EndUpdate. The rows run enable, Sunday
    ''' to Saturday, lunch time, then overtime, so row 1 selects the Sunday panel and row 9 the
    ''' overtime panel.
    ''' </summary>
    Private Sub InitForm()
        myControl.BeginUpdateListView()
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerEnable", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerEnable, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerSun", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerSun, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerMon", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerMon, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerTue", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerTue, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerWed", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerWed, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerThu", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerThu, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerFri", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerFri, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerSat", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerSat, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerLunchTimeOff", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff, myTypeList)
        ' The overtime row uses the "ColumnName_WeeklyTimerOverTimeEnable" key but the
        ' ctlWeeklyTimerOverTime type, which is the type its DataChanged handler reports.
        myControl.CreateViewSubItem("ColumnName_WeeklyTimerOverTimeEnable", _
                                    Common.CConst.TypeAdminSetting.ctlWeeklyTimerOverTime, myTypeList)
        myControl.EndUpdateListView()
    End Sub

    ''' <summary>
    ''' Runs once from the Load event. The data is shown before the rows are built and enable states
    ''' are set. Handlers are attached last, so any DataChanged raised while the controls are being
    ''' filled is not forwarded to DataChengedProcess.
    ''' </summary>
    Private Sub ObjectToGUI()
        DispData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting)
        InitForm()
        ' The enable state comes from the checkbox that DispData has just set, not from the data
        ' object.
        SetControlEnable(Me.ctlWeeklyTimerEnable.chkData_Acs.Checked)
        Me.myControl.ReviewSubItem(-1)
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' Redisplays a changed setting object, for example after a template is applied. The handlers
    ''' are detached while the controls are filled, so loading values is not reported as a user
    ''' edit.
    ''' </summary>
    Private Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        RemoveHandlerProcess()
        DispData(objDeviceAdminSetting)
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' Reads only PermanentSetting.WeeklyTimer. Each day is looked up by a three-letter key, and
    ''' GUIToObject uses the same keys, so any change to a key must be made in both methods.
    ''' </summary>
    Private Sub DispData(ByVal objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        Me.ctlWeeklyTimerEnable.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.IsEnable, _
                                        objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OffPowerMode)
        Me.ctlWeeklyTimerMon.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Mon"))
        Me.ctlWeeklyTimerTue.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Tue"))
        Me.ctlWeeklyTimerWed.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Wed"))
        Me.ctlWeeklyTimerThu.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Thu"))
        Me.ctlWeeklyTimerFri.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Fri"))
        Me.ctlWeeklyTimerSat.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Sat"))
        Me.ctlWeeklyTimerSun.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Sun"))
        Me.ctlWeeklyTimerLunchTimeOff.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LunchTime)
        Me.ctlWeeklyTimerOverTime.SetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.IsEnable, _
                                          objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.IsPasswordEnable, _
                                          objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.Password)
    End Sub

    ''' <summary>
    ''' Mirror of DispData, field for field, for writing the controls' values back into the given
    ''' setting object. A field added to one method needs the matching line in the other.
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        Me.ctlWeeklyTimerEnable.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.IsEnable, _
                                        objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OffPowerMode)
        Me.ctlWeeklyTimerMon.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Mon"))
        Me.ctlWeeklyTimerTue.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Tue"))
        Me.ctlWeeklyTimerWed.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Wed"))
        Me.ctlWeeklyTimerThu.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Thu"))
        Me.ctlWeeklyTimerFri.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Fri"))
        Me.ctlWeeklyTimerSat.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Sat"))
        Me.ctlWeeklyTimerSun.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Sun"))
        Me.ctlWeeklyTimerLunchTimeOff.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.LunchTime)
        Me.ctlWeeklyTimerOverTime.GetData(objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.IsEnable, _
                                          objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.IsPasswordEnable, _
                                          objDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.Password)
    End Sub

    ''' <summary>
    ''' ListView raises this event even when the selection is cleared, so the event is ignored when
    ''' nothing is selected. Otherwise every panel is hidden, and only the panel for the first
    ''' selected row's type is shown.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        If Me.lstSetting.SelectedIndices.Count > 0 Then
            AllOff()
            myControl.VisibleTargetPanel(myTypeList(Me.lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' The day panels follow SetDateControlEnable, which reads the checkbox and the manual staple
    ''' setting itself. Only the lunch-time and overtime panels follow blnEnable.
    ''' </summary>
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
        SetDateControlEnable()
        Me.ctlWeeklyTimerLunchTimeOff.Enabled = blnEnable
        Me.ctlWeeklyTimerOverTime.Enabled = blnEnable
    End Sub

    ''' <summary>
    ''' Hides all ten panels, so that exactly one is visible after VisibleTargetPanel runs.
    ''' </summary>
    Private Sub AllOff()
        Me.ctlWeeklyTimerEnable.Visible = False
        Me.ctlWeeklyTimerMon.Visible = False
        Me.ctlWeeklyTimerTue.Visible = False
        Me.ctlWeeklyTimerWed.Visible = False
        Me.ctlWeeklyTimerThu.Visible = False
        Me.ctlWeeklyTimerFri.Visible = False
        Me.ctlWeeklyTimerSat.Visible = False
        Me.ctlWeeklyTimerSun.Visible = False
        Me.ctlWeeklyTimerLunchTimeOff.Visible = False
        Me.ctlWeeklyTimerOverTime.Visible = False
    End Sub

    Private Sub AllInitialize()
        Me.ctlWeeklyTimerEnable.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerMon.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerTue.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerWed.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerThu.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerFri.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerSat.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerSun.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerLunchTimeOff.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerOverTime.Dock = DockStyle.Fill
    End Sub

#Region "Handlerの追加・削除"

    ''' <summary>
    ''' Must be paired with RemoveHandlerProcess. Calling it twice without a removal in between
    ''' attaches each handler twice, and every edit would then be reported twice.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler Me.ctlWeeklyTimerEnable.DataChanged, AddressOf Me.ctlWeeklyTimerEnable_DataChanged
        AddHandler Me.ctlWeeklyTimerMon.DataChanged, AddressOf Me.ctlWeeklyTimerMon_DataChanged
        AddHandler Me.ctlWeeklyTimerTue.DataChanged, AddressOf Me.ctlWeeklyTimerTue_DataChanged
        AddHandler Me.ctlWeeklyTimerWed.DataChanged, AddressOf Me.ctlWeeklyTimerWed_DataChanged
        AddHandler Me.ctlWeeklyTimerThu.DataChanged, AddressOf Me.ctlWeeklyTimerThu_DataChanged
        AddHandler Me.ctlWeeklyTimerFri.DataChanged, AddressOf Me.ctlWeeklyTimerFri_DataChanged
        AddHandler Me.ctlWeeklyTimerSat.DataChanged, AddressOf Me.ctlWeeklyTimerSat_DataChanged
        AddHandler Me.ctlWeeklyTimerSun.DataChanged, AddressOf Me.ctlWeeklyTimerSun_DataChanged
        AddHandler Me.ctlWeeklyTimerLunchTimeOff.DataChanged, AddressOf Me.ctlWeeklyTimerLunchTimeOff_DataChanged
        AddHandler Me.ctlWeeklyTimerOverTime.DataChanged, AddressOf Me.ctlWeeklyTimerOverTime_DataChanged
    End Sub

    ''' <summary>
    ''' Used with AddHandlerProcess by ResetObjectToGUI to suspend reporting while the controls are
    ''' refilled.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        RemoveHandler Me.ctlWeeklyTimerEnable.DataChanged, AddressOf Me.ctlWeeklyTimerEnable_DataChanged
        RemoveHandler Me.ctlWeeklyTimerMon.DataChanged, AddressOf Me.ctlWeeklyTimerMon_DataChanged
        RemoveHandler Me.ctlWeeklyTimerTue.DataChanged, AddressOf Me.ctlWeeklyTimerTue_DataChanged
        RemoveHandler Me.ctlWeeklyTimerWed.DataChanged, AddressOf Me.ctlWeeklyTimerWed_DataChanged
        RemoveHandler Me.ctlWeeklyTimerThu.DataChanged, AddressOf Me.ctlWeeklyTimerThu_DataChanged
        RemoveHandler Me.ctlWeeklyTimerFri.DataChanged, AddressOf Me.ctlWeeklyTimerFri_DataChanged
        RemoveHandler Me.ctlWeeklyTimerSat.DataChanged, AddressOf Me.ctlWeeklyTimerSat_DataChanged
        RemoveHandler Me.ctlWeeklyTimerSun.DataChanged, AddressOf Me.ctlWeeklyTimerSun_DataChanged
        RemoveHandler Me.ctlWeeklyTimerLunchTimeOff.DataChanged, AddressOf Me.ctlWeeklyTimerLunchTimeOff_DataChanged
        RemoveHandler Me.ctlWeeklyTimerOverTime.DataChanged, AddressOf Me.ctlWeeklyTimerOverTime_DataChanged
    End Sub

#End Region

    ''' <summary>
    ''' Toggling the master enable changes which panels are editable, so enable states and the
    ''' review state are recomputed before the change is reported.
    ''' </summary>
    Private Sub ctlWeeklyTimerEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnable(ctlWeeklyTimerEnable.chkData_Acs.Checked)
        Me.myControl.ReviewSubItem(-1)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Each remaining handler only reports its own setting type; none of them changes enable
    ''' states.
    ''' </summary>
    Private Sub ctlWeeklyTimerMon_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerMon, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerTue_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerTue, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerWed_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerWed, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerThu_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerThu, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerFri_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerFri, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerSat_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerSat, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerSun_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerSun, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerLunchTimeOff_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerOverTime_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerOverTime, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' The only place that calls ObjectToGUI, so the handlers are first attached when the form
    ''' loads.
    ''' </summary>
    Private Sub MfpWeeklyTimerSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Public wrapper for callers outside the form; it returns myControl's edit flag for all rows,
    ''' using the same -1 argument as the other calls.
    ''' </summary>
    Public Overloads Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Return Me.myControl.ReviewSubItem(-1)
    End Function

    ''' <summary>
    ''' Applies a chosen template to the device data. The dialog is disposed whether or not OK was
    ''' pressed.
    ''' </summary>
    Private Sub btnSelectTemplate_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectTemplate_AcsD.Click
        Dim fTemplate As Template.FWeeklyTimerList = New Template.FWeeklyTimerList(m_ParameterInfo, m_DeviceInfo)
        If fTemplate.ShowDialog() = DialogResult.OK Then
            ' Both start as Nothing and are passed as the second argument of the conversion calls;
            ' the values returned by those calls are what get stored.
            Dim overTime As DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime = Nothing
            Dim lunchTime As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime = Nothing

            ' Applying a template always switches the weekly timer on, whatever the template's own
            ' setting is.
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.IsEnable = True

            ' The converted day list goes through CopyFromTemplate, so disabled days lose the
            ' times stored in the template.
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList = _
                CopyFromTemplate(V20toV719.Admin.CWeeklyTimer.ConvertList(fTemplate.SelectedTemplate.Template.WeeklyTimerSettingList))

            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.LunchTime = _
                V20toV719.Admin.CWeeklyTimer.ConvertLunchTime(fTemplate.SelectedTemplate.Template.LunchTime, lunchTime)

            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime = _
                V20toV719.Admin.CWeeklyTimer.ConvertOverTime(fTemplate.SelectedTemplate.Template.OverTime, overTime)

            ' The password is trimmed before the check, so a password made only of spaces does not
            ' turn on IsPasswordEnable. In that case the flag is left as ConvertOverTime set it.
            If fTemplate.SelectedTemplate.Template.OverTime.Password.Trim() <> "" Then
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.IsPasswordEnable = True
            End If

            ' Redisplay comes first so the enable checkbox shows the forced True. SetControlEnable
            ' and SetDateControlEnable read that checkbox, and the change is then reported as an
            ' enable edit.
            Me.ResetObjectToGUI(m_DeviceInfo.DeviceData.DeviceAdminSetting)
            Me.ReviewSubItem()
            Me.SetControlEnable(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.IsEnable)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWeeklyTimerEnable, m_ParameterInfo, m_DeviceInfo)
        End If
        fTemplate.Dispose()
    End Sub

    ''' <summary>
    ''' Builds a new collection of copies in source order, and an empty input gives an empty
    ''' collection. For example, a Saturday entry with IsEnable False and set times comes out with
    ''' new, default OnTime and OffTime values, while enabled days keep their times.
    ''' </summary>
    Private Function CopyFromTemplate(ByVal objTemplateCollection As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection) As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection
        Dim objDestinationCollection As New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection
        Dim objSource As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting

        For index As Integer = 0 To objTemplateCollection.Count - 1 Step 1
            ' Copy() is used so that clearing times on disabled days leaves the template's own
            ' items untouched.
            objSource = objTemplateCollection(index).Copy()

            If objSource.IsEnable = False Then
                objSource.OnTime = New DataObjectV719.Device.Common.CCommonTimeAccessValue()
                objSource.OffTime = New DataObjectV719.Device.Common.CCommonTimeAccessValue()
            End If

            objDestinationCollection.Add(objSource)
        Next

        Return objDestinationCollection
    End Function

    ''' <summary>
    ''' The limit is checked before the name dialog opens, so the user is not asked for a name that
    ''' cannot be saved.
    ''' </summary>
    Private Sub bntAddTemplate_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntAddTemplate_Acs.Click
        If IsTemplateMaxLimitReached() = True Then
            myMessageBox.ShowErrorMsg("Message_MaxTemplateLimitReached", "")
            Return
        End If

        Dim fName As Template.FNameSetting = New Template.FNameSetting(m_ParameterInfo, m_DeviceInfo)
        If fName.ShowDialog() = DialogResult.OK Then
            ' Builds a user template, neither default nor system. It is converted from the weekly
            ' timer held in m_DeviceInfo, not read from the controls, and given the name entered
            ' in the dialog.
            Dim objTemplate As New v2.Plugin.InterfaceDefine.Template.CWeeklyTimerTemplate
            Dim objWeeklyTimer As v2.DataObject.Device.AdminSetting.Permanent.CWeeklyTimer = Nothing

            objTemplate.IsDefault = False
            objTemplate.IsSystemTemplate = False
            objTemplate.Template = V719toV20.Admin.CWeeklyTimer.ConvertItem(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer, objWeeklyTimer)
            objTemplate.TemplateName = fName.SettingTemplateName

            Dim templateGroup As v2.Plugin.InterfaceDefine.Template.CTemplate = m_ParameterInfo.FDeviceView.GetTemplate()

            ' The template is appended to the shared template group and saved at once. The name
            ' dialog is disposed after either result.
            templateGroup.WeeklyTimerTemplateList.Add(objTemplate)
            templateGroup.Save()
        End If
        fName.Dispose()
    End Sub

    ''' <summary>
    ''' Returns True once the stored weekly timer template count is 100 or more. For example, at 99
    ''' one more template can be added, and at 100 the next click shows the error.
    ''' </summary>
    Private Function IsTemplateMaxLimitReached() As Boolean
        If m_ParameterInfo.FDeviceView.GetTemplate().WeeklyTimerTemplateList.Count < 100 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Public entry point that re-evaluates the day panels and the review state. It leaves the
    ''' lunch-time and overtime panels unchanged.
    ''' </summary>
    Public Sub Refrash()
        SetDateControlEnable()
        Me.myControl.ReviewSubItem(-1)
    End Sub

    ''' <summary>
    ''' When the device supports manual stapling and manual staple priority is on, all seven day
    ''' panels are disabled even if the timer is checked. Otherwise, and on devices without the
    ''' function, the day panels follow the enable checkbox. The enable panel itself is never
    ''' disabled here.
    ''' </summary>
    Private Sub SetDateControlEnable()
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction Then
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.IsManualStaplePriority Then
                Me.ctlWeeklyTimerMon.Enabled = False
                Me.ctlWeeklyTimerTue.Enabled = False
                Me.ctlWeeklyTimerWed.Enabled = False
                Me.ctlWeeklyTimerThu.Enabled = False
                Me.ctlWeeklyTimerFri.Enabled = False
                Me.ctlWeeklyTimerSat.Enabled = False
                Me.ctlWeeklyTimerSun.Enabled = False
            Else
                Me.ctlWeeklyTimerMon.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
                Me.ctlWeeklyTimerTue.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
                Me.ctlWeeklyTimerWed.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
                Me.ctlWeeklyTimerThu.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
                Me.ctlWeeklyTimerFri.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
                Me.ctlWeeklyTimerSat.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
                Me.ctlWeeklyTimerSun.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
            End If
        Else
            Me.ctlWeeklyTimerMon.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
            Me.ctlWeeklyTimerTue.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
            Me.ctlWeeklyTimerWed.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
            Me.ctlWeeklyTimerThu.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
            Me.ctlWeeklyTimerFri.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
            Me.ctlWeeklyTimerSat.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
            Me.ctlWeeklyTimerSun.Enabled = Me.ctlWeeklyTimerEnable.chkData_Acs.Checked
        End If
    End Sub

End Class
End Namespace
