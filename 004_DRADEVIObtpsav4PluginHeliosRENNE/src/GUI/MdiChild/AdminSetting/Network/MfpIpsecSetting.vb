' Shows a device's IPsec settings in an MDI child form and lets the user edit them. The
' constructor builds the form and a CControl helper that drives the left-hand list view. On Load,
' ObjectToGUI copies the device's TcpipGeneral data into seven user controls, builds the list
' rows, works out which controls are enabled, and only then attaches the DataChanged handlers.
' Selecting a row hides every panel and shows the one mapped to that row through myTypeList.
' GUIToObject runs the other way: it writes each control's values into a caller-supplied
' CDeviceAdminSetting.
Option Strict On
Option Explicit On

Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' Ipsec設定Form
''' </summary>
''' <remarks>Ipsec設定Formクラス</remarks>
Partial Public Class MfpIpSecSetting
    Inherits AbstractMfpView

#Region " 変数定義 "

    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' List-view and panel helper shared by every method here. It is created once in myInit and
    ''' later used to build rows, switch panels and report data changes.
    ''' </summary>
    Private myControl As CControl
    ''' <summary>
    ''' Maps a list-view row index to the setting type shown for that row. The selection handler
    ''' reads it by lstSetting's selected index, so its order must match the order in which InitForm
    ''' creates the rows.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
#End Region

#Region " コンストラクタ "
    '/*******************************************************/
    '   Method Name :  New()
    ' 　Description : コンストラクタ
    '   Parameters  :　_DeviceManagementInfo, _DeviceInfo, _ParameterInfo
    '   Return　　  :
    '/*******************************************************/
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' myInit reads m_ParameterInfo and m_DeviceInfo, so the base constructor must run before
        ' it.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()

        ' myInit uses designer-created controls (lstSetting, ToolTip1, the title labels and the
        ' IPsec user controls), so it has to come after InitializeComponent.
        myInit()
    End Sub
#End Region

#Region " 初期化 "
    '/*******************************************************/
    '   Method Name :  myInit()
    ' 　Description :
    '   Parameters 　:
    '   Return　　 　:
    '/*******************************************************/
    Private Sub myInit()
        '** 初期処理 *'
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is given DeviceDataB02.DeviceAdminSetting, whereas the load, enable and
        ' handler code in this form read DeviceData.
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)
        '*    Formコントロールの初期設定    *'
        CFormUtility.SetControlStyle(Me, ToolTip1)
        '*    Formのタイトルの設定
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' Prepares the helper for the IPsec admin-setting tree node; the trailing Nothing is
        ' passed through as is.
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, m_ParameterInfo, Nothing)

        '** SubItemの初期化 *'
        AllInitialize()

        '*　リストビューをセットアップする関数
        '* 黄色部分の項目にあわせて
        myControl.InitListView(22, False)

    End Sub

    '/*******************************************************/
    '   Method Name    :  InitForm()
    '   Description :
    '   Parameters   :　
    '   Return    :
    '/*******************************************************/
    Private Sub InitForm()

        ' Row creation is wrapped in Begin/EndUpdateListView so the seven rows are added as one
        ' batch.
        myControl.BeginUpdateListView()

        ' Rows are created in this order: IKE, SA, PFS, protocol assignment, enable, verification
        ' strength, policy. A row's position here is the index the selection handler later looks
        ' up in myTypeList.
        myControl.CreateViewSubItem("ColumnName_IpsecIke", CConst.TypeAdminSetting.ctlIpsecIke, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IpSecSa", CConst.TypeAdminSetting.ctlIpsecSa, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IpSecPfs", CConst.TypeAdminSetting.ctlIpsecPfs, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IpSecProtocolAssign", CConst.TypeAdminSetting.ctlIpsecProtocolAssign, myTypeList)
        ' The ctlIpsecEnable type stands for the ctlIpsecSetting control. AddHandlerProcess links
        ' the same pair, wiring ctlIpsecSetting's DataChanged to ctlIpsecEnable_DataChanged.
        myControl.CreateViewSubItem("ColumnName_IpsecEnable", CConst.TypeAdminSetting.ctlIpsecEnable, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IpsecVerificationStrengthSetting", CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IpSecPolicy", CConst.TypeAdminSetting.ctlIpsecPolicy, myTypeList)

        myControl.EndUpdateListView()

    End Sub
#End Region

#Region " オブジェクトをGUIへ "
    '/*******************************************************/
    '   Method Name  :  ObjectToGUI()
    '   Description  :  オブジェクトをGUIへ変換
    '   Parameters   :　
    '   Return    :
    '/*******************************************************/
    Private Sub ObjectToGUI()

        '*　オブジェクトをGUIへ変換　*'
        '*        Ipsec設定ファイル
        '*       IpsecのSA(Encapsulating Security Payload)設定
        '*       パラメーター一覧
        '*       プロコトル割り当て
        '*       設定
        ctlIpsecIke.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral)
        ' Each control receives the same TcpipGeneral object and is handed the whole object rather
        ' than a sub-part.
        ctlIpsecSa.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral)
        ctlIpsecPfs.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral)
        ctlIpsecProtocolAssign.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral)
        ctlIpsecPolicy.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral)
        ctlIpsecSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral)

        '*        IPsec 暗号強度設定
        ctlIpsecVerificationStrengthSetting.SetData( _
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsExpirationDate, _
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsKeyDirections, _
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsChain, _
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsLapseConfirmation)


        ' This step must follow the SetData calls, because SetControlEnable reads
        ' ctlIpsecSetting.chkData_Acs.Checked and that state only exists after the controls have
        ' been loaded.
        InitForm()
        ' Enable states are computed once here from the loaded data. After that they are
        ' recomputed only by the SA, PFS, protocol-assignment and enable change handlers.
        SetControlEnable()

        '* By用のSubItem表示　*'
        myControl.ReviewSubItem(-1)

        '*　データ変更Check
        AddHandlerProcess()

    End Sub
#End Region

#Region " GUIからオブジェクトへ変換 "

    '/*******************************************************/
    '   Method Name  : GUIToObject()
    '   Description  : GUIからオブジェクトへ変換
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As Device.CDeviceAdminSetting)

        '*　　IPsec

        '*        IPsec 暗号強度設定 
        Dim boolIsExpirationDate As Boolean = objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsExpirationDate
        ' The four verification-strength flags are copied into locals seeded with the object's
        ' current values. GetData then updates the locals, and the results are assigned back to
        ' the object below.
        Dim boolKeyDirections As Boolean = objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsKeyDirections
        Dim boolIsChain As Boolean = objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsChain
        Dim boolIsLapseConfirmation As Boolean = objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsLapseConfirmation

        '*        Ipsec設定ファイル
        ctlIpsecIke.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral)
        '*       IpsecのSA(Encapsulating Security Payload)設定
        ctlIpsecSa.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral)
        '*       パラメーター一覧
        ctlIpsecPfs.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral)
        '*       プロコトル割り当て
        ctlIpsecProtocolAssign.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral)
        '*       Ipsecポリシー
        ctlIpsecPolicy.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral)
        '* 設定 *'
        ctlIpsecSetting.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral)

        '*        IPsec 暗号強度設定
        ctlIpsecVerificationStrengthSetting.GetData(boolIsExpirationDate, _
                                                    boolKeyDirections, _
                                                    boolIsChain, _
                                                    boolIsLapseConfirmation)

        ' The updated locals are written back into the caller's object, so it ends up holding the
        ' flags as the control reported them.
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsExpirationDate = boolIsExpirationDate
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsKeyDirections = boolKeyDirections
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsChain = boolIsChain
        objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.VerificationStrength.IsLapseConfirmation = boolIsLapseConfirmation

    End Sub


#End Region

#Region " リストの項目をクリック時の処理 "
    '/*******************************************************/
    '   Method Name :  lstSetting_SelectedIndexChanged()
    ' 　Description : 
    '   Parameters  :　
    '   Return　　  :
    '/*******************************************************/
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged

        ' The handler does nothing when nothing is selected, which happens when a ListView
        ' selection is cleared.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Every panel is hidden first so that only the panel for the selected row is left
            ' visible.
            AllOff()
            ' If myTypeList follows InitForm's row order, selecting index 1 gives ctlIpsecSa, and
            ' the SA panel is shown.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            ' Only the four list-style controls refresh their own buttons here. The policy
            ' control's Edit and Clear buttons are set by SetControlEnable instead.
            Select Case myTypeList(lstSetting.SelectedIndices(0))
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    ctlIpsecIke.SetButtonsEnabled()
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    ctlIpsecSa.SetButtonsEnabled()
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    ctlIpsecPfs.SetButtonsEnabled()
                Case CConst.TypeAdminSetting.ctlIpsecProtocolAssign
                    ctlIpsecProtocolAssign.SetButtonsEnabled()
            End Select
        End If

    End Sub
#End Region

#Region " コントロールのEnsbleの設定 "
    '/*******************************************************/
    '   Method Name  : SetControlEnable()
    '   Description  : コントロールのEnsbleの設定
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub SetControlEnable()
        ' The IPsec checkbox is enabled only when the SA, PFS and protocol-assignment lists each
        ' contain at least one registered entry. The dependent fields and the policy buttons then
        ' follow from that checkbox.
        Dim ipseki As Device.AdminSetting.Network.Parameter.CIpsecSaInfo
        Dim pfsi As Device.AdminSetting.Network.Parameter.CPfsInfo
        Dim protoi As Device.AdminSetting.Network.Parameter.CProtocolAssignInfo
        Dim Bipseki As Boolean
        Dim Bpfsi As Boolean
        Dim Bprotoi As Boolean
        Bipseki = False
        Bpfsi = False
        Bprotoi = False

        ' The scan never stops early; the flag ends up True if any entry has IsEntry set. An empty
        ' list leaves it False.
        For Each ipseki In m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
            If (ipseki.IsEntry = True) Then
                Bipseki = True
            End If
        Next

        ' Same scan over the PFS list held under CorrespondencePartAddress.
        For Each pfsi In m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
            If (pfsi.IsEntry = True) Then
                Bpfsi = True
            End If
        Next

        ' Same scan over the protocol-assignment list.
        For Each protoi In m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
            If (protoi.IsEntry = True) Then
                Bprotoi = True
            End If
        Next

        ' Example: an SA and a protocol assignment are registered but the PFS list has no entries.
        ' Bpfsi stays False, so the checkbox is disabled.
        If ((Bipseki = True) And (Bpfsi = True) And (Bprotoi = True)) Then
            ctlIpsecSetting.chkData_Acs.Enabled = True
        Else
            ctlIpsecSetting.chkData_Acs.Enabled = False
        End If

        ' The detail fields need the box to be both checked and enabled. A box that is checked but
        ' disabled (because one list is empty) still takes the disabled branch.
        If (ctlIpsecSetting.chkData_Acs.Checked = True And ctlIpsecSetting.chkData_Acs.Enabled = True) Then

            '設定
            ctlIpsecSetting.lblDefaultAction_Acs.Enabled = True
            ctlIpsecSetting.cmbDefaultAction.Enabled = True
            ctlIpsecSetting.lblCookie_Acs.Enabled = True
            ctlIpsecSetting.cmbCookie.Enabled = True
            ctlIpsecSetting.lblIcmp_Acs.Enabled = True
            ctlIpsecSetting.cmblIcmp.Enabled = True
            ctlIpsecSetting.lblIcmpv6_Acs.Enabled = True
            ctlIpsecSetting.cmblIcmpv6.Enabled = True
            ctlIpsecSetting.lblDeadPeerDetection_Acs.Enabled = True
            ctlIpsecSetting.numDeadPeerDetection.Enabled = True
            ctlIpsecSetting.lblDeadPeerDetection.Enabled = True

            ' The policy buttons are reset here and only turned back on below for a selected row.
            ctlIpsecPolicy.btnEdit_AcsD.Enabled = False
            ctlIpsecPolicy.btnClear_Acs.Enabled = False

            'IPSEC暗号強度設定
            ctlIpsecVerificationStrengthSetting.Enabled = True

            If (ctlIpsecPolicy.lstSetting.SelectedItems.Count > 0) Then
                ' The selected row's Index is used directly as an index into IpsecPolicyList, so
                ' the policy list view's rows must line up with that list. Edit is enabled for any
                ' selected row; Clear is enabled only when that row holds a registered entry.
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(ctlIpsecPolicy.lstSetting.SelectedItems(0).Index).IsEntry = True) Then
                    ctlIpsecPolicy.btnEdit_AcsD.Enabled = True
                    ctlIpsecPolicy.btnClear_Acs.Enabled = True

                Else
                    ctlIpsecPolicy.btnEdit_AcsD.Enabled = True
                    ctlIpsecPolicy.btnClear_Acs.Enabled = False


                End If
            End If

        Else

            '設定
            ctlIpsecSetting.lblDefaultAction_Acs.Enabled = False
            ctlIpsecSetting.cmbDefaultAction.Enabled = False
            ctlIpsecSetting.lblCookie_Acs.Enabled = False
            ctlIpsecSetting.cmbCookie.Enabled = False
            ctlIpsecSetting.lblIcmp_Acs.Enabled = False
            ctlIpsecSetting.cmblIcmp.Enabled = False
            ctlIpsecSetting.lblIcmpv6_Acs.Enabled = False
            ctlIpsecSetting.cmblIcmpv6.Enabled = False
            ctlIpsecSetting.lblDeadPeerDetection_Acs.Enabled = False
            ctlIpsecSetting.numDeadPeerDetection.Enabled = False
            ctlIpsecSetting.lblDeadPeerDetection.Enabled = False

            ctlIpsecPolicy.btnEdit_AcsD.Enabled = False
            ctlIpsecPolicy.btnClear_Acs.Enabled = False

            'IPSEC暗号強度設定
            ctlIpsecVerificationStrengthSetting.Enabled = False

            ' With IPsec off, Edit stays disabled, but Clear is still turned on when the selected
            ' policy row is registered.
            If (ctlIpsecPolicy.lstSetting.SelectedItems.Count > 0) Then
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(ctlIpsecPolicy.lstSetting.SelectedItems(0).Index).IsEntry = True) Then
                    ctlIpsecPolicy.btnClear_Acs.Enabled = True
                End If
            End If

        End If

        ' The FIPS flag from the permanent security settings is pushed into the IKE and SA
        ' controls every time enable states are recomputed.
        ctlIpsecIke.IsFipsMode = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable
        ctlIpsecSa.IsFipsMode = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable


    End Sub

#End Region

#Region " 全てのPanelを見せない "
    '/*******************************************************/
    '   Method Name :  AllOff()
    ' 　Description :
    '   Parameters  :　
    '   Return　　  :
    '/*******************************************************/
    Private Sub AllOff()
        ' Hides all seven setting controls. The selection handler then shows one of them again
        ' through VisibleTargetPanel.
        ctlIpsecIke.Visible = False
        ctlIpsecSa.Visible = False
        ctlIpsecPfs.Visible = False
        ctlIpsecSetting.Visible = False
        ctlIpsecProtocolAssign.Visible = False
        ctlIpsecPolicy.Visible = False

        ctlIpsecVerificationStrengthSetting.Visible = False
    End Sub

#End Region

#Region " 全てのDockを設定する "
    '/*******************************************************/
    '   Method Name  : AllInitialize()
    '   Description  : 全てのDockを設定する
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub AllInitialize()

        '*        IKE
        ctlIpsecIke.Dock = DockStyle.Fill
        '*        IPsec SA
        ctlIpsecSa.Dock = DockStyle.Fill
        '*        パラメーター一覧
        ctlIpsecPfs.Dock = DockStyle.Fill
        '*        プロコトル割り当て
        ctlIpsecProtocolAssign.Dock = DockStyle.Fill
        '*        Ipsec設定
        ctlIpsecPolicy.Dock = DockStyle.Fill

        ' Every setting control fills its parent, so visibility alone decides which one is seen.
        ctlIpsecSetting.Dock = DockStyle.Fill

        ctlIpsecVerificationStrengthSetting.Dock = DockStyle.Fill
    End Sub
#End Region

#Region " ConfigもてるUserControlのデータ変更をチェック "
    '/*******************************************************/
    '   Method Name  : AddHandlerProcess()
    '   Description  : ConfigもてるUserControlのデータ変更をチェック
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub AddHandlerProcess()

        ' Each AddHandler adds one more subscription. If ObjectToGUI, and therefore this method,
        ' ran twice, every change would be handled twice.
        AddHandler ctlIpsecIke.DataChanged, _
                        AddressOf ctlIpsecIke_DataChanged

        AddHandler ctlIpsecSa.DataChanged, _
                        AddressOf ctlIpsecSa_DataChanged

        AddHandler ctlIpsecPfs.DataChanged, _
                        AddressOf ctlIpsecPfs_DataChanged

        AddHandler ctlIpsecProtocolAssign.DataChanged, _
                       AddressOf ctlIpsecProtocolAssign_DataChanged

        AddHandler ctlIpsecPolicy.DataChanged, _
                       AddressOf ctlIpsecPolicy_DataChanged

        ' ctlIpsecSetting raises its changes through the handler named for the enable type,
        ' matching the row type chosen in InitForm.
        AddHandler ctlIpsecSetting.DataChanged, _
                      AddressOf ctlIpsecEnable_DataChanged

        ' The verification-strength handler is attached last, along with the others, after
        ' ObjectToGUI has finished loading data.
        AddHandler ctlIpsecVerificationStrengthSetting.DataChanged, _
                      AddressOf ctlIpsecVerificationStrengthSetting_DataChanged

    End Sub
#End Region

#Region " User Control のデータ変更 "
    '/*******************************************************/
    '   Method Name  : ctlIpsecIke_DataChanged()
    '   Description  : ctlIpsecIke データ変更
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub ctlIpsecIke_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This reports the IKE row as changed to the helper. Unlike the SA, PFS,
        ' protocol-assignment and enable handlers, it does not recompute enable states.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpsecIke, m_ParameterInfo, m_DeviceInfo)
    End Sub
    '/*******************************************************/
    '   Method Name  : ctlIpsecSa_DataChanged()
    '   Description  : ctlIpsecSa　データ変更
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub ctlIpsecSa_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SA entries count toward enabling the IPsec checkbox, so enable states are recomputed
        ' before the change is reported.
        SetControlEnable()
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpsecSa, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '/*******************************************************/
    '   Method Name  : ctlIpsecPfs_DataChanged()
    '   Description  : ctlIpsecPfs　データ変更
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub ctlIpsecPfs_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PFS entries are one of the three lists SetControlEnable checks, so enable states are
        ' refreshed here.
        SetControlEnable()
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpsecPfs, m_ParameterInfo, m_DeviceInfo)
    End Sub
    '/*******************************************************/
    '   Method Name  : ctlIpsecEnable_DataChanged()
    '   Description  : ctlIPsecEnable　データ変更
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub ctlIpsecEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Toggling the IPsec checkbox changes which detail fields and policy buttons are enabled,
        ' so SetControlEnable runs first.
        SetControlEnable()
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpsecEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub
    '/*******************************************************/
    '   Method Name  : ctlIpsecProtocolAssign_DataChanged()
    '   Description  : ctlIpsecProtocolAssign　データ変更
    '   Parameters   :　
    '   Return　　 　:
    '/*******************************************************/
    Private Sub ctlIpsecProtocolAssign_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Protocol-assignment entries are the third list the checkbox depends on, so enable states
        ' are refreshed before reporting.
        SetControlEnable()
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpsecProtocolAssign, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '/*******************************************************/
    '   Method Name :  ctlIpsecPolicy_DataChanged()
    ' 　Description : ctlIpsecPolicy データ変更
    '   Parameters  :　
    '   Return　　  :
    '/*******************************************************/
    Private Sub ctlIpsecPolicy_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A policy change is only reported; the policy Edit and Clear buttons are not recomputed
        ' by this handler.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpsecPolicy, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '/*******************************************************/
    '   Method Name :  ctlIpsecVerificationStrengthSetting_DataChanged()
    ' 　Description : ctlIpsecVerificationStrengthSetting データ変更
    '   Parameters  :　
    '   Return　　  :
    '/*******************************************************/
    Private Sub ctlIpsecVerificationStrengthSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reports a verification-strength change without touching any enable states.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region " Form Load "
    '/**********************************************************/
    '   Method Name :  MfpIpsecSetting_Load
    ' 　Description : 
    '   Parameters  :　
    '   Return　　  : 
    '/**********************************************************/
    Private Sub MfpIpsecSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'オブジェクトをGUIへ変換
        ObjectToGUI()
    End Sub

#End Region

#Region "Public Method"

    ''' <summary>
    ''' Tcp/IP情報を保持するメソッド
    ''' </summary>
    ''' <return>未使用。将来対応</return>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As Device.Common.CEnumDefine.EEditFlag
        ' Delegates to the helper with the same -1 argument ObjectToGUI uses, and returns the
        ' helper's edit flag unchanged.
        Return myControl.ReviewSubItem(-1)
    End Function

#End Region

End Class
End Namespace
