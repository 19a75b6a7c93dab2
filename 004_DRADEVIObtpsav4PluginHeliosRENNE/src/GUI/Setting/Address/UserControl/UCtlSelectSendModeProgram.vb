' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.Setting.Address.UserControl
    Public Class UCtlSelectSendModeProgram

#Region "Class Variables"
        ''' <summary>
        ''' Device and market flags are set once in the constructor and only read afterwards.
        ''' InitControl and GUIToObject both combine them to decide which send modes are prepared
        ''' and which are written out.
        ''' </summary>
        Private myIsSparrowDevice As Boolean
        Private myIsSparrow_1_2_SFP_Device As Boolean
        Private myIsSparrow_2_AIO_Device As Boolean
        Private myIsSparrow_MFP_Device As Boolean

        ''' <summary>
        ''' Read together with myIsSparrowDevice: when either one is True, SIP fax and IP address
        ''' fax are neither initialized nor returned by GUIToObject, and the SIP fax button is
        ''' hidden.
        ''' </summary>
        Private myIsSparrowBKDevice As Boolean
        Private myIsSparrowHDevice As Boolean

        ''' <summary>
        ''' Gates the Box and Internet fax modes. It also chooses between the two layouts for the
        ''' SMB, FTP and WebDAV buttons in InitControl.
        ''' </summary>
        Private myIsHddInstalled As Boolean

        ''' <summary>
        ''' The two market flags pair with the Falcon flags to form one exclusion test. A fax-type
        ''' mode is blocked when myIsOthersMarketArea2 is set with either Falcon BK3 or Falcon 3, or
        ''' when myIsOthersChinaMarketArea2 is set with myIsFalcon25And3Device.
        ''' </summary>
        Private myIsOthersMarketArea2 As Boolean
        Private myIsOthersChinaMarketArea2 As Boolean
        Private myIsFalconBK3Device As Boolean
        Private myIsFalcon3Device As Boolean
        Private myIsFalcon25And3Device As Boolean
#End Region

#Region "Constructors"
        ''' <summary>
        ''' Copies each flag into its field before InitializeComponent runs. Nothing else writes
        ''' these fields, so the set of send modes the control offers stays fixed for its lifetime.
        ''' </summary>
        Public Sub New(ByVal IsSparrowDevice As Boolean, ByVal IsSparrow_1_2_SFP_Device As Boolean, ByVal IsSparrow_2_AIO_Device As Boolean, ByVal IsSparrow_MFP_Device As Boolean,
                       ByVal IsSparrowBKDevice As Boolean, ByVal IsSparrowHDevice As Boolean, ByVal IsHddInstalled As Boolean, ByVal IsOthersMarketArea2 As Boolean,
                       ByVal IsOthersChinaMarketArea2 As Boolean, ByVal IsFalconBK3Device As Boolean, ByVal IsFalcon3Device As Boolean, ByVal IsFalcon25And3Device As Boolean)
            Me.myIsSparrowDevice = IsSparrowDevice
            Me.myIsSparrow_1_2_SFP_Device = IsSparrow_1_2_SFP_Device
            Me.myIsSparrow_2_AIO_Device = IsSparrow_2_AIO_Device
            Me.myIsSparrow_MFP_Device = IsSparrow_MFP_Device

            Me.myIsSparrowBKDevice = IsSparrowBKDevice
            Me.myIsSparrowHDevice = IsSparrowHDevice

            Me.myIsHddInstalled = IsHddInstalled

            Me.myIsOthersMarketArea2 = IsOthersMarketArea2
            Me.myIsOthersChinaMarketArea2 = IsOthersChinaMarketArea2
            Me.myIsFalconBK3Device = IsFalconBK3Device
            Me.myIsFalcon3Device = IsFalcon3Device
            Me.myIsFalcon25And3Device = IsFalcon25And3Device

            'この呼び出しは、Windows フォームデザイナで必要です。
            InitializeComponent()
        End Sub
#End Region

#Region "Events"
        ''' <summary>
        ''' Listeners receive the send mode as an enum value, while GUIToObject reports it as a
        ''' string.
        ''' </summary>
        Public Delegate Sub SendModeEventHandler(ByVal sendModeType As CEnumDefine.SendModeType)

        Public Event SendModeChanged As SendModeEventHandler

        ''' <summary>
        ''' Raises SendModeChanged only when the button has become checked. When selection moves
        ''' between two buttons of one group, the handler of the button being unchecked passes False
        ''' and raises nothing, so listeners see one event per change.
        ''' </summary>
        Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, ByVal objSendModeType As CEnumDefine.SendModeType)
            If blnChecked Then
                RaiseEvent SendModeChanged(objSendModeType)
            End If
        End Sub
#End Region

#Region "Public Methods"
        Public Sub ObjectToGUI(ByVal strSendMode As String)
            'do nothing
        End Sub

        ''' <summary>
        ''' Writes the send-mode string for the first checked button in the order tested below.
        ''' strSendMode is ByRef and keeps the caller's value when no branch matches, for example
        ''' when a button is checked but its device or market condition fails.
        ''' </summary>
        Public Sub GUIToObject(ByRef strSendMode As String)
            If Me.rdoEmail_Acs.Checked Then
                strSendMode = "Email"
            ElseIf Me.rdoFtp_Acs.Checked Then
                strSendMode = "Ftp"
            ElseIf Me.rdoSmb_Acs.Checked Then
                strSendMode = "Smb"
            ElseIf Me.rdoFax_Acs.Checked AndAlso (Not (Me.myIsOthersMarketArea2) OrElse (Not (Me.myIsFalconBK3Device) AndAlso Not (Me.myIsFalcon3Device))) AndAlso (Not (Me.myIsOthersChinaMarketArea2) OrElse Me.myIsFalcon25And3Device = False) Then
                strSendMode = "Fax"
            ElseIf Me.myIsHddInstalled AndAlso Me.rdoBox_Acs.Checked Then
                strSendMode = "Box"
            ElseIf Me.rdoIfax_Acs.Checked AndAlso Me.myIsHddInstalled AndAlso (Not (Me.myIsOthersMarketArea2) OrElse (Not (Me.myIsFalconBK3Device) AndAlso Not (Me.myIsFalcon3Device))) AndAlso (Not (Me.myIsOthersChinaMarketArea2) OrElse Me.myIsFalcon25And3Device = False) Then
                strSendMode = "Ifax"
            ElseIf Me.rdoSpeedDial_Acs.Checked Then
                ' Speed dial is written as the string Abbr and group as GroupAbbr, not under the
                ' button names.
                strSendMode = "Abbr"
            ElseIf Me.rdoGroup_Acs.Checked Then
                strSendMode = "GroupAbbr"
            ElseIf Me.rdoNone_Acs.Checked Then
                strSendMode = "None"
            ElseIf Me.myIsSparrowDevice = False AndAlso Me.myIsSparrowBKDevice = False AndAlso Me.rdoSipFax_Acs.Checked Then
                strSendMode = "SipFax"
            ElseIf Me.rdoIPAddressFax_Acs.Checked AndAlso Me.myIsSparrowDevice = False AndAlso Me.myIsSparrowBKDevice = False AndAlso (Not (Me.myIsOthersMarketArea2) OrElse (Not (Me.myIsFalconBK3Device) AndAlso Not (Me.myIsFalcon3Device))) AndAlso (Not (Me.myIsOthersChinaMarketArea2) OrElse Me.myIsFalcon25And3Device = False) Then
                strSendMode = "IPAddressFax"
            ElseIf Me.rdoWebDav_Acs.Checked Then
                strSendMode = "WebDav"
            End If
        End Sub

        ''' <summary>
        ''' Passes each allowed radio button with the shared tooltip to CRadioButton.InitControl and
        ''' skips buttons whose device or market conditions fail. It then adjusts visibility, panel
        ''' height and button positions.
        ''' </summary>
        Public Sub InitControl(ByRef objToolTip As ToolTip)
            Call UserComponent.CRadioButton.InitControl(rdoNone_Acs, objToolTip)
            Call UserComponent.CRadioButton.InitControl(rdoGroup_Acs, objToolTip)
            Call UserComponent.CRadioButton.InitControl(rdoSpeedDial_Acs, objToolTip)
            If Me.myIsHddInstalled Then
                ' Internet fax is prepared only with a hard disk and a passing market exclusion
                ' test, mirroring the Ifax branch of GUIToObject.
                If (Not (Me.myIsOthersMarketArea2) OrElse (Not (Me.myIsFalconBK3Device) AndAlso Not (Me.myIsFalcon3Device))) AndAlso (Not (Me.myIsOthersChinaMarketArea2) OrElse Not (Me.myIsFalcon25And3Device)) Then
                    Call UserComponent.CRadioButton.InitControl(rdoIfax_Acs, objToolTip)
                End If
            End If

            If Me.myIsSparrowDevice = False AndAlso Me.myIsSparrowBKDevice = False Then
                Call UserComponent.CRadioButton.InitControl(rdoSipFax_Acs, objToolTip)
            End If

            ' IP address fax shares the Sparrow condition with SIP fax above and additionally
            ' needs the market test.
            If Me.myIsSparrowDevice = False AndAlso Me.myIsSparrowBKDevice = False Then
                If (Not (Me.myIsOthersMarketArea2) OrElse (Not (Me.myIsFalconBK3Device) AndAlso Not (Me.myIsFalcon3Device))) AndAlso (Not (Me.myIsOthersChinaMarketArea2) OrElse Not (Me.myIsFalcon25And3Device)) Then
                    Call UserComponent.CRadioButton.InitControl(rdoIPAddressFax_Acs, objToolTip)
                End If
            End If

            Call UserComponent.CRadioButton.InitControl(rdoBoxFax_Acs, objToolTip)
            If Me.myIsHddInstalled Then
                Call UserComponent.CRadioButton.InitControl(rdoBox_Acs, objToolTip)
            End If
            Call UserComponent.CRadioButton.InitControl(rdoSmb_Acs, objToolTip)
            Call UserComponent.CRadioButton.InitControl(rdoFtp_Acs, objToolTip)
            ' The Fax button uses the same market exclusion test as the Fax branch of GUIToObject.
            If (Not (Me.myIsOthersMarketArea2) OrElse (Not (Me.myIsFalconBK3Device) AndAlso Not (Me.myIsFalcon3Device))) AndAlso (Not (Me.myIsOthersChinaMarketArea2) OrElse Not (Me.myIsFalcon25And3Device)) Then
                Call UserComponent.CRadioButton.InitControl(rdoFax_Acs, objToolTip)
            End If
            Call UserComponent.CRadioButton.InitControl(rdoEmail_Acs, objToolTip)
            Call UserComponent.CRadioButton.InitControl(rdoWebDav_Acs, objToolTip)

            ' The box-fax button is hidden just before the height test, so the scan panel height
            ' is set to 116 on every call.
            rdoBoxFax_Acs.Visible = False
            If rdoBoxFax_Acs.Visible = False Then
                PnlScan.Height = 116
            End If
            ' Hides SIP fax for the same device flags that skipped its initialization.
            If Me.myIsSparrowDevice OrElse Me.myIsSparrowBKDevice Then
                rdoSipFax_Acs.Visible = False
            End If
            ' With a hard disk the SMB, FTP and WebDAV buttons sit at x 244 and y 64, 92 and 120.
            ' Without one they move up one 28-pixel step to y 36, 64 and 92.
            If Me.myIsHddInstalled Then
                rdoSmb_Acs.Location = New System.Drawing.Point(244, 64)
                rdoFtp_Acs.Location = New System.Drawing.Point(244, 92)
                rdoWebDav_Acs.Location = New System.Drawing.Point(244, 120)
            Else
                rdoSmb_Acs.Location = New System.Drawing.Point(244, 36)
                rdoFtp_Acs.Location = New System.Drawing.Point(244, 64)
                rdoWebDav_Acs.Location = New System.Drawing.Point(244, 92)
            End If
        End Sub
#End Region

#Region "Private Methods"
        ''' <summary>
        ''' Each handler passes its button's Checked state and the matching enum value to
        ''' DoCheckChangedEvent; Box maps to eBox.
        ''' </summary>
        Private Sub rdoBox_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoBox_Acs.Checked, CEnumDefine.SendModeType.eBox)
        End Sub

        Private Sub rdoBoxFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        End Sub

        Private Sub rdoEmail_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoEmail_Acs.Checked, CEnumDefine.SendModeType.eEMail)
        End Sub

        Private Sub rdoFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoFax_Acs.Checked, CEnumDefine.SendModeType.eFax)
        End Sub

        Private Sub rdoFtp_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoFtp_Acs.Checked, CEnumDefine.SendModeType.eFtp)
        End Sub

        Private Sub rdoGroup_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoGroup_Acs.Checked, CEnumDefine.SendModeType.eGroupAbbr)
        End Sub

        ''' <summary>
        ''' Internet fax is reported as eIFax.
        ''' </summary>
        Private Sub rdoIfax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoIfax_Acs.Checked, CEnumDefine.SendModeType.eIFax)
        End Sub

        Private Sub rdoIPAddressFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoIPAddressFax_Acs.Checked, CEnumDefine.SendModeType.eIpAddressFax)
        End Sub

        Private Sub rdoNone_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoNone_Acs.Checked, CEnumDefine.SendModeType.eNone)
        End Sub

        Private Sub rdoSipFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoSipFax_Acs.Checked, CEnumDefine.SendModeType.eSipFax)
        End Sub

        Private Sub rdoSmb_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Call DoCheckChangedEvent(rdoSmb_Acs.Checked, CEnumDefine.SendModeType.eSmb)
        End Sub

        Private Sub rdoSpeedDial_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Speed dial maps to eAbbr, in line with the Abbr string that GUIToObject writes.
            Call DoCheckChangedEvent(rdoSpeedDial_Acs.Checked, CEnumDefine.SendModeType.eAbbr)
        End Sub

        Private Sub rdoWebDav_Acs_CheckedChanged(sender As Object, e As EventArgs)
            Call DoCheckChangedEvent(rdoWebDav_Acs.Checked, CEnumDefine.SendModeType.eWebDav)
        End Sub

        Private Sub rdoIPFaxT38_Acs_CheckedChanged(sender As Object, e As EventArgs)
            ' The T.38 IP fax button maps to eIPFaxT38.
            Call DoCheckChangedEvent(rdoIPFaxT38_Acs.Checked, CEnumDefine.SendModeType.eIPFaxT38)
        End Sub
#End Region

#Region "Properties"
        ''' <summary>
        ''' Each Enabled property reads and writes one radio button's Enabled state directly, with
        ''' no device or market check, and never changes Visible.
        ''' </summary>
        Public Property NoneEnabled() As Boolean
            Get
                Return rdoNone_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoNone_Acs.Enabled = value
            End Set
        End Property

        Public Property GroupAbbrEnabled() As Boolean
            Get
                Return rdoGroup_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoGroup_Acs.Enabled = value
            End Set
        End Property

        Public Property SpeedDialEnabled() As Boolean
            Get
                Return rdoSpeedDial_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoSpeedDial_Acs.Enabled = value
            End Set
        End Property

        Public Property IfaxEnabled() As Boolean
            Get
                Return rdoIfax_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoIfax_Acs.Enabled = value
            End Set
        End Property

        Public Property SipFaxEnabled() As Boolean
            Get
                Return rdoSipFax_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoSipFax_Acs.Enabled = value
            End Set
        End Property

        Public Property IPAddressFaxEnabled() As Boolean
            Get
                Return rdoIPAddressFax_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoIPAddressFax_Acs.Enabled = value
            End Set
        End Property

        ''' <summary>
        ''' This setter only toggles Enabled; InitControl hides rdoBoxFax_Acs, and setting this to
        ''' True does not show it again.
        ''' </summary>
        Public Property BoxFaxEnabled() As Boolean
            Get
                Return rdoBoxFax_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoBoxFax_Acs.Enabled = value
            End Set
        End Property

        Public Property BoxEnabled() As Boolean
            Get
                Return rdoBox_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoBox_Acs.Enabled = value
            End Set
        End Property

        Public Property SmbEnabled() As Boolean
            Get
                Return rdoSmb_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoSmb_Acs.Enabled = value
            End Set
        End Property

        Public Property FtpEnabled() As Boolean
            Get
                Return rdoFtp_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoFtp_Acs.Enabled = value
            End Set
        End Property

        Public Property FaxEnabled() As Boolean
            Get
                Return rdoFax_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoFax_Acs.Enabled = value
            End Set
        End Property

        Public Property EmailEnabled() As Boolean
            Get
                Return rdoEmail_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoEmail_Acs.Enabled = value
            End Set
        End Property

        Public Property WebDavEnabled() As Boolean
            Get
                Return rdoWebDav_Acs.Enabled
            End Get
            Set(value As Boolean)
                rdoWebDav_Acs.Enabled = value
            End Set
        End Property

        Public Property IPFaxT38Enabled() As Boolean
            Get
                Return rdoIPFaxT38_Acs.Enabled
            End Get
            Set(value As Boolean)
                rdoIPFaxT38_Acs.Enabled = value
            End Set
        End Property

#End Region

    End Class
End Namespace
