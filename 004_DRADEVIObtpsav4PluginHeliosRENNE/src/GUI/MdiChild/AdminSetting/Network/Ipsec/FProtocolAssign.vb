' Counterpart of plugin 001's FProtocolAssign (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Control

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
''' <summary>
''' Edits one IPsec protocol assignment slot. The caller sets EditProtocolAssignInfo and
''' TcpipGeneral before showing it, and Load fills in the name, protocol and ports. OK places the
''' typed values in the slot's list entry, validates the whole TcpipGeneral, and only then writes
''' them to the edited object.
''' </summary>
Public Class FProtocolAssign

#Region "インスタンス変数"

    ''' <summary>共通クラス群パラメータクラス</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>メッセージボックス（独自クラス）</summary>
    Private myMessageBox As CMessageBox

    ''' <summary>編集対象データ</summary>
    Private myEditProtocolAssignInfo As CProtocolAssignInfo

    ''' <summary>プロトコルがTcp/Udpであるか</summary>
    Private myIsTcpUdp As Boolean

    ''' <summary>TcpipGeneral</summary>
    Private myTcpipGeneral As CTcpipGeneral

    ''' <summary>処理中の機種はSparrowであるか</summary>
    Private myIsSparrowDevice As Boolean

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' The device flag defaults to False when the caller passes none, and it is stored before
    ''' InitializeComponent and myInit run.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, Optional ByVal isSparrowDevice As Boolean = False)

        myIsSparrowDevice = isSparrowDevice

        Me.InitializeComponent()

        myInit(_ParameterInfo)
    End Sub
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 編集対象のデータ
    ''' </summary>
    Public Property EditProtocolAssignInfo() As CProtocolAssignInfo
        Get
            Return myEditProtocolAssignInfo
        End Get
        Set(ByVal value As CProtocolAssignInfo)
            myEditProtocolAssignInfo = value
        End Set
    End Property

    ''' <summary>
    ''' TcpipGeneral
    ''' </summary>
    Public Property TcpipGeneral() As CTcpipGeneral
        Get
            Return myTcpipGeneral
        End Get
        Set(ByVal value As CTcpipGeneral)
            myTcpipGeneral = value
        End Set
    End Property

#End Region

#Region "初期処理"

    ''' <summary>
    ''' 初期処理を行います。
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

        'パラメータの設定
        myParameterInfo = _ParameterInfo

        'メッセージボックスの初期化
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'フォーム最低サイズを設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        '各コントロールの初期化
        InitControl()

    End Sub

    ''' <summary>
    ''' 各コントロールを初期化します。
    ''' </summary>
    Private Sub InitControl()

        ' The items come from CAdmin.GetProtocolDiscrimination. SelectedValue is later compared
        ' with "Tcp" and "Udp" and written back as the stored protocol string.
        CFormUtility.SetComboBoxItem(cmbProtocolDiscrimination, CAdmin.GetProtocolDiscrimination())

        Dim strTipMsg As String = CResource.GetResource("ToolTipDefault_ComboBox", "", "")
        ' The tooltip title is the label's item name with its colon removed.
        CTitle.DispToolTip(cmbProtocolDiscrimination, ToolTip1, CTitle.GetItemName(lblProtocolDiscrimination_Acs.Text).Replace(":", ""), strTipMsg)

        'テキスト設定
        txtName.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.Name, PsaInputText.ControlType.Context, lblName_Acs, lblNecessary, ToolTip1)
        ' The port boxes take only the "From" value of each range, and PortAssign is fixed to
        ' "Number" on save.
        txtSrcPort.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.SrcPortFrom, PsaInputText.ControlType.ValueArea, lblSrcPort_Acs, lblNecessary, ToolTip1)
        txtDstPort.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.DstPortFrom, PsaInputText.ControlType.ValueArea, lblDstPort_Acs, lblNecessary, ToolTip1)

    End Sub

    ''' <summary>
    ''' オブジェクト->GUI
    ''' </summary>
    Private Sub ObjectToGUI()

        '#Textにタイトルを設定
        Me.Text = String.Format(Me.Text, myEditProtocolAssignInfo.Index)

        ' Me.Text above is used as a format string with the slot index; for example, a title
        ' "Protocol {0}" with Index "2" reads "Protocol 2". Load calls this method once.
        txtName.txtData.Text = myEditProtocolAssignInfo.Name
        ' Setting SelectedValue changes the selection and raises SelectedIndexChanged, which sets
        ' myIsTcpUdp before the check below. The port text is loaded only for Tcp or Udp.
        cmbProtocolDiscrimination.SelectedValue = myEditProtocolAssignInfo.ProtocolDiscrimination
        If myIsTcpUdp = True Then
            txtSrcPort.txtData.Text = myEditProtocolAssignInfo.SrcPortFrom
            txtDstPort.txtData.Text = myEditProtocolAssignInfo.DstPortFrom
        End If

    End Sub

    ''' <summary>
    ''' GUI->オブジェクト
    ''' </summary>
    Private Sub GUIToObject()

        ' This is called only after chkIkeSetting passes, and it marks the slot as registered.
        myEditProtocolAssignInfo.IsEntry = True
        myEditProtocolAssignInfo.Name = txtName.txtData.Text
        myEditProtocolAssignInfo.ProtocolDiscrimination = cmbProtocolDiscrimination.SelectedValue.ToString
        myEditProtocolAssignInfo.PortAssign = "Number"

        ' Ports are copied only for Tcp or Udp, so other protocols keep the ports the object
        ' already had. chkIkeSetting, by contrast, writes the port text into the list entry in
        ' every case.
        If cmbProtocolDiscrimination.SelectedValue.Equals("Tcp") OrElse _
            cmbProtocolDiscrimination.SelectedValue.Equals("Udp") Then

            myEditProtocolAssignInfo.SrcPortFrom = txtSrcPort.txtData.Text
            myEditProtocolAssignInfo.DstPortFrom = txtDstPort.txtData.Text

        End If

    End Sub

    ''' <summary>
    ''' Enable設定
    ''' </summary>
    Private Sub SetEnable()

        ' The port labels and both port boxes follow myIsTcpUdp together, and the disabled boxes
        ' keep their text.
        If myIsTcpUdp Then
            lblPortAssign_Acs.Enabled = True
            lblSrcPort_Acs.Enabled = True
            txtSrcPort.Enabled = True
            lblDstPort_Acs.Enabled = True
            txtDstPort.Enabled = True
            lblNumber_Acs.Enabled = True

        Else
            lblPortAssign_Acs.Enabled = False
            lblSrcPort_Acs.Enabled = False
            txtSrcPort.Enabled = False
            lblDstPort_Acs.Enabled = False
            txtDstPort.Enabled = False
            lblNumber_Acs.Enabled = False

        End If
    End Sub

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    Private Sub FProtocolAssign_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ObjectToGUI runs first so that myIsTcpUdp reflects the loaded protocol before SetEnable
        ' reads it.
        ObjectToGUI()

        SetEnable()

    End Sub
#End Region

#Region "SelectedIndexChanged"

    ''' <summary>
    ''' プロトコル
    ''' </summary>
    Private Sub cmbProtocolDiscrimination_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProtocolDiscrimination.SelectedIndexChanged

        ' The match is a case-sensitive string comparison of SelectedValue against "Tcp" and
        ' "Udp". Any other value, or none (a slot that holds no protocol yet), disables the port fields.
        If "Tcp".Equals(cmbProtocolDiscrimination.SelectedValue) OrElse "Udp".Equals(cmbProtocolDiscrimination.SelectedValue) Then
            myIsTcpUdp = True
        Else
            myIsTcpUdp = False
        End If

        SetEnable()

    End Sub

#End Region

#Region "ボタンイベント"

    ''' <summary>
    ''' OKボタン押下イベント
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' If validation fails, the dialog stays open with focus on the field in error. GUIToObject
        ' and the OK result follow only on success.
        If chkIkeSetting() Then
            GUIToObject()
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    ''' <summary>
    ''' Cancelボタン押下イベント
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

#End Region

#Region "ヘルプ"

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

        CFormUtility.DoShowHelp(Me, HelpProvider1)

    End Sub

#End Region

#Region "チェック系"

    ''' <summary>
    ''' Validate
    ''' </summary>
    Private Function chkIkeSetting() As Boolean

        ' The typed values are written into the shared TcpipGeneral list at the zero-based
        ' position Index minus one; for example, Index "3" goes to element 2. This lets the
        ' validator check the slot together with the rest of the settings, and these writes stay
        ' in TcpipGeneral whether or not validation passes.
        myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditProtocolAssignInfo.Index) - 1).IsEntry = True
        myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditProtocolAssignInfo.Index) - 1).Name = txtName.Text
        myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditProtocolAssignInfo.Index) - 1).ProtocolDiscrimination = cmbProtocolDiscrimination.SelectedValue.ToString
        myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditProtocolAssignInfo.Index) - 1).DstPortFrom = txtDstPort.txtData.Text
        myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditProtocolAssignInfo.Index) - 1).SrcPortFrom = txtSrcPort.txtData.Text
        myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Convert.ToInt32(myEditProtocolAssignInfo.Index) - 1).PortAssign = "Number"

        'バリデート実施
        If Not Validater.Executes(myTcpipGeneral) Then

            ' Errors are scanned in list order. The first name error, or with Tcp/Udp the first
            ' source or destination port error, ends the scan with False. Errors on other items
            ' are passed over, so the function can return True even when Executes fails.
            For i As Integer = 0 To Validater.ErrorLists.Count - 1

                'IPsec情報のチェック
                If CType(Validater.ErrorLists(i), ErrorListItem).ErrorItem_TCPIP_GENERAL_IPSEC = TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_Name Then

                    Select Case CType(Validater.ErrorLists(i), ErrorListItem).ErrorStatus

                        ' A missing name and a minimum-value error share the required-field
                        ' message.
                        Case ERR_STATUS.Necessary, ERR_STATUS.MinValue
                            myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")

                        ' MinLength shows no message, yet it still focuses the name box and
                        ' returns False.
                        Case ERR_STATUS.MinLength

                        Case ERR_STATUS.MaxLength, ERR_STATUS.FormatPattern
                            myMessageBox.ShowErrorMsg("ValidateError_Unavailable", "")

                    End Select

                    txtName.Focus()
                    Return False

                End If

                '送信元ポート番号のチェック
                If myIsTcpUdp Then
                    ' Port errors count only when the protocol is Tcp or Udp. For other protocols
                    ' the port fields are disabled and their errors are skipped.
                    If CType(Validater.ErrorLists(i), ErrorListItem).ErrorItem_TCPIP_GENERAL_IPSEC = TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_SrcPortFrom Then

                        Select Case CType(Validater.ErrorLists(i), ErrorListItem).ErrorStatus

                            Case ERR_STATUS.Numeric
                                myMessageBox.ShowErrorMsg("ValidateError_InputNumeric", "")

                            ' Type and range errors share the input-range message, while
                            ' non-numeric text has a message of its own.
                            Case ERR_STATUS.Type, ERR_STATUS.MinValue, ERR_STATUS.MaxValue
                                myMessageBox.ShowErrorMsg("ValidateError_InputArea", "")

                            Case ERR_STATUS.Necessary
                                myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")

                        End Select

                        txtSrcPort.Focus()
                        Return False

                    End If

                    '送信先ポート番号のチェック
                    If CType(Validater.ErrorLists(i), ErrorListItem).ErrorItem_TCPIP_GENERAL_IPSEC = TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_DstPortFrom Then

                        Select Case CType(Validater.ErrorLists(i), ErrorListItem).ErrorStatus

                            Case ERR_STATUS.Numeric
                                myMessageBox.ShowErrorMsg("ValidateError_InputNumeric", "")

                            Case ERR_STATUS.Type, ERR_STATUS.MinValue, ERR_STATUS.MaxValue
                                myMessageBox.ShowErrorMsg("ValidateError_InputArea", "")

                            Case ERR_STATUS.Necessary
                                myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")

                        End Select

                        txtDstPort.Focus()
                        Return False

                    End If
                End If

            Next

        End If

        ' Reached when Executes passes, or when none of its errors concern the name or, for
        ' Tcp/Udp, the ports.
        Return True

    End Function
#End Region
End Class
End Namespace
