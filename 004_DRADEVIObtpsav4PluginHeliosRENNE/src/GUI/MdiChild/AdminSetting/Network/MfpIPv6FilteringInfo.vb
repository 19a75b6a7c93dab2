' An MDI child view that displays the device's IPv6 address filtering: the enable state of
' admission and rejection as label text, and each side's address ranges in its own list view. The
' constructor builds a message box and a control helper and styles the form. InitForm reads
' NetworkSetting.IPFiltering from DeviceData and is reached through the load handler, ObjectToGUI,
' ReviewSubItem and Refrash. One template button replaces the filtering object with a chosen IPv6
' template and then notifies the control helper. The other converts the current filtering into a
' new template and saves it, up to 100 templates.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Admin
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCommon
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.Template
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpIPv6FilteringInfo
    Inherits AbstractMfpView

    ''' <summary>
    ''' Used only to report that the template limit has been reached.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Built in myInit over DeviceDataB02's admin setting, while the display code reads DeviceData;
    ''' it receives the change notification after a template is applied.
    ''' </summary>
    Private myControl As CControl

    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                   ByVal _DeviceInfo As v4.DataObjectV719.CDevice, _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()
        ' myInit styles controls such as lblName and ToolTip1, so it must run after
        ' InitializeComponent has created them.
        myInit()
    End Sub


    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Nothing, m_ParameterInfo, -1)

        CFormUtility.SetControlStyle(Me, ToolTip1)

        CTitle.InitPanel(lblName, Nothing, Nothing)

        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRootType, m_ParameterInfo, Nothing)

    End Sub

    ''' <summary>
    ''' When address filtering is off, the form is disabled and returns early, so the labels and
    ''' lists keep whatever they showed before.
    ''' </summary>
    Private Sub InitForm()
        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = False) Then
            Me.Enabled = False
            Return
        End If
        Me.Enabled = True

        ' Namespace prefix for the label resource keys; the column keys in CreateList are looked
        ' up without it.
        Dim fname As String = "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin."

        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.IsEnable = True) Then
            ' The label reads as the column name, then "=", then the Enable or Disable resource
            ' text.
            lblAdmissionEnable.Text = CResource.GetResource(fname & "ColumnName_IPFilteringAdmissionEnable", "", "") & "=" &
                CResource.GetResource(fname & "Enable", "", "")
        Else
            lblAdmissionEnable.Text = CResource.GetResource(fname & "ColumnName_IPFilteringAdmissionEnable", "", "") & "=" &
                CResource.GetResource(fname & "Disable", "", "")
        End If
        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.IsEnable = True) Then
            lblRejectionEnable.Text = CResource.GetResource(fname & "ColumnName_IPFilteringRejectionEnable", "", "") & "=" &
               CResource.GetResource(fname & "Enable", "", "")
        Else
            lblRejectionEnable.Text = CResource.GetResource(fname & "ColumnName_IPFilteringRejectionEnable", "", "") & "=" &
               CResource.GetResource(fname & "Disable", "", "")
        End If

        CreateList(lstAdmission, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.AddressRangeList)
        CreateList(lstRejection, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.AddressRangeList)
    End Sub

    Private Sub ObjectToGUI()
        InitForm()
    End Sub

    Private Sub MfpIPFilteringInfo_Load(ByVal sender As Object, ByVal e As EventArgs)
        ObjectToGUI()
    End Sub


    ''' <summary>
    ''' Rebuilds a list view from scratch; the rows come from the given range list, so an empty list
    ''' leaves only the two column headers.
    ''' </summary>
    Private Sub CreateList(ByVal objListView As ListView,
                           ByVal objAddressRangeList As CFilteringAddressRangeList)

        ' BeginUpdate/EndUpdate suppress repainting while the list is rebuilt, and Clear removes
        ' both the columns and the items, so repeated calls do not add duplicate headers.
        objListView.BeginUpdate()
        objListView.Clear()
        objListView.View = View.Details
        objListView.MultiSelect = False
        objListView.GridLines = True
        objListView.CheckBoxes = False
        objListView.HideSelection = False
        objListView.HeaderStyle = ColumnHeaderStyle.Nonclickable
        objListView.FullRowSelect = True
        objListView.HoverSelection = False

        objListView.Columns.Add(CResource.GetResource("ColumnName_Number", "", ""), 50, HorizontalAlignment.Left)
        objListView.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), 200, HorizontalAlignment.Left)

        For intCount As Integer = 0 To objAddressRangeList.Count - 1
            ' Each row shows the range's Index in the first column and only its StartAddress in
            ' the second.
            Dim lstItem As New ListViewItem(objAddressRangeList.Item(intCount).Index)
            lstItem.SubItems.Add(objAddressRangeList.Item(intCount).StartAddress)
            objListView.Items.Add(lstItem)
        Next
        objListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' Re-reads the device data into the form and tells the caller to refresh.
    ''' </summary>
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        InitForm()

        Return CEnumDefine.EEditFlag.eReflash

    End Function

    Private Sub CreateViewSubItem(ByVal strNameResource As String,
                                  ByVal enmType As CConst.TypeAdminSetting,
                                  ByRef intListIndex As CConst.TypeAdminSetting(),
                                  Optional ByVal intAutoConfigIndex As Integer = -1,
                                  Optional ByVal strAutoConfigName As String = "")
    End Sub


    Private Function GetDisplayValue(ByVal enmType As CConst.TypeAdminSetting, _
                                     ByVal intAutoConfigIndex As Integer) As String
        Return ""
    End Function


    ''' <summary>
    ''' Opens the IPv6 template list; nothing changes unless the dialog returns OK, and the form is
    ''' disposed either way.
    ''' </summary>
    Private Sub btnSelectTemplate_AcsD_Click(sender As Object, e As EventArgs)
        Dim ListForm As Template.Fv6List = New Template.Fv6List(m_ParameterInfo, m_DeviceInfo)
        If ListForm.ShowDialog() = DialogResult.OK Then
            Dim strTemp As CIPFiltering = Nothing
            Dim newTemp As CIPFiltering = New CIPFiltering()

            ' The current Admission and Rejection are saved before IPFiltering is replaced, then
            ' put back. As a result, the template changes the rest of the filtering object, such
            ' as IPv6Admission and IPv6Rejection, but not these two.
            newTemp.Admission = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission.Copy
            newTemp.Rejection = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.Copy

            ' Converts the selected v2 template into the device's data format, with Nothing passed
            ' as the second argument; the returned object replaces the whole IPFiltering.
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering =
                                                        V20toV719.Admin.CIPv6Filtering.ConvertItem(ListForm.SelectedTemplate.Template, strTemp)

            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission = newTemp.Admission
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection = newTemp.Rejection

            ' Reports the change as ctlIPv6Filtering so the control helper can process the edited
            ' device data.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPv6Filtering, m_ParameterInfo, m_DeviceInfo)
        End If
        ListForm.Dispose()
    End Sub


    Private Sub bntAddTemplate_Acs_Click(sender As Object, e As EventArgs)
        ' The limit is checked before the name dialog opens, so the user is not asked for a name
        ' that could not be saved.
        If IsTemplateMaxLimitReached() Then
            myMessageBox.ShowErrorMsg("Message_MaxTemplateLimitReached", "")
            Return
        End If
        Dim settingForm As Template.FNameSetting = New Template.FNameSetting(m_ParameterInfo, m_DeviceInfo)

        If settingForm.ShowDialog() = DialogResult.OK Then
            ' Templates made here are always marked as neither default nor system templates.
            Dim tempChild As New v2.Plugin.InterfaceDefine.Template.CIPv6FilteringTemplate()
            tempChild.IsDefault = False
            tempChild.IsSystemTemplate = False

            Dim pp As v2.DataObject.Device.AdminSetting.Network.CIPFiltering = Nothing
            ' Converts the device's entire current IPFiltering into the v2 template format.
            tempChild.Template = V719toV20.Admin.CIPv6Filtering.ConvertItem(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering, pp)
            tempChild.TemplateName = settingForm.SettingTemplateName

            ' The new template is appended and written out at once by Save.
            Dim tpl As CTemplate = m_ParameterInfo.FDeviceView.GetTemplate()
            tpl.IPv6FilteringTemplateList.Add(tempChild)
            tpl.Save()
        End If
        settingForm.Dispose()
    End Sub

    Private Function IsTemplateMaxLimitReached() As Boolean
        Dim tpl As CTemplate = m_ParameterInfo.FDeviceView.GetTemplate()
        ' With 100 templates already stored, this returns True, so this button cannot add a 101st.
        If tpl.IPv6FilteringTemplateList.Count >= 100 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Public entry point that reloads the form from the device data, the same way the load handler
    ''' does.
    ''' </summary>
    Public Sub Refrash()
        ObjectToGUI()
    End Sub
End Class
End Namespace
