' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Address panel for an IP fax T.38 destination. InitControl must run before ObjectToGUI, which
''' reads the device stored there.
''' </summary>
Public Class UCtlIPFaxT38

    Private m_DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice

    Public Sub New()
        '===== Detail Comment Relationship Class =====
        '--- Method Name:New
        '--- Function Summary:コンストラクタ
        '--- Argument:
        '--- Return Value:
        '==================================

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        myInit()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub myInit()

    End Sub

    Public Sub ObjectToGUI(ByVal objIPFaxT38 As Device.Address.Parameter.CIPFaxT38)

        ' An empty or missing line setting, or a device with fewer than two fax lines, is applied
        ' through SelectedItem instead of SelectedValue.
        If (objIPFaxT38.LineSetting Is Nothing) OrElse (objIPFaxT38.LineSetting.Equals("")) OrElse (CheckFaxMultiLineSupport(m_DeviceInfo) = False) Then
            cmbLineSetting.SelectedItem = objIPFaxT38.LineSetting
        Else
            cmbLineSetting.SelectedValue = objIPFaxT38.LineSetting
        End If

        ' Any value other than "DirectMethod" loads as SIP server. Only the chosen method's fields
        ' are filled, so the other boxes keep their previous text.
        If (objIPFaxT38.TransmissionMethod.Equals("DirectMethod")) Then
            rdoDirectMethod_Acs.Checked = True
            txtIPAddressURI.Text = objIPFaxT38.DirectMethod.IPAddressURI
            txtPortNumber.Text = objIPFaxT38.DirectMethod.PortNumber
        Else
            rdoSipServerMethod_Acs.Checked = True
            txtSipUserName.Text = objIPFaxT38.SipServerMethod.SipUserName
        End If

        If (objIPFaxT38.ConnectionMode Is Nothing) OrElse (objIPFaxT38.ConnectionMode.Equals("")) Then
            cmbConnectionMode.SelectedItem = objIPFaxT38.ConnectionMode
        Else
            cmbConnectionMode.SelectedValue = objIPFaxT38.ConnectionMode
        End If

        ' Setting Checked to its current value raises no CheckedChanged, so the enabled state is
        ' refreshed here explicitly.
        SetControlEnabled()

    End Sub

    ''' <summary>
    ''' Writes only the fields of the selected method, leaving the other method's values in the
    ''' object unchanged. Both combo boxes need a selection, since a Nothing SelectedValue fails on
    ''' ToString.
    ''' </summary>
    Public Sub GUIToObject(ByRef objIPFaxT38 As Device.Address.Parameter.CIPFaxT38)

        objIPFaxT38.LineSetting = Convert.ToString(cmbLineSetting.SelectedValue.ToString())

        If (rdoDirectMethod_Acs.Checked = True) Then
            objIPFaxT38.TransmissionMethod = "DirectMethod"
            objIPFaxT38.DirectMethod.IPAddressURI = txtIPAddressURI.Text
            objIPFaxT38.DirectMethod.PortNumber = txtPortNumber.Text
        Else
            objIPFaxT38.TransmissionMethod = "SipServerMethod"
            objIPFaxT38.SipServerMethod.SipUserName = txtSipUserName.Text
        End If

        objIPFaxT38.ConnectionMode = Convert.ToString(cmbConnectionMode.SelectedValue.ToString())

    End Sub

    Public Sub InitControl(ByVal objDefine As Objects.Address.Parameter.Abbr.CIPFaxT38, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, ByRef objLabelNecessary As Label, ByRef objToolTip As ToolTip)
        m_DeviceInfo = _DeviceInfo

        Dim bolLineSetting As Boolean = False

        CRadioButton.InitControl(rdoDirectMethod_Acs, objToolTip)
        CRadioButton.InitControl(rdoSipServerMethod_Acs, objToolTip)

        txtIPAddressURI.InitControl(objDefine.DirectMethod.IPAddressURI, PsaInputText.ControlType.AlphabetAndNumeric, lbIIPAddressURI_Acs, objLabelNecessary, objToolTip)
        txtPortNumber.InitControl(objDefine.DirectMethod.PortNumber, PsaInputText.ControlType.PortNumber, lblPortNumber_Acs, objLabelNecessary, objToolTip)
        txtSipUserName.InitControl(objDefine.SipServerMethod.SipUserName, PsaInputText.ControlType.All, lblSipUserName_Acs, objLabelNecessary, objToolTip)

        CComboBox.InitControl(objDefine.LineSetting, cmbLineSetting, lblLineSetting_Acs, objToolTip)
        CComboBox.InitControl(objDefine.ConnectionMode, cmbConnectionMode, lblConnectionMode_Acs, objToolTip)

        ' Two or more fax lines decide both the line item list and whether the line combo box is
        ' editable.
        bolLineSetting = CheckFaxMultiLineSupport(_DeviceInfo)

        CFormUtility.SetComboBoxItem(cmbLineSetting, CAbbr.GetLineSettingItemList(bolLineSetting))

        CFormUtility.SetComboBoxItem(cmbConnectionMode, CAbbr.GetConnectionModeItemList())

        If bolLineSetting = True Then
            lblLineSetting_Acs.Enabled = True
            cmbLineSetting.Enabled = True
        Else
            lblLineSetting_Acs.Enabled = False
            cmbLineSetting.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Handles both radio buttons, so a switch runs this twice. SetControlEnabled gives the same
    ''' result each time.
    ''' </summary>
    Private Sub rdoDirectMethod_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSipServerMethod_Acs.CheckedChanged, rdoDirectMethod_Acs.CheckedChanged
        SetControlEnabled()
    End Sub

    Private Sub SetControlEnabled()
        If rdoDirectMethod_Acs.Checked = True Then
            lblPortNumber_Acs.Enabled = True
            lbIIPAddressURI_Acs.Enabled = True
            txtIPAddressURI.Enabled = True
            txtPortNumber.Enabled = True

            lblSipUserName_Acs.Enabled = False
            txtSipUserName.Enabled = False
        Else
            lblSipUserName_Acs.Enabled = True
            txtSipUserName.Enabled = True

            lblPortNumber_Acs.Enabled = False
            lbIIPAddressURI_Acs.Enabled = False
            txtIPAddressURI.Enabled = False
            txtPortNumber.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Counts the four fax support flags. For example, fax and fax 2nd give 2, so True, while a
    ''' single line gives False.
    ''' </summary>
    Private Function CheckFaxMultiLineSupport(ByVal _Device As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice) As Boolean
        Dim intFaxCnt As Integer = 0

        Dim sf As Device.AdminSetting.DetailInfo.CSupportFunction = _Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction

        If sf.IsSupportFax = True Then intFaxCnt += 1
        If sf.IsSupportFax2nd = True Then intFaxCnt += 1
        If sf.IsSupportFax3rd = True Then intFaxCnt += 1
        If sf.IsSupportFax4th = True Then intFaxCnt += 1

        If intFaxCnt >= 2 Then Return True

        Return False
    End Function

End Class
End Namespace
