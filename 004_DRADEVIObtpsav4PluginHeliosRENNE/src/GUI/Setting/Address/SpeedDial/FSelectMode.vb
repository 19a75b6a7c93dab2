' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.Setting.Address.SpeedDial
''' <summary>
''' Dialog that picks the send mode and target model of a speed-dial CAbbr entry. InitControl sets
''' the enable state of every send mode from device support and checks fax or email as the default.
''' ObjectToGUI then shows the entry's stored values and enables the target model only for fax-type
''' modes. OK writes both controls back into EditAbbr.
''' </summary>
Public Class FSelectMode

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myMessageBox As Library.CMessageBox
    Private myEditAbbr As DataObjectV719.Device.Address.CAbbr
    Private isVLANDetail As Boolean

    Private myIsHddInstalled As Boolean

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, Optional ByVal _IsVLANDetail As Boolean = False)
        ' Set before InitializeComponent because InitControl, run from myInit, reads the device
        ' and myIsHddInstalled.
        myDeviceInfo = _DeviceInfo
        myIsHddInstalled = _ParameterInfo.IsHddInstalled(_DeviceInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)
        ' Stored after myInit; only ObjectToGUI reads it, to apply the VLAN limits.
        isVLANDetail = _IsVLANDetail
    End Sub

    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)
        Library.CFormUtility.SetFormStyle(Me, _
                            Library.CFormUtility.FormSizeType.Size_480_360, _
                            btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        InitControl()
        ' Attached after InitControl, so radio changes made while defaults are set there do not
        ' reach mySendModeChanged; ObjectToGUI calls it directly with the stored mode.
        AddHandler Me.ctlSendMode.SendModeChanged, New GUI.Setting.Address.UserControl.UCtlSelectSendModeSpeedDial.SendModeEventHandler(AddressOf Me.mySendModeChanged)
    End Sub


    ''' <summary>
    ''' Must be set before the form loads, since ObjectToGUI reads its sub-objects without a null
    ''' check; OK writes the result into this same object.
    ''' </summary>
    Public Property EditAbbr() As DataObjectV719.Device.Address.CAbbr
        Get
            Return (myEditAbbr)
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CAbbr)
            myEditAbbr = Value
        End Set
    End Property


    Private Sub ObjectToGUI()
        ctlSendMode.ObjectToGUI(myEditAbbr.SendConfiguration.AddressInfo.SendMode)
        ctlTargetModel.ObjectToGUI(myEditAbbr.FaxConfiguration.NetworkFaxMode.Model)
        ' Target model enablement follows the mode the entry reports through WhatIsMySendMode, not
        ' the radio just set; an entry whose mode is FAX, for example, gets an enabled target
        ' model.
        Me.mySendModeChanged(myEditAbbr.WhatIsMySendMode)

        If Me.isVLANDetail = True Then
            ' Runs last, so the VLAN Email/SMB selection and disabled modes replace what was
            ' loaded above.
            Me.SetControlDisableForVLAN()
        End If
    End Sub

    Private Sub GUIToObject(ByRef objEditAbbr As DataObjectV719.Device.Address.CAbbr)
        ctlSendMode.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.SendMode)
        ctlTargetModel.GUIToObject(objEditAbbr.FaxConfiguration.NetworkFaxMode.Model)

    End Sub

    Private Sub InitControl()
        ctlSendMode.InitControl(ToolTip1)
        ctlTargetModel.InitControl(ToolTip1)

        ' A3E/A2Uの場合、コントロールを非表示にする
        ctlSendGroup_SetEnable()
        If Not myDeviceInfo.IsSparrowDevice AndAlso Not myDeviceInfo.IsSparrowBKDevice Then
            ' The SIP fax radio stays visible only when IsSparrowDevice or IsSparrowBKDevice
            ' holds.
            Me.ctlSendMode.rdoSipFax_Acs.Visible = False
        End If

        '------------------------------------------------------------------------------------------
        'ISSUE-PSA2-382
        '------------------------------------------------------------------------------------------
        If (myDeviceInfo.IsOthersMarketArea2 AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device)) _
            OrElse (myDeviceInfo.IsOthersChinaMarketArea2 AndAlso myDeviceInfo.IsFalcon25And3Device) Then
            'Remove Fax Option for NonIAR MarketArea.
            Me.ctlSendMode.rdoFax_Acs.Visible = False
            ' These hides apply only inside the market-area case above: IP-address fax on Sparrow
            ' devices, Ifax without an HDD, and IP fax T38 on the listed device families.
            If myDeviceInfo.IsSparrowDevice OrElse myDeviceInfo.IsSparrowBKDevice Then
                Me.ctlSendMode.rdoIPAddressFax_Acs.Visible = False
            End If
            If Not myIsHddInstalled Then
                Me.ctlSendMode.rdoIfax_Acs.Visible = False
            End If
            'Remove Ip Fax T38 for Sparrow2 , Helios , RENNEVO,Deneb,IP Fax T38 Unsupport device.
            If myDeviceInfo.IsSparrow_2_AIO_Device OrElse myDeviceInfo.IsDenebDevice _
                    OrElse myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                Me.ctlSendMode.rdoIPFaxT38_Acs.Visible = False
            End If
        End If

    End Sub

    Private Sub FSelectMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ObjectToGUI()
    End Sub

    Private Sub FSelectMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Writes mode and model into the edited entry; unlike the program-key dialog, no scan or
        ' fax default values are applied afterwards.
        GUIToObject(myEditAbbr)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The entry is left as it was, since only OK calls GUIToObject.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ctlSendGroup_SetEnable()

        If myParameterInfo.IsSupportEmail(myDeviceInfo) Then
            ctlSendMode.EmailEnabled = True
        Else
            ctlSendMode.EmailEnabled = False
        End If

        If myParameterInfo.IsSupportFax(myDeviceInfo, "") Then
            ctlSendMode.FaxEnabled = True
        Else
            ctlSendMode.FaxEnabled = False
        End If

        If myParameterInfo.IsSupportFtp(myDeviceInfo, "") Then
            ctlSendMode.FtpEnabled = True
        Else
            ctlSendMode.FtpEnabled = False
        End If

        If myParameterInfo.IsSupportSmb(myDeviceInfo, "") Then
            ctlSendMode.SmbEnabled = True
        Else
            ctlSendMode.SmbEnabled = False
        End If

        If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) Then
            ctlSendMode.IPAddressFaxEnabled = True
        Else
            ctlSendMode.IPAddressFaxEnabled = False
        End If

        If myDeviceInfo.IsSparrowDevice OrElse myDeviceInfo.IsSparrowBKDevice Then
            If myParameterInfo.IsSupportSipFax(myDeviceInfo) Then
                ctlSendMode.SipFaxEnabled = True
            Else
                ctlSendMode.SipFaxEnabled = False
            End If
        End If

        If myParameterInfo.IsSupportIfax(myDeviceInfo) Then
            ctlSendMode.IfaxEnabled = True
        Else
            ctlSendMode.IfaxEnabled = False
        End If

        ' Box follows whether an HDD is installed, and Box fax follows IsSupportBoxFiery.
        If myParameterInfo.IsHddInstalled(myDeviceInfo) Then
            ctlSendMode.BoxEnabled = True
        Else
            ctlSendMode.BoxEnabled = False
        End If

        If myParameterInfo.IsSupportBoxFiery(myDeviceInfo) Then
            ctlSendMode.BoxFaxEnabled = True
        Else
            ctlSendMode.BoxFaxEnabled = False
        End If

        ctlSendMode.WebDavEnabled = myParameterInfo.IsSupportWebDAV(myDeviceInfo)

        ' Reads the FaxEnabled just assigned above, so it must stay after the fax check: fax is
        ' the default when supported, otherwise email, whether or not email is enabled.
        If ctlSendMode.FaxEnabled Then
            Me.ctlSendMode.rdoFax_Acs.Checked = True
        Else
            Me.ctlSendMode.rdoEmail_Acs.Checked = True
        End If

        If myParameterInfo.IsSupportIPFaxT38(myDeviceInfo) Then
            ctlSendMode.IPFaxT38Enabled = True
        Else
            ctlSendMode.IPFaxT38Enabled = False
        End If

    End Sub

    Private Sub mySendModeChanged(ByVal sendModeType As CEnumDefine.SendModeType)

        ' Only FAX and BoxFAX enable the whole target model control; every other mode disables it
        ' without changing its selected value.
        Select Case sendModeType
            Case CEnumDefine.SendModeType.FAX, _
                 CEnumDefine.SendModeType.BoxFAX

                ctlTargetModel.Enabled = True
            Case Else
                ctlTargetModel.Enabled = False

        End Select
    End Sub

    Private Sub lnkHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkHelp.Click
        ' Unlike the program-key dialog, errors while showing help are not caught here.
        Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    Public Sub SetControlDisableForVLAN()
        ' Email -> SMB priority for VLAN
        If myParameterInfo.IsSupportEmail(myDeviceInfo) Then
            ' Email and SMB are enabled exactly when the device supports them.
            ctlSendMode.EmailEnabled = True
        Else
            ctlSendMode.EmailEnabled = False
        End If

        If myParameterInfo.IsSupportSmb(myDeviceInfo, "") Then
            ctlSendMode.SmbEnabled = True
        Else
            ctlSendMode.SmbEnabled = False
        End If

        'Change default selected option by  ISSUE-PSA2-382


        If myParameterInfo.IsSupportEmail(myDeviceInfo) Then
            ' Email wins when supported, otherwise SMB; with neither, the current selection stays
            ' although its mode is disabled below.
            ctlSendMode.rdoEmail_Acs.Checked = True
        ElseIf myParameterInfo.IsSupportSmb(myDeviceInfo, "") Then
            ctlSendMode.rdoSmb_Acs.Checked = True
        End If

        'Disable others controls
        ctlSendMode.FaxEnabled = False
        ' All other modes are disabled regardless of support and the target model group is hidden,
        ' leaving Email and SMB as the only choices.
        ctlSendMode.FtpEnabled = False
        ctlSendMode.IPAddressFaxEnabled = False
        ctlSendMode.SipFaxEnabled = False
        ctlSendMode.IfaxEnabled = False
        ctlSendMode.BoxEnabled = False
        ctlSendMode.BoxFaxEnabled = False
        ctlSendMode.WebDavEnabled = False
        ctlSendMode.IPFaxT38Enabled = False
        Me.grpTargetModel.Visible = False
    End Sub

End Class
End Namespace
