' Shows and edits a device's POP mail-receive settings as an MDI child form, where a list view
' names each setting and selecting a row hides every setting control and shows the one that row
' maps to. The constructor builds the message box, the shared CControl helper and the control
' layout. The Load event then copies values from m_DeviceInfo into the controls, builds the list
' rows, applies the enable rules and only then attaches the DataChanged handlers. Each handler
' forwards its change to CControl.DataChengedProcess with its own setting type. GUIToObject reads
' the controls back into a CDeviceAdminSetting supplied by the caller, and ReviewSubItem asks
' CControl whether anything was edited.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.Network
Partial Public Class MfpEmailPopSetting
    Inherits HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

#Region " 変数 "
    '-----------------------------------------------------------------------
    ' メッセージBOX
    '-----------------------------------------------------------------------
    Private myMessageBox As Library.CMessageBox
    '-----------------------------------------------------------------------
    ' コントロール用
    '-----------------------------------------------------------------------
    Private myControl As AdminSetting.Common.CControl
    '-----------------------------------------------------------------------
    ' すべてのコントロール配列
    '-----------------------------------------------------------------------
    Private myTypeList() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting
    '-----------------------------------------------------------------------
    ' 電子文書管理対応処理（毎回）
    '-----------------------------------------------------------------------
    Private objDevice As DataObjectV719.CDevice     'CDeviceコンストラクタ（CDevice.vb）
#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor runs first. m_DeviceInfo and m_ParameterInfo, which every later
        ' method reads, are base members that this class never assigns.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()
        '-------------------------------------------------------------------
        ' 電子文書対応（毎回）
        '-------------------------------------------------------------------
        objDevice = _DeviceInfo

        ' myInit must come after InitializeComponent, because it hands lstSetting, ToolTip1 and
        ' the title labels to helpers. It must also come after objDevice is set, because
        ' InitControl receives objDevice. Device values are not loaded here but on Load.
        myInit()
    End Sub

#End Region

#Region "初期処理"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        'メッセージボックス
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        'コントロールの準備
        myControl = New AdminSetting.Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)

        'フォーム部品の変更
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        ' After the title panel, the order is CControl.InitControl for the POP node type, then
        ' AllInitialize to dock every setting control, then InitListView. No setting rows exist
        ' yet, since InitForm adds them only when ObjectToGUI runs on Load.
        UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        '-------------------------------------------------------------------
        ' 各ユーザコントロール初期化
        '-------------------------------------------------------------------
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType, m_ParameterInfo, objDevice)
        '-------------------------------------------------------------------
        ' 各ユーザコントロールの初期化（ALL初期化）
        '-------------------------------------------------------------------
        AllInitialize()

        'リストビューの初期化
        myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' フォーム初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        ' Rows are added between BeginUpdateListView and EndUpdateListView. The selection handler
        ' looks up myTypeList by the selected row index, so the order of the CreateViewSubItem
        ' calls below is the order in which row indexes map to setting types.
        myControl.BeginUpdateListView()

        ' Each call passes a column name key and the setting type for one row, together with
        ' myTypeList. The first eight calls are unconditional, so every device lists these eight
        ' settings first, in this order.
        myControl.CreateViewSubItem("ColumnName_MailReceiveEnable", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveEnable, myTypeList)
        myControl.CreateViewSubItem("ColumnName_MailReceiveServerAddress", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveServerAddress, myTypeList)
        myControl.CreateViewSubItem("ColumnName_MailReceivePortNo", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceivePortNo, myTypeList)
        ' The SSL/TLS row and the certificate row are separate entries, but both controls read
        ' from and write to the same MailReceive object in ObjectToGUI and GUIToObject.
        myControl.CreateViewSubItem("ColumnName_MailReceiveUserSslTsl", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl, myTypeList)
        myControl.CreateViewSubItem("ColumnName_CheckCertificate", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate, myTypeList)
        ' The user-name row covers the user, the password-enable flag and the password, all held
        ' by one control.
        myControl.CreateViewSubItem("ColumnName_MailReceiveUserName", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveUserName, myTypeList)
        ' The APOP row is listed even in FIPS mode. The check after EndUpdateListView only greys
        ' out its control and does not remove the row.
        myControl.CreateViewSubItem("ColumnName_MailReceiveApop", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveApop, myTypeList)
        ' The timeout row is the last one that appears on every device; the rows after it depend
        ' on device capabilities or loaded settings.
        myControl.CreateViewSubItem("ColumnName_MailReceiveTimeOut", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveTimeOut, myTypeList)
        ' The polling-time row is added when either condition holds: the device supports IFAX
        ' according to m_ParameterInfo, or mail-receive printing is already enabled in the loaded
        ' device data. For example, a device without IFAX but with MailReceivePrint.IsEnable set
        ' to True still gets the row. Or does not short-circuit, so both sides are evaluated.
        If (m_ParameterInfo.IsSupportIfax(m_DeviceInfo)) Or _
           (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.IsEnable) Then
            ' When this row is skipped, every later row moves up by one in the row-to-type mapping
            ' held in myTypeList.
            myControl.CreateViewSubItem("ColumnName_MailReceiveAutoReceive", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveAutoReceive, myTypeList)
        End If
        'かんたん設定
        If m_DeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsHighiyEfficient Then
            ' These three simple-setting rows depend only on the IsHighiyEfficient bit in the
            ' device's function info. Their controls are still loaded by ObjectToGUI and read back
            ' by GUIToObject whether or not the rows are listed.
            myControl.CreateViewSubItem("ColumnName_MailPlintMailReceivePrint", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint, myTypeList)
            myControl.CreateViewSubItem("ColumnName_MailPlintCompulsionBox", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailPlintCompulsionBox, myTypeList)
            myControl.CreateViewSubItem("ColumnName_MailPlintPrintLimit", DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlMailPlintPrintLimit, myTypeList)
        End If

        myControl.EndUpdateListView()

        'FIPS設定有効の場合
        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable = True) Then
            ' In FIPS mode the APOP control is greyed out. It still holds the value loaded from
            ' the device, and GUIToObject still copies that value back into IsApop.
            Me.ctlMailReceiveApop.Enabled = False
        Else
            ' Enabled is also set explicitly in this case, so each time InitForm runs the
            ' control's state follows the FIPS flag rather than whatever state it had before.
            Me.ctlMailReceiveApop.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Object→GUI用
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        '------------------------------------------------------------------
        ' 受信
        '------------------------------------------------------------------
        Me.ctlMailReceiveEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.IsEnable)
        '------------------------------------------------------------------
        ' 受信サーバアドレス
        '------------------------------------------------------------------
        Me.ctlMailReceiveServerAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.ServerAddress)
        '------------------------------------------------------------------
        ' ポート番号
        '------------------------------------------------------------------
        Me.ctlMailReceivePortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.PortNo)
        '------------------------------------------------------------------
        ' SSL使用
        '------------------------------------------------------------------
        Me.ctlMailReceiveUserSslTsl.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.IsUserSslTsl, _
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.SslTslPortNo)
        '------------------------------------------------------------------
        ' SSL証明書の検証強度
        '------------------------------------------------------------------
        Me.ctlMailReceiveCheckCertificate.SetData( _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsExpirationDate, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsCN, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsKeyDirections, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsChain, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsLapseConfirmation)
        '------------------------------------------------------------------
        ' ユーザー名
        '------------------------------------------------------------------
        Me.ctlMailReceiveUserName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.User, _
                 m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.IsPasswordEnable, _
                 m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.Password)
        '------------------------------------------------------------------
        ' APOP認証
        '------------------------------------------------------------------
        Me.ctlMailReceiveApop.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.IsApop)
        '------------------------------------------------------------------
        ' 接続タイムアウト
        '------------------------------------------------------------------
        Me.ctlMailReceiveTimeOut.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.TimeOut)
        '------------------------------------------------------------------
        ' MDN応答
        '------------------------------------------------------------------
        Me.ctlMailReceiveMdnResult.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.IsMdnResult)
        '------------------------------------------------------------------
        ' かんたん設定：自動的に pdf に変換 and プリントを許可する
        '------------------------------------------------------------------
        Me.ctlMailPlintMailReceivePrint.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.IsEnable)
        '------------------------------------------------------------------
        ' かんたん設定：プリントを制限する
        '------------------------------------------------------------------
        Me.ctlMailPlintPrintLimit.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.IsEnable, _
                                          m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList)
        '------------------------------------------------------------------
        ' かんたん設定：メール文書を一時的に下記のボックスに保管する
        '------------------------------------------------------------------
        Me.ctlMailPlintCompulsionBox.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsEnable, _
                                             m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationNumber, _
                                             m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.Password, _
                                             m_DeviceInfo)
        '------------------------------------------------------------------
        ' ポーリング時間
        '------------------------------------------------------------------
        Me.ctlMailReceiveAutoReceive.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.AutoReceiveCheck.IsEnable, _
                                             m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.AutoReceiveCheck.PollingInterval)

        'フォーム初期化
        Call InitForm()

        '状態設定
        Call SetControlEnable(ctlMailReceiveEnable.chkData_Acs.Checked)

        ' Runs the change review with -1 after all values and rows are in place. This is the same
        ' argument passed to the CControl constructor and used by the public ReviewSubItem.
        myControl.ReviewSubItem(-1)

        ' Handlers are attached last. As a result, any DataChanged events raised by the SetData
        ' calls above do not reach the handlers attached in AddHandlerProcess, and
        ' DataChengedProcess is not called through them for the freshly loaded values.
        Call AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUI→Object用（Save処理）
    ''' </summary>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Sub GUIToObject( _
        ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        'NOTE:
        '   テンポラリ変数をセットしておくこと。
        '   エラーで戻った際に処理がまずいため。

        Dim blnSslTslData As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.IsUserSslTsl
        ' Each local starts from the object's current value, and the matching GetData call below
        ' receives the local rather than the object's member. The object is updated from the
        ' locals only at the end, after every GetData call has returned. If a call fails before
        ' then, these members keep their old values. Any local that a control does not write keeps
        ' the value read here.
        Dim blnIsExpirationData As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsExpirationDate
        Dim blnIsCnData As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsCN
        Dim blnIsKeyDirectionsData As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsKeyDirections
        Dim blnIsChainData As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsChain
        Dim blnIsLapseConfirmationData As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsLapseConfirmation
        ' The password-enable flag comes back through the user-name control, which writes the user
        ' and the password directly into the object.
        Dim blnPasswordEnable As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.IsPasswordEnable
        ' The print-limit control returns both the enable flag and the permission address list.
        ' Only the list's object reference is captured here; the write-back at the end stores
        ' whatever list the control returns in its place.
        Dim blnmailReceivePrintEnable As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.IsEnable
        Dim objmailReceivePrintAddress As CPrintLimitList = objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList
        Dim blncompulsionBoxEnable As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsEnable
        ' IsGenFormatAutoCnv and IsSmbEncryption are not passed to the compulsion box control in
        ' ObjectToGUI, but its GetData reports them. These locals therefore carry the object's
        ' current values unless the control writes new ones.
        Dim blncompulsionBoxPdf As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsGenFormatAutoCnv
        Dim blncheckIsSmbEncryption As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsSmbEncryption
        ' Only the polling enable flag goes through a local; the polling interval is written
        ' straight into the object.
        Dim blnautoReceiveCheck As Boolean = objDeviceAdminSetting.NetworkSetting.MailReceive.AutoReceiveCheck.IsEnable

        ' The enable flag, APOP, MDN and print-enable values are plain return values assigned
        ' directly. They change the object immediately, before the later GetData calls run, so
        ' they are not protected by the staging in locals.
        objDeviceAdminSetting.NetworkSetting.MailReceive.IsEnable = Me.ctlMailReceiveEnable.GetData()
        '------------------------------------------------------------------
        ' 受信サーバアドレス
        '------------------------------------------------------------------
        Me.ctlMailReceiveServerAddress.GetData(objDeviceAdminSetting.NetworkSetting.MailReceive.ServerAddress)
        '------------------------------------------------------------------
        ' ポート番号
        '------------------------------------------------------------------
        Me.ctlMailReceivePortNo.GetData(objDeviceAdminSetting.NetworkSetting.MailReceive.PortNo)
        '------------------------------------------------------------------
        ' SSL使用
        '------------------------------------------------------------------
        Me.ctlMailReceiveUserSslTsl.GetData(blnSslTslData, objDeviceAdminSetting.NetworkSetting.MailReceive.SslTslPortNo)
        '------------------------------------------------------------------
        ' SSL証明書の検証強度
        '------------------------------------------------------------------
        Me.ctlMailReceiveCheckCertificate.GetData(blnIsExpirationData, blnIsCnData, blnIsKeyDirectionsData, blnIsChainData, blnIsLapseConfirmationData)
        '------------------------------------------------------------------
        ' ユーザー名
        '------------------------------------------------------------------
        Me.ctlMailReceiveUserName.GetData(objDeviceAdminSetting.NetworkSetting.MailReceive.User, _
                                          blnPasswordEnable, _
                                          objDeviceAdminSetting.NetworkSetting.MailReceive.Password)
        '------------------------------------------------------------------
        ' APOP認証
        '------------------------------------------------------------------
        objDeviceAdminSetting.NetworkSetting.MailReceive.IsApop = Me.ctlMailReceiveApop.GetData()
        '------------------------------------------------------------------
        ' 接続タイムアウト
        '------------------------------------------------------------------
        Me.ctlMailReceiveTimeOut.GetData(objDeviceAdminSetting.NetworkSetting.MailReceive.TimeOut)
        '------------------------------------------------------------------
        ' MDN応答
        '------------------------------------------------------------------
        objDeviceAdminSetting.NetworkSetting.MailReceive.IsMdnResult = Me.ctlMailReceiveMdnResult.GetData()
        '------------------------------------------------------------------
        ' かんたん設定：自動的に pdf に変換 and プリントを許可する
        '------------------------------------------------------------------
        objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.IsEnable = Me.ctlMailPlintMailReceivePrint.GetData()
        '------------------------------------------------------------------
        ' かんたん設定：プリントを制限する
        '------------------------------------------------------------------
        Me.ctlMailPlintPrintLimit.GetData(blnmailReceivePrintEnable, objmailReceivePrintAddress)
        '------------------------------------------------------------------
        ' かんたん設定：メール文書を一時的に下記のボックスに保管する
        '------------------------------------------------------------------
        Me.ctlMailPlintCompulsionBox.GetData(blncompulsionBoxEnable, _
                                             objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationNumber, _
                                             objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationName, _
                                             blncompulsionBoxPdf, _
                                             blncheckIsSmbEncryption, _
                                             objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.Password)
        '------------------------------------------------------------------
        ' ポーリング時間
        '------------------------------------------------------------------
        Me.ctlMailReceiveAutoReceive.GetData(blnautoReceiveCheck, objDeviceAdminSetting.NetworkSetting.MailReceive.AutoReceiveCheck.PollingInterval)

        ' Every GetData call above has returned by this point, so all the staged values are
        ' committed together here.
        objDeviceAdminSetting.NetworkSetting.MailReceive.IsUserSslTsl = blnSslTslData
        objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsExpirationDate = blnIsExpirationData
        objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsCN = blnIsCnData
        objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsKeyDirections = blnIsKeyDirectionsData
        objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsChain = blnIsChainData
        objDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsLapseConfirmation = blnIsLapseConfirmationData
        objDeviceAdminSetting.NetworkSetting.MailReceive.IsPasswordEnable = blnPasswordEnable
        objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.IsEnable = blnmailReceivePrintEnable
        ' Stores the list returned through the print-limit control, replacing the reference
        ' captured at the start if the control supplied a different one.
        objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList = objmailReceivePrintAddress
        objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsEnable = blncompulsionBoxEnable
        objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsGenFormatAutoCnv = blncompulsionBoxPdf
        objDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsSmbEncryption = blncheckIsSmbEncryption
        objDeviceAdminSetting.NetworkSetting.MailReceive.AutoReceiveCheck.IsEnable = blnautoReceiveCheck
    End Sub
#End Region

#Region " イベント処理 "

    ''' <summary>
    ''' チェック項目選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' An empty selection, which the list view also reports when a row is deselected, is
        ' ignored and leaves the current setting control visible.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Every setting control is hidden first, and then only the one mapped to the selected
            ' row is shown. Because AllInitialize docked them all to fill their parent, the shown
            ' control takes the whole area. For example, selecting row 2 shows the control for
            ' myTypeList(2), which is the port number in InitForm's order.
            AllOff()
            myControl.VisibleTargetPanel(Me.myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' 項目グレー制御
    ''' </summary>
    ''' <param name="blnEnable"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
        'セキュリティレベルが高の場合
        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals("High")) Then
            ' On a device whose security level equals the string "High", the three simple-setting
            ' controls are greyed out. For other levels their Enabled state is left untouched.
            ' Nothing in this class sets them back to enabled, so once greyed out they stay that
            ' way here.
            Me.ctlMailPlintMailReceivePrint.Enabled = False
            Me.ctlMailPlintCompulsionBox.Enabled = False
            Me.ctlMailPlintPrintLimit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 全てのフィールドを非表示にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()
        ' Hides all thirteen setting controls. Any control added to the form must also be listed
        ' here, or it stays visible beneath the one selected.
        Me.ctlMailReceiveEnable.Visible = False
        Me.ctlMailReceiveServerAddress.Visible = False
        Me.ctlMailReceivePortNo.Visible = False
        Me.ctlMailReceiveUserSslTsl.Visible = False
        Me.ctlMailReceiveCheckCertificate.Visible = False
        Me.ctlMailReceiveUserName.Visible = False
        Me.ctlMailReceiveApop.Visible = False
        Me.ctlMailReceiveTimeOut.Visible = False
        Me.ctlMailReceiveMdnResult.Visible = False
        Me.ctlMailReceiveAutoReceive.Visible = False
        Me.ctlMailPlintMailReceivePrint.Visible = False
        Me.ctlMailPlintPrintLimit.Visible = False
        Me.ctlMailPlintCompulsionBox.Visible = False
    End Sub

    ''' <summary>
    ''' 各ユーザコントロールの初期化（ALL初期化）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()
        ' Docks all thirteen controls to fill their parent, so they overlap exactly. Which one the
        ' user sees is decided only by Visible, which is set in AllOff and by
        ' CControl.VisibleTargetPanel. This runs from myInit, before any list rows exist.
        Me.ctlMailReceiveEnable.Dock = DockStyle.Fill
        Me.ctlMailReceiveServerAddress.Dock = DockStyle.Fill
        Me.ctlMailReceivePortNo.Dock = DockStyle.Fill
        Me.ctlMailReceiveUserSslTsl.Dock = DockStyle.Fill
        Me.ctlMailReceiveCheckCertificate.Dock = DockStyle.Fill
        Me.ctlMailReceiveUserName.Dock = DockStyle.Fill
        Me.ctlMailReceiveApop.Dock = DockStyle.Fill
        Me.ctlMailReceiveTimeOut.Dock = DockStyle.Fill
        Me.ctlMailReceiveMdnResult.Dock = DockStyle.Fill
        Me.ctlMailReceiveAutoReceive.Dock = DockStyle.Fill
        Me.ctlMailPlintMailReceivePrint.Dock = DockStyle.Fill
        Me.ctlMailPlintPrintLimit.Dock = DockStyle.Fill
        Me.ctlMailPlintCompulsionBox.Dock = DockStyle.Fill
    End Sub

#End Region

#Region "ハンドラ追加"

    ''' <summary>
    ''' ハンドラ追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        'ＥＮＡＢＬＥ
        AddHandler Me.ctlMailReceiveEnable.DataChanged, AddressOf Me.ctlMailReceiveEnable_DataChanged
        'アドレス
        AddHandler Me.ctlMailReceiveServerAddress.DataChanged, AddressOf Me.ctlMailReceiveServerAddress_DataChanged
        'ポート番号
        AddHandler Me.ctlMailReceivePortNo.DataChanged, AddressOf Me.ctlMailReceivePortNo_DataChanged
        'Ssl/Tlsを使用する
        AddHandler Me.ctlMailReceiveUserSslTsl.DataChanged, AddressOf Me.ctlMailReceiveUserSslTsl_DataChanged
        'Ssl/Tlsを使用する-証明書
        AddHandler Me.ctlMailReceiveCheckCertificate.DataChanged, AddressOf Me.ctlMailReceiveCheckCertificate_DataChanged
        '認証ユーザー名
        AddHandler Me.ctlMailReceiveUserName.DataChanged, AddressOf Me.ctlMailReceiveUserName_DataChanged
        'APOP
        AddHandler Me.ctlMailReceiveApop.DataChanged, AddressOf Me.ctlMailReceiveApop_DataChanged
        '接続タイムアウト
        AddHandler Me.ctlMailReceiveTimeOut.DataChanged, AddressOf Me.ctlMailReceiveTimeOut_DataChanged
        'MDN応答
        AddHandler Me.ctlMailReceiveMdnResult.DataChanged, AddressOf Me.ctlMailReceiveMdnResult_DataChanged
        'ポーリング時間
        AddHandler Me.ctlMailReceiveAutoReceive.DataChanged, AddressOf Me.ctlMailReceiveAutoReceive_DataChanged
        'プリント使用するか
        AddHandler Me.ctlMailPlintMailReceivePrint.DataChanged, AddressOf Me.ctlMailPlintMailReceivePrint_DataChanged
        'プリントを制限する
        AddHandler Me.ctlMailPlintPrintLimit.DataChanged, AddressOf Me.ctlMailPlintPrintLimit_DataChanged
        'メール文書を一時的に保存するボックス(強制)
        AddHandler Me.ctlMailPlintCompulsionBox.DataChanged, AddressOf Me.ctlMailPlintCompulsionBox_DataChanged
    End Sub

    ''' <summary>
    ''' Forwards polling-time changes to CControl with the auto-receive setting type, together with
    ''' the parameter and device info, in the same way as the other DataChanged handlers in this
    ''' region.
    ''' </summary>
    Private Sub ctlMailReceiveAutoReceive_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlMailReceiveAutoReceive.DataChanged
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveAutoReceive, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Turning mail receive on or off first re-applies the enable rules with the checkbox state and
    ''' then reports the change to CControl. Any greying out is therefore done before
    ''' DataChengedProcess runs.
    ''' </summary>
    Private Sub ctlMailReceiveEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnable(ctlMailReceiveEnable.chkData_Acs.Checked)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Each handler below differs only in the setting type it passes. That type must match the
    ''' control, because CControl receives no other indication of which setting changed; the sender
    ''' is not forwarded.
    ''' </summary>
    Private Sub ctlMailReceiveMdnResult_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveMdnResult, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveServerAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveServerAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceivePortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceivePortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveUserSslTsl_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveUserName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveUserName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveApop_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveApop, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveTimeOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveTimeOut, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Changes to the print-enable switch are only reported. Unlike the mail-receive enable
    ''' handler, this one does not re-run SetControlEnable.
    ''' </summary>
    Private Sub ctlMailPlintMailReceivePrint_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailPlintPrintLimit_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailPlintPrintLimit, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMailPlintCompulsionBox_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailPlintCompulsionBox, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

#Region "ロード処理"

    ''' <summary>
    ''' Device values reach the controls on Load rather than in the constructor. The list rows, the
    ''' enable rules and the handlers added by AddHandlerProcess all exist only after the form has
    ''' loaded.
    ''' </summary>
    Private Sub MfpEmailPopSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ObjectToGUI()
    End Sub

#End Region

#Region " チェックメソッド "

    ''' <summary>
    ''' 変更チェック処理
    ''' </summary>
    ''' <returns>変更情報（ON：変更有　OFF：変更無）</returns>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag

        ' Returns whatever CControl.ReviewSubItem reports for -1, which is the same call and
        ' argument used at the end of ObjectToGUI.
        Return myControl.ReviewSubItem(-1)

    End Function


#End Region

End Class
End Namespace
