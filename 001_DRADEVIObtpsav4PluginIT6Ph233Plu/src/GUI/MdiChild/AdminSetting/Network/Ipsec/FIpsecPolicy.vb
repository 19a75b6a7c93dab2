' Edits one IPsec policy entry: its name, its action, and the numbers of the
' correspondence-address, protocol-assignment and SA entries it refers to. The caller constructs
' the form and sets the five properties; Load then calls ObjectToGUI, which fills the controls
' from the edited entry. Each selection button opens FSelectIpseceList on copies of the entry and
' of the registered list items, and adopts the returned entry only on OK. OK runs chkIkeSetting,
' which writes the name into the shared TcpipGeneral settings, validates it and checks cross-entry
' combinations. Only when every check passes does GUIToObject copy the name and action back and
' close the dialog with OK.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports CFormUtility = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library.CFormUtility
Imports DefValidater = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports GlobalConstant = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
Public Class FIpsecPolicy
    ''' <summary>
    ''' Supplies the message-box title and the help folder path, and is passed on to each selection
    ''' dialog.
    ''' </summary>
    Private myParameterInfo As CParameterInfo

    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' The entry being edited, as a reference to the caller's object. A selection dialog that
    ''' returns OK replaces it with that dialog's copy, so the caller should read this property back
    ''' after OK rather than keep its own reference.
    ''' </summary>
    Private myEditIpsecPolicyInfo As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo

    ''' <summary>
    ''' These three lists are indexed by 1-based numbers from the edited entry, both to show
    ''' "n:Name" and to build the selection dialogs' lists of registered items.
    ''' </summary>
    Private myPfsInfoList As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfoList
    Private myProtocolAssignList As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignList
    Private myIpsecSaInfoList As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
    ''' <summary>
    ''' The complete TCP/IP settings, which chkIkeSetting needs for the whole-settings validator and
    ''' the combination checks. It must be set before OK is pressed, because the name and IsEntry of
    ''' this policy's slot are written into it before validation.
    ''' </summary>
    Private myTcpipGeneral As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral
    ''' <summary>
    ''' Handed unchanged to DefValidater.Executes.
    ''' </summary>
    Private myIsSparrowDevice As Boolean

    ''' <summary>
    ''' The flag is stored before anything else. InitializeComponent has to run before myInit,
    ''' because myInit and InitControl use the designer's controls.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal isSparrowDevice As Boolean)
        myIsSparrowDevice = isSparrowDevice
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        myInit(_ParameterInfo)
    End Sub

    Public Property EditIpsecPolicyInfo() As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
        Get
            Return (myEditIpsecPolicyInfo)
        End Get

        Set(ByVal Value As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            myEditIpsecPolicyInfo = Value
        End Set
    End Property

    Public Property PfsInfoList() As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfoList
        Get
            Return (myPfsInfoList)
        End Get

        Set(ByVal Value As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfoList)
            myPfsInfoList = Value
        End Set
    End Property

    Public Property ProtocolAssignList() As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignList
        Get
            Return (myProtocolAssignList)
        End Get

        Set(ByVal Value As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignList)
            myProtocolAssignList = Value
        End Set
    End Property

    Public Property IpsecSaInfoList() As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
        Get
            Return (myIpsecSaInfoList)
        End Get

        Set(ByVal Value As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList)
            myIpsecSaInfoList = Value
        End Set
    End Property

    Public Property TcpipGeneral() As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral
        Get
            Return (myTcpipGeneral)
        End Get

        Set(ByVal Value As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral)
            myTcpipGeneral = Value
        End Set
    End Property

    ''' <summary>
    ''' Must run after InitializeComponent. It creates the message box used by every validation
    ''' error, applies the shared form style (size, OK/Cancel, tooltip, help) and then sets up the
    ''' individual controls.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
        myParameterInfo = _ParameterInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        CFormUtility.SetFormStyle(Me, _
             CFormUtility.FormSizeType.Size_600_440, _
             Me.btnOK, _
             Me.btnCancel, _
             Nothing, _
             Me.ToolTip1, _
             Me.HelpProvider1, _
             myParameterInfo.HelpFolderPath, True, False, True)

        InitControl()
    End Sub

    Private Sub InitControl()

        ' The item values are compared as the strings "Protect" and "Reject" in SetEnable and
        ' chkIkeSetting, so the list from CAdmin must supply those values.
        CFormUtility.SetComboBoxItem(cmbAction, CAdmin.GetIpsecPolicyActionItemList)
        ' Both combo boxes get the same default tooltip, titled with their label's item name
        ' without the colon.
        Dim sTmp As String = CResource.GetResource("ToolTipDefault_ComboBox")
        GUI.UserComponent.CTitle.DispToolTip(cmbAction, ToolTip1, GUI.UserComponent.CTitle.GetItemName(lblAction_Acs.Text).Replace(":", ""), sTmp)
        GUI.UserComponent.CTitle.DispToolTip(cmbDetection, ToolTip1, GUI.UserComponent.CTitle.GetItemName(lblDetection_Acs.Text).Replace(":", ""), sTmp)


        ' Ties the name box to the validator definition for the policy name, and shows
        ' lblNecessary as its required marker.
        txtName.InitControl(DefValidater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.IpsecPolicyInfo.Name, GUI.UserComponent.PsaInputText.ControlType.Context, lblName_Acs, lblNecessary, ToolTip1)

    End Sub

    ''' <summary>
    ''' Only registered (IsEntry) address items go to the selection dialog. The dialog gets copies,
    ''' so a cancelled selection leaves both the entry and the lists untouched.
    ''' </summary>
    Private Sub btnPfs_Click(sender As Object, e As EventArgs) Handles btnPfs.Click
        Dim FSelectIpseceList As New FSelectIpseceList(Me, myParameterInfo, CResource.GetResource("Ipsec_Item_Pfs"))
        Dim myPfsInfo As New CPfsInfoList
        For Each Item As CPfsInfo In myPfsInfoList
            If Item.IsEntry = True Then
                myPfsInfo.Add(Item)
            End If
        Next

        FSelectIpseceList.EditIpsecPolicyInfo = myEditIpsecPolicyInfo.Copy
        FSelectIpseceList.IsPfsInfoList = True
        FSelectIpseceList.PfsInfoList = myPfsInfo.Copy

        ' On OK the returned entry carries the chosen CorrespondencePartAddressNo, which
        ' SetPfsInfoNo shows. If that number is out of range or unregistered, txtPfs keeps its
        ' previous text.
        If FSelectIpseceList.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            myEditIpsecPolicyInfo = FSelectIpseceList.EditIpsecPolicyInfo
            SetPfsInfoNo()
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as btnPfs_Click, for the protocol assignment. The chosen number is read back
    ''' through ProtocolAssignNo.
    ''' </summary>
    Private Sub btnProtocol_Click(sender As Object, e As EventArgs) Handles btnProtocol.Click
        Dim FSelectIpseceList As New FSelectIpseceList(Me, myParameterInfo, CResource.GetResource("Ipsec_Item_ProtocolAssign"))
        Dim myProtocolAssign As New CProtocolAssignList
        For Each Item As CProtocolAssignInfo In myProtocolAssignList
            If Item.IsEntry = True Then
                myProtocolAssign.Add(Item)
            End If
        Next

        FSelectIpseceList.EditIpsecPolicyInfo = myEditIpsecPolicyInfo.Copy
        FSelectIpseceList.IsProtocolAssignList = True
        FSelectIpseceList.ProtocolAssignList = myProtocolAssign.Copy

        If FSelectIpseceList.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            myEditIpsecPolicyInfo = FSelectIpseceList.EditIpsecPolicyInfo
            SetProtocolAssignNo()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again, for the IPsec SA. The button is enabled only while the action is
    ''' "Protect".
    ''' </summary>
    Private Sub btnSa_Click(sender As Object, e As EventArgs) Handles btnSa.Click
        Dim FSelectIpseceList As New FSelectIpseceList(Me, myParameterInfo, CResource.GetResource("Ipsec_Item_IpSeceSa"))
        Dim myIpsecSaInfo As New CIpsecSaInfoList
        For Each Item As CIpsecSaInfo In myIpsecSaInfoList
            If Item.IsEntry = True Then
                myIpsecSaInfo.Add(Item)
            End If
        Next

        FSelectIpseceList.EditIpsecPolicyInfo = myEditIpsecPolicyInfo.Copy
        FSelectIpseceList.IsIpsecSaInfoList = True
        FSelectIpseceList.IpsecSaInfoList = myIpsecSaInfo.Copy

        If FSelectIpseceList.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            myEditIpsecPolicyInfo = FSelectIpseceList.EditIpsecPolicyInfo
            SetIpsecSaNo()
        End If
    End Sub

    ''' <summary>
    ''' GUIToObject runs only after every check passes, so a rejected OK leaves the edited entry
    ''' unchanged. Setting DialogResult closes the modal form.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If chkIkeSetting() = False Then
            Exit Sub
        End If

        GUIToObject()

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    ''' <summary>
    ''' The designer caption acts as the format string, and the entry's Index fills its placeholder.
    ''' </summary>
    Private Sub ObjectToGUI()
        Me.Text = String.Format(Me.Text, myEditIpsecPolicyInfo.Index)

        txtName.txtData.Text = myEditIpsecPolicyInfo.Name

        ' Only a registered entry has referenced numbers worth showing; a free slot leaves the
        ' three boxes empty.
        If myEditIpsecPolicyInfo.IsEntry = True Then

            SetPfsInfoNo()
            SetProtocolAssignNo()
            SetIpsecSaNo()
        End If
        ' Setting SelectedValue raises SelectedIndexChanged only when the index actually changes,
        ' so SetEnable is also called directly. A free or cleared slot holds no action yet: the
        ' first choice stays selected.
        If Not String.IsNullOrEmpty(myEditIpsecPolicyInfo.Action) Then cmbAction.SelectedValue = myEditIpsecPolicyInfo.Action
        SetEnable()
    End Sub

    ''' <summary>
    ''' Marks the slot as used. The three referenced numbers are already in the entry, set by the
    ''' selection dialogs.
    ''' </summary>
    Private Sub GUIToObject()
        myEditIpsecPolicyInfo.IsEntry = True
        myEditIpsecPolicyInfo.Name = txtName.txtData.Text
        myEditIpsecPolicyInfo.Action = cmbAction.SelectedValue.ToString
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order, and the first failure shows its message, sometimes focuses
    ''' a control, and returns False. The order is the name validator, the required selections, the
    ''' SA combinations, the ICMP rules and then the Reject/detection rule.
    ''' </summary>
    Private Function chkIkeSetting() As Boolean

        ' Index is 1-based text, so Index "3" writes list element 2. The name is written before
        ' validating so that the whole-settings validator sees the text now in the box.
        myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(Convert.ToInt32(myEditIpsecPolicyInfo.Index) - 1).IsEntry = True
        myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(Convert.ToInt32(myEditIpsecPolicyInfo.Index) - 1).Name = txtName.txtData.Text

        ' Executes checks all of the settings, but only errors on the policy name stop the dialog
        ' here; errors on other items are ignored. For other error statuses of the name, the focus
        ' moves to the name box without a message.
        If Not DefValidater.Executes(myTcpipGeneral, myIsSparrowDevice) Then
            For i As Integer = 0 To DefValidater.ErrorLists.Count - 1
                If (CType(DefValidater.ErrorLists(i), Define.ErrorListItem).ErrorItem_TCPIP_GENERAL_IPSEC = GlobalConstant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecPolicy_Name) Then
                    Select Case CType(DefValidater.ErrorLists(i), Define.ErrorListItem).ErrorStatus
                        Case GlobalConstant.Fixed.ERR_STATUS.Necessary, GlobalConstant.Fixed.ERR_STATUS.MinValue
                            myMessageBox.ShowErrorMsg("ValidateError_Neccesary")
                        Case GlobalConstant.Fixed.ERR_STATUS.MaxLength, GlobalConstant.Fixed.ERR_STATUS.FormatPattern
                            myMessageBox.ShowErrorMsg("ValidateError_Unavailable")
                    End Select

                    txtName.Focus()
                    Return False
                End If
            Next
        End If

        ' An address and a protocol assignment are always required; an SA is required only for
        ' "Protect".
        If txtPfs.Text.Trim.Length < 1 Then
            myMessageBox.ShowErrorMsg("ValidateError_Neccesary")
            btnPfs.Focus()
            Return False
        End If

        If txtProtocol.Text.Trim.Length < 1 Then
            myMessageBox.ShowErrorMsg("ValidateError_Neccesary")
            btnProtocol.Focus()
            Return False
        End If

        If cmbAction.SelectedValue.ToString.Equals("Protect") Then
            If txtSa.Text.Trim.Length < 1 Then
                myMessageBox.ShowErrorMsg("ValidateError_Neccesary")
                btnSa.Focus()
                Return False
            End If
        End If

        Dim iNumber As Integer = 0

        ' The SA combination checks below run only when IpsecSaNo parses as an integer; the ICMP
        ' and Reject checks that don't involve the SA run in any case. CorrespondencePartAddressNo and
        ' ProtocolAssignNo go through Convert.ToInt32 and are used 1-based, so each must hold a
        ' number from 1 up to its list size.
        If Integer.TryParse(myEditIpsecPolicyInfo.IpsecSaNo, iNumber) Then
            ' With IKEv1 or IKEv2 and pre-shared-key authentication, the referenced address must
            ' hold a key in the form that PreSharedKeyString names. "Ascii" checks PreSharedKey
            ' and "Hex" checks PreSharedKeyHex; any other value passes this check.
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") OrElse myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev2") Then
                If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Psk") Then
                    Select Case myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKeyString
                        Case "Ascii"
                            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKey.Length <= 0 Then
                                myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo2")
                                Return False
                            End If
                        Case "Hex"
                            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKeyHex.Length <= 0 Then
                                myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo2")
                                Return False
                            End If
                    End Select
                End If
                ' With certificate authentication, the address must have neither a pre-shared key
                ' nor a key ID.
                If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Cert") Then
                    If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKey.Length > 0 Then
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo3")
                        Return False
                    End If
                    If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).KeyId.Length > 0 Then
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo6")
                        Return False
                    End If
                End If
            End If

            ' IKEv1 in aggressive mode with a pre-shared key needs a key ID when the address is a
            ' range or a subnet. Because this is And rather than AndAlso, both sides are always
            ' evaluated.
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") Then
                If myTcpipGeneral.Ipsec.Ike1.NegotiationMode.Equals("Aggressive") And myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Psk") Then
                    If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                        If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).KeyId.Length <= 0 Then
                            myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo4")
                            Return False
                        End If
                    End If
                End If
            End If

            ' The IKEv2 rule is the same as the IKEv1 one, but without the negotiation-mode
            ' condition.
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev2") Then
                If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Psk") Then
                    If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                        If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).KeyId.Length <= 0 Then
                            myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo5")
                            Return False
                        End If
                    End If
                End If
            End If

            ' A port range in the protocol assignment is refused for IKEv1 and for manual keying,
            ' so only IKEv2 allows it.
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") OrElse myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Manual") Then
                If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).PortAssign.Equals("Range") Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo7")
                    Return False
                End If
            End If

            ' Manual keying accepts only single addresses, not a range or a subnet.
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Manual") Then
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo9")
                    Return False
                End If
            End If

            ' Tunnel mode also refuses range and subnet addresses, whatever the key exchange.
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).CapsuleMode.Equals("Tunnel") Then
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo8")
                    Return False
                End If
            End If

        End If

            ' When ICMP is set to pass IPsec, an ICMP protocol assignment cannot use "Protect";
            ' the next block applies the same rule to ICMPv6.
            If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmp.Equals("On") Then
                If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp") Then
                    If cmbAction.SelectedValue.ToString.Equals("Protect") Then
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo10")
                        Return False
                    End If
                End If
            End If

            If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmpV6.Equals("On") Then
                If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp6") Then
                    If cmbAction.SelectedValue.ToString.Equals("Protect") Then
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo11")
                        Return False
                    End If
                End If
            End If

            If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp") Then
                If Not Ipv4AddressFormat(myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpAddress) Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo12")
                    Return False
                End If
            End If

            If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp6") Then
                If Ipv4AddressFormat(myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpAddress) Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo13")
                    Return False
                End If
            End If

            ' SelectedValue is compared as an Object here, which matches only while the combo
            ' values are strings. A rejecting policy may not use "Send" or "Both" detection.
            If cmbAction.SelectedValue.Equals("Reject") Then
                If cmbDetection.SelectedValue.Equals("Send") OrElse cmbDetection.SelectedValue.Equals("Both") Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo14")
                    cmbAction.Focus()
                    Return False
                End If
            End If

        Return True
    End Function

    ''' <summary>
    ''' Runs after the caller has set the properties, between construction and ShowDialog, so
    ''' ObjectToGUI can read them.
    ''' </summary>
    Private Sub FIpsecPolicy_Load(sender As Object, e As EventArgs) Handles Me.Load
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' The number must parse to 1 through 10; the bound is fixed here rather than taken from the
    ''' list size. For example, CorrespondencePartAddressNo "3" with a registered element 2 shows
    ''' "3:" followed by that item's name. Because TryParse leaves 0 on failure, the
    ''' non-short-circuit And still rejects the value.
    ''' </summary>
    Private Sub SetPfsInfoNo()
        Dim iNumber As Integer = 0
        If Integer.TryParse(myEditIpsecPolicyInfo.CorrespondencePartAddressNo, iNumber) = True And iNumber > 0 And iNumber < 11 Then
            If myPfsInfoList.Item(iNumber - 1).IsEntry = True Then
                txtPfs.Text = iNumber.ToString + ":" + myPfsInfoList.Item(iNumber - 1).Name
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as SetPfsInfoNo, applied to ProtocolAssignNo and txtProtocol.
    ''' </summary>
    Private Sub SetProtocolAssignNo()
        Dim iNumber As Integer = 0
        If Integer.TryParse(myEditIpsecPolicyInfo.ProtocolAssignNo, iNumber) = True And iNumber > 0 And iNumber < 11 Then
            If myProtocolAssignList.Item(iNumber - 1).IsEntry = True Then
                txtProtocol.Text = iNumber.ToString + ":" + myProtocolAssignList.Item(iNumber - 1).Name
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule, applied to IpsecSaNo and txtSa.
    ''' </summary>
    Private Sub SetIpsecSaNo()
        Dim iNumber As Integer = 0
        If Integer.TryParse(myEditIpsecPolicyInfo.IpsecSaNo, iNumber) = True And iNumber > 0 And iNumber < 11 Then
            If myIpsecSaInfoList.Item(iNumber - 1).IsEntry = True Then
                txtSa.Text = iNumber.ToString + ":" + myIpsecSaInfoList.Item(iNumber - 1).Name
            End If
        End If
    End Sub

    ''' <summary>
    ''' The SA applies only to "Protect". Leaving that action clears the box but not the entry's
    ''' IpsecSaNo, so the SA combination checks still read it. Switching back leaves txtSa empty
    ''' until an SA is chosen again.
    ''' </summary>
    Private Sub SetEnable()
        If cmbAction.SelectedValue.ToString.Equals("Protect") Then
            lblSa_Acs.Enabled = True
            txtSa.Enabled = True
            btnSa.Enabled = True
        Else
            lblSa_Acs.Enabled = False
            txtSa.Enabled = False
            btnSa.Enabled = False
            txtSa.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps the SA controls in step with user changes; ObjectToGUI calls SetEnable itself for the
    ''' initial state.
    ''' </summary>
    Private Sub cmbAction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAction.SelectedIndexChanged
        SetEnable()
    End Sub

    Private Function Ipv4AddressFormat(ByVal Ipv4Address As String) As Boolean
        Dim sArray() As String = Ipv4Address.Split(Convert.ToChar("."))
        If sArray.Length <> 4 Then
            Return False
        End If
        Dim Result As Integer
        For i As Integer = 0 To 3
            If Not Integer.TryParse(sArray(i), Result) Then
                Return False
            End If
            If Result > 255 Then
                Return False
            End If
            If Result < 0 Then
                Return False
            End If
        Next

        Return True
    End Function
End Class
End Namespace
