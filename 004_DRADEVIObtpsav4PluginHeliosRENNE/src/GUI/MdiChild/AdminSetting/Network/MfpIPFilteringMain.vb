' Presents and edits a device's IP filtering choice (IP address filtering, packet filtering with
' an optional default policy, or no filtering) on an admin settings view. The constructor runs
' myInit, which fills the radios and check box from DeviceData, or locks the whole view when
' simple security is on. On Load, ObjectToGUI bolds every item that differs from the DeviceDataB02
' baseline and only then attaches the change handlers, so the values set in myInit do not fire
' them. Each handler refreshes the policy box's enabled state and reports the change through
' CControl. GUIToObject writes the radio state back into DeviceData.
Imports    DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports    DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports    DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports    DRADEVIO.bt.psa.v4.DataObjectV719.Device.Network

Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>IPフィルタリング設定画面
    ''' </summary>
    ''' <remarks></remarks>
    Public Class MfpIPFilteringMain
        Inherits AbstractMfpView 'UserControl

        ''' <summary>
        ''' Created in myInit with the parameter info's message box title.
        ''' </summary>
        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' Created in myInit; the change handlers call it, so they depend on myInit having run
        ''' first.
        ''' </summary>
        Private myControl As CControl


        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_DeviceManagementInfo"></param>
        ''' <param name="_DeviceInfo"></param>
        ''' <param name="_ParameterInfo"></param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As v4.DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' myInit below reads m_DeviceInfo and m_ParameterInfo and sets designer controls, so
            ' it must follow both this call and InitializeComponent.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()

        End Sub

#Region "コンポーネント デザイナで生成されたコード "

        ''' <summary>
        ''' Applies the rule that the default policy box is usable only while packet filtering is
        ''' selected.
        ''' </summary>
        Private Sub InitForm()
            ControlEnable()
  
        End Sub

        ''' <summary>
        ''' Runs the change check before attaching handlers; the check only reads control state, so
        ''' it raises no change events.
        ''' </summary>
        Private Sub ObjectToGUI()
            myReviewSubItem()
            Call AddHandlerProcess()
        End Sub

#End Region

        ''' <summary>
        ''' 現在表示中の情報を引数に指定されたオブジェクトへ格納する
        ''' </summary>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' The result goes into m_DeviceInfo.DeviceData rather than into the argument.
            Call GetControlData()
        End Sub

        ''' <summary>
        ''' 変更アイコン表示判定
        ''' </summary>
        ''' <returns>変更アイコンタイプ</returns>
        ''' <remarks></remarks>
        Public Function ReviewSubItem() As v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Returns the tree's Edited when any item differs from DeviceDataB02, and also refreshes the bold
            ' highlighting.
            ReviewSubItem = myReviewSubItem()
        End Function

#Region " Private Event Function"

        ''' <summary>
        ''' Each handler is removed before it is added, so repeated calls through Refrash leave
        ''' exactly one subscription per event; without the removal each change would be reported
        ''' once more per refresh. RemoveHandler on a handler that is not attached does nothing.
        ''' </summary>
        Private Sub AddHandlerProcess()
            RemoveHandler rdoIPAddressFilteringEnable.CheckedChanged, AddressOf rdoIPAddressFilteringEnable_DataChanged
            RemoveHandler rdoPacketFilteringEnable.CheckedChanged, AddressOf rdoPacketFilteringEnable_DataChanged
            RemoveHandler chkDefaultPolicy.CheckedChanged, AddressOf chkDefaultPolicy_DataChanged
            AddHandler rdoIPAddressFilteringEnable.CheckedChanged, AddressOf rdoIPAddressFilteringEnable_DataChanged
            AddHandler rdoPacketFilteringEnable.CheckedChanged, AddressOf rdoPacketFilteringEnable_DataChanged
            AddHandler chkDefaultPolicy.CheckedChanged, AddressOf chkDefaultPolicy_DataChanged

        End Sub


        ''' <summary>変更チェック実行
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function myReviewSubItem() As v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag

            ' Returns the tree's Edited when any shown item differs between DeviceData and DeviceDataB02, and
            ' sets that item's font to bold; otherwise it returns NoChange. For example, if DeviceData
            ' has packet filtering and the default policy on, and DeviceDataB02 has both filter
            ' flags off, the packet radio, the policy box and the no-filtering radio are all
            ' bolded and Edited is returned.
            Dim IsChecked As v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoChange
            ' Static locals in an instance method are created once per view, on the first call,
            ' and reused on later calls.
            Static fontNormal As New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular)
            Static fontBold As New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)

            ' Under simple security the view is locked, so NoChange is returned and no font is
            ' touched.
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSimpleSecurityEnable = True) Then
                '簡易有効の場合
                Return IsChecked
            End If

            'IPフィルタリングを有効にする
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable <> _
                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable) Then
                rdoIPAddressFilteringEnable.Font = fontBold
                IsChecked = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edited
            Else
                rdoIPAddressFilteringEnable.Font = fontNormal
            End If

            'パケットフィルタリングを有効にする
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable <> _
                m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable) Then
                rdoPacketFilteringEnable.Font = fontBold
                IsChecked = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edited
            Else
                rdoPacketFilteringEnable.Font = fontNormal
            End If

            '　「パケットフィルタリング デフォルトポリシーを使用する」
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable = True) Then
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable <> _
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable) Then
                    chkDefaultPolicy.Font = fontBold
                    IsChecked = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edited
                Else
                    Me.chkDefaultPolicy.Font = fontNormal
                End If
            Else
                Me.chkDefaultPolicy.Font = fontNormal
            End If

            'フィルタリングしない
            If ((m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = False) AndAlso (m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable = False)) Then
                If (rdoNoFiltering.Checked = False) Then
                    rdoNoFiltering.Font = fontBold
                    IsChecked = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edited
                Else
                    rdoNoFiltering.Font = fontNormal
                End If

            Else
                If (rdoNoFiltering.Checked = True) Then
                    rdoNoFiltering.Font = fontBold
                    IsChecked = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edited
                Else
                    rdoNoFiltering.Font = fontNormal
                End If
            End If


            Return IsChecked

        End Function


        ''' <summary>
        ''' ControlEnable runs first, so the policy box's enabled state already matches the new
        ''' choice when the change is reported.
        ''' </summary>
        Private Sub rdoIPAddressFilteringEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ControlEnable()
            myControl.DataChengedProcess(common.CConst.TypeAdminSetting.ctlIPFilteringMainIPAddressFilteringEnable, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub

        Private Sub rdoPacketFilteringEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ControlEnable()
            myControl.DataChengedProcess(common.CConst.TypeAdminSetting.ctlIPFilteringMainPacketFilteringEnable, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' No ControlEnable call is made here, because the box's enabled state depends only on the
        ''' packet radio.
        ''' </summary>
        Private Sub chkDefaultPolicy_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(common.CConst.TypeAdminSetting.ctlIPFilteringMainDefaultPolicy, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub


#End Region


        ''' <summary>
        ''' 初期処理
        ''' </summary>
        Private Sub myInit()
            Dim LeftLabel As Label = Nothing
            Dim RightLabel As System.Windows.Forms.Label = Nothing

            ' Both helpers are built from state the base constructor left in place. CControl is
            ' given the DeviceDataB02 admin setting.
            myMessageBox = New CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)

            ' CControl gets the DeviceDataB02 admin setting, the baseline that the change check
            ' compares against.
            myControl = New CControl(Me, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting(), Nothing, Me.m_ParameterInfo, -1)
            Call DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)

            GUI.UserComponent.CTitle.InitPanel(lblName, LeftLabel, RightLabel)

            ''' 403 対応 199のフラグ操作を実装し、各設定項目毎の戻り値を伝播させる
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterMainRootType, Me.m_ParameterInfo, Nothing)

            'コントロール位置設定
            If (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSimpleSecurityEnable = True) Then
                    ' Under simple security only the simple radio is checked and usable. Every
                    ' other item is cleared and disabled, and the whole view is disabled too.
                    Me.rdoSimpleIPAddressFilteringEnable.Enabled = True
                    Me.rdoSimpleIPAddressFilteringEnable.Checked = True
                    Me.rdoIPAddressFilteringEnable.Checked = False
                    Me.rdoIPAddressFilteringEnable.Enabled = False
                    Me.rdoPacketFilteringEnable.Checked = False
                    Me.rdoPacketFilteringEnable.Enabled = False
                    Me.chkDefaultPolicy.Checked = False
                    Me.chkDefaultPolicy.Enabled = False
                    Me.rdoNoFiltering.Checked = False
                    Me.rdoNoFiltering.Enabled = False
                    Me.Enabled = False

                Else
                    Me.rdoSimpleIPAddressFilteringEnable.Enabled = False
                    Me.rdoSimpleIPAddressFilteringEnable.Checked = False
                    ' IP filtering takes precedence: if DeviceData has both flags true, only the
                    ' IP radio is checked. No filtering is chosen only when both flags are false.
                    If (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = True) Then
                        Me.rdoIPAddressFilteringEnable.Checked = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable
                    Else
                        If (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable = True) Then
                            Me.rdoPacketFilteringEnable.Checked = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable
                        Else
                        Me.rdoNoFiltering.Checked = True
                        End If
                    End If
                    ' The box is filled from DeviceData even when packet filtering is off;
                    ' ControlEnable at the end then disables it unless the packet radio is
                    ' checked.
                    Me.chkDefaultPolicy.Checked = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable
                End If

            Call ControlEnable()


        End Sub
        ''' <summary>
        ''' The load event is the first point where ObjectToGUI runs, so handlers are attached only
        ''' after construction has finished.
        ''' </summary>
        Private Sub MfpIPFilteringMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Me.ObjectToGUI()
        End Sub

        ''' <summary>
        ''' An unchecked box can be enabled only through the packet radio's handler, which calls
        ''' this method.
        ''' </summary>
        Private Sub ControlEnable()
            If (Me.rdoPacketFilteringEnable.Checked = True) Then
                Me.chkDefaultPolicy.Enabled = True
            Else
                Me.chkDefaultPolicy.Enabled = False
            End If
        End Sub

#Region " Refrash "

        ''' <summary>Refrsh 処理
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub Refrash()
            ' Re-runs the change check and re-attaches the handlers; the controls are not reloaded
            ' from DeviceData.
            Call Me.ObjectToGUI()
        End Sub

#End Region

#Region "データ保存"

        ''' <summary>
        ''' GUIのデータをオブジェクトに反映
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub GetControlData()

            ' Under simple security the controls were all cleared in myInit, so writing them back
            ' would overwrite DeviceData; the method returns instead.
            If (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSimpleSecurityEnable = True) Then
                Return
            End If

            ' When the IP radio is checked, packet filtering and the default policy are both
            ' forced false, whatever the other controls show.
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = Me.rdoIPAddressFilteringEnable.Checked
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable = True) Then
                '「IPフィルタリングを有効にする」にチェックされていた場合
                'パケットフィルタリング無効にする
                'パケットフィルタリング デフォルトポリシーを使用する無効にする
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable = False
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable = False
            Else
                '「IPフィルタリングを有効にする」にチェックされていない場合
                If (Me.rdoPacketFilteringEnable.Enabled = True) Then
                    'パケットフィルタリング有効可能の場合
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable = Me.rdoPacketFilteringEnable.Checked
                Else
                    'パケットフィルタリング有効不可能の場合
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable = False
                End If
                ' Packet filtering must end up true for the policy to be stored as anything other
                ' than false. For example, IP off, packet radio enabled and checked, and policy
                ' box enabled and checked store packet=True and policy=True. With no filtering
                ' checked, all three are stored as False.
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable = True) Then
                    '「パケットフィルタリングを有効にする」にチェックされていた場合
                    If (Me.chkDefaultPolicy.Enabled = True) Then
                        '「パケットフィルタリング デフォルトポリシーを使用する」有効可能の場合
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable = Me.chkDefaultPolicy.Checked
                    Else
                        '「パケットフィルタリング デフォルトポリシーを使用する」有効不可能の場合
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable = False
                    End If
                Else
                    '「パケットフィルタリングを有効にする」にチェックされていない場合
                    ' 「パケットフィルタリング デフォルトポリシーを使用する」無効にする
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable = False
                End If
            End If

        End Sub


#End Region

    End Class
End Namespace
