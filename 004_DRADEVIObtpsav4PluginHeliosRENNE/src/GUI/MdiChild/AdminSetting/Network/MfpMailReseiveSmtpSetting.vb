' Shows and edits a device's mail-receive SMTP admin settings in an MDI child view: a list view
' names each setting, and selecting a row hides every editor control and shows only the one for
' that setting. On load, ObjectToGUI copies values from m_DeviceInfo.DeviceData into the fifteen
' editor controls and builds the list through the shared CControl helper. It then enables or
' disables the dependent editors from the enable checkbox, and only after that wires the
' DataChanged handlers. Each handler forwards its setting type to CControl.DataChengedProcess.
' GUIToObject goes the other way, writing the editors' values into a caller-supplied
' CDeviceAdminSetting rather than into m_DeviceInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DO.Extentions
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' Form for the mail-receive SMTP settings. It relies on AbstractMfpView for m_DeviceInfo and
''' m_ParameterInfo and for the Load event that starts the display.
''' </summary>
Public Class MfpMailReseiveSmtpSetting
    Inherits AbstractMfpView
#Region "メンバー変数"
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Shared admin-setting helper that owns the list view rows, the panel switching, change
    ''' processing and the edit-flag review. Every list and change operation in this form goes
    ''' through it.
    ''' </summary>
    Private myControl As AdminSetting.Common.CControl
    ''' <summary>
    ''' Setting types in the same order as the list view rows. The selection handler indexes it by
    ''' row number, so a row and its entry must stay at the same position.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New( _
       ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
       ByVal _DeviceInfo As CDevice, _
       ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor must run first, because myInit reads m_ParameterInfo and
        ' m_DeviceInfo. InitializeComponent must also run before myInit, because myInit touches
        ' the designer controls (lstSetting, ToolTip1, the title labels and the editors).
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '初期化
        myInit()
    End Sub

#Region "初期化"
    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        'インスタンス生成
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is bound to this form, to the admin settings under DeviceDataB02 and to
        ' lstSetting. Its value reading happens later, in ObjectToGUI, which reads from
        ' DeviceData.
        myControl = New AdminSetting.Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        'Form内のコントロールの設定およびイベントフックを行う
        CFormUtility.SetControlStyle(Me, ToolTip1)
        '共通パネルの設定
        UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
        'コントロールの初期化
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, m_ParameterInfo, Nothing)
        ' Docking every editor to Fill happens once, here, before any data is loaded. The list
        ' view is configured after the editors are laid out.
        AllInitialize()
        'リストビューの初期化
        myControl.InitListView(22, False)
    End Sub

    ''' <summary>
    ''' 一覧を作成します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        ' All rows are added inside one Begin/EndUpdateListView pair. The order of the
        ' CreateViewSubItem calls below sets both the row order and the myTypeList order, and the
        ' selection handler depends on the two matching.
        myControl.BeginUpdateListView()
        '使用
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpEnable", CConst.TypeAdminSetting.ctlMlRcvSmtpEnable, myTypeList)
        'SSL設定
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpSslType", CConst.TypeAdminSetting.ctlMlRcvSmtpSslType, myTypeList)
        'ポート番号
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpPortNo", CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo, myTypeList)
        'SSLポート
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpSslPortNo", CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo, myTypeList)
        'タイムアウト
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpTimeOut", CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut, myTypeList)
        '認証方式
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpAuthType", CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType, myTypeList)
        'Login
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpLoginUse", CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse, myTypeList)
        'Plain
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpPlainUse", CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse, myTypeList)
        'Cram MD5
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpCramMd5Use", CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use, myTypeList)
        'Digest MD5
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpDigestMd5Use", CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use, myTypeList)
        '認証設定
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpAuthSetting", CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting, myTypeList)
        '許容ドメイン
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpDomainFilterAdmission", CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission, myTypeList)
        '遮断ドメイン
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpDomainFilterRejection", CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection, myTypeList)
        'DSN応答の使用有無
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpDsnResult", CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult, myTypeList)
        '最大接続数
        myControl.CreateViewSubItem("ColumnName_MlRcvSmtpMaxConnectCount", CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount, myTypeList)

        ' Closes the update bracket opened above. Any new setting row added to this method must
        ' sit between the two calls.
        myControl.EndUpdateListView()
    End Sub


#End Region

#Region "データオブジェクト⇒GUI"
    ''' <summary>
    ''' データオブジェクト⇒GUIに設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        'メール受信SMTPの使用有無
        ctlMlRcvSmtpEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.IsEnable)
        ' Each scalar editor receives one property of MailReceiveSmtp. The authentication fields
        ' come from the nested MailReceiveSmtpAuthentication object and its AuthenticationMethod.
        ctlMlRcvSmtpSslType.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.SslType)
        ctlMlRcvSmtpPortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.PortNo)
        ctlMlRcvSmtpSslPortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.SslPortNo)
        ctlMlRcvSmtpTimeOut.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.TimeOut)
        ctlMlRcvSmtpAuthType.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationType)
        ctlMlRcvSmtpLoginUse.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsLoginUse)
        ctlMlRcvSmtpPlainUse.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsPlainUse)
        ctlMlRcvSmtpCramMd5Use.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsCramMd5Use)
        ctlMlRcvSmtpDigestMd5Use.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsDigestMd5Use)
        ' The authentication-setting editor and both domain filter editors receive the whole
        ' MailReceiveSmtp object rather than a single value, so they read whatever fields they
        ' need from it.
        ctlMlRcvSmtpAuthSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
        ctlMlRcvSmtpDomainFilterAdmission.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
        ctlMlRcvSmtpDomainFilterRejection.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
        ctlMlRcvSmtpDsnResult.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.IsDsnResult)
        ctlMlRcvSmtpMaxConnectCount.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MaxConnectCount)
        ' The list rows are built only after every editor holds its value, so the rows can be
        ' produced from the loaded data.
        InitForm()
        ' The dependent editors start enabled or disabled from the enable checkbox as just loaded.
        ' For example, a device with IsEnable False opens with all fourteen other editors greyed
        ' out.
        SetControlEnable(ctlMlRcvSmtpEnable.chkData_Acs.Checked)
        '一覧情報の再表示
        myControl.ReviewSubItem(-1)
        ' Handlers are attached last, so loading values above does not pass through
        ' DataChengedProcess. AddHandler adds a new subscription on every call, so running this
        ' method twice would make each change be processed twice. In the code shown it runs only
        ' from the Load handler.
        AddHandlerProcess()
    End Sub

#End Region

#Region "GUIからデータオブジェクト"
    ''' <summary>
    ''' GUI⇒データオブジェクトに設定します。
    ''' </summary>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
        'メール受信SMTPの使用有無
        objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.IsEnable = ctlMlRcvSmtpEnable.GetData
        ' Two styles of read-back are used. The boolean editors return a value that is assigned to
        ' the property, while these editors are handed the target property to write into.
        ctlMlRcvSmtpSslType.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.SslType)
        ctlMlRcvSmtpPortNo.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.PortNo)
        ctlMlRcvSmtpSslPortNo.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.SslPortNo)
        ctlMlRcvSmtpTimeOut.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.TimeOut)
        ctlMlRcvSmtpAuthType.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationType)
        ' The four authentication method flags are assigned one by one from their checkbox editors
        ' into AuthenticationMethod.
        objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsLoginUse = ctlMlRcvSmtpLoginUse.GetData()
        objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsPlainUse = ctlMlRcvSmtpPlainUse.GetData()
        objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsCramMd5Use = ctlMlRcvSmtpCramMd5Use.GetData()
        objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsDigestMd5Use = ctlMlRcvSmtpDigestMd5Use.GetData()
        ' As in ObjectToGUI, these three editors take the whole MailReceiveSmtp object of the
        ' caller's settings, not a single field.
        ctlMlRcvSmtpAuthSetting.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
        ctlMlRcvSmtpDomainFilterAdmission.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
        ctlMlRcvSmtpDomainFilterRejection.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
        objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.IsDsnResult = ctlMlRcvSmtpDsnResult.GetData()
        ctlMlRcvSmtpMaxConnectCount.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp.MaxConnectCount)
    End Sub

#End Region

#Region "画面操作"
    ''' <summary>
    ''' 選択された項目に合わせてコントロールを表示します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' A ListView also raises SelectedIndexChanged when the selection is cleared, with no
        ' selected index. The check makes that case leave the current panel as it is instead of
        ' indexing myTypeList.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Every editor is hidden first, because all of them are docked to Fill in the same
            ' area. VisibleTargetPanel then shows just the editor for the setting type at the
            ' selected row. For example, selecting the third row (index 2) uses myTypeList(2),
            ' which is the port number entry if the rows follow InitForm's order.
            Call AllOff()
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' 使用設定を基にコントロールの入力可/不可を設定する
    ''' </summary>
    ''' <param name="blnEnable">使用設定の状態(true:使用 false:不使用)</param>
    ''' <remarks></remarks>
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
        ' The enable checkbox itself is left out so the user can always switch the feature back
        ' on. The other fourteen editors follow its state.
        ctlMlRcvSmtpSslType.Enabled = blnEnable
        ctlMlRcvSmtpPortNo.Enabled = blnEnable
        ctlMlRcvSmtpSslPortNo.Enabled = blnEnable
        ctlMlRcvSmtpTimeOut.Enabled = blnEnable
        ctlMlRcvSmtpAuthType.Enabled = blnEnable
        ctlMlRcvSmtpLoginUse.Enabled = blnEnable
        ctlMlRcvSmtpPlainUse.Enabled = blnEnable
        ctlMlRcvSmtpCramMd5Use.Enabled = blnEnable
        ctlMlRcvSmtpDigestMd5Use.Enabled = blnEnable
        ctlMlRcvSmtpAuthSetting.Enabled = blnEnable
        ctlMlRcvSmtpDomainFilterAdmission.Enabled = blnEnable
        ctlMlRcvSmtpDomainFilterRejection.Enabled = blnEnable
        ctlMlRcvSmtpDsnResult.Enabled = blnEnable
        ctlMlRcvSmtpMaxConnectCount.Enabled = blnEnable
    End Sub


    ''' <summary>
    ''' 全コントロールを非表示にします。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()
        'メール受信SMTPの使用有無    
        ctlMlRcvSmtpEnable.Visible = False
        ' All fifteen editors, including the enable checkbox, are hidden so that only one panel
        ' can be visible after the next VisibleTargetPanel call.
        ctlMlRcvSmtpSslType.Visible = False
        ctlMlRcvSmtpPortNo.Visible = False
        ctlMlRcvSmtpSslPortNo.Visible = False
        ctlMlRcvSmtpTimeOut.Visible = False
        ctlMlRcvSmtpAuthType.Visible = False
        ctlMlRcvSmtpLoginUse.Visible = False
        ctlMlRcvSmtpPlainUse.Visible = False
        ctlMlRcvSmtpCramMd5Use.Visible = False
        ctlMlRcvSmtpDigestMd5Use.Visible = False
        ctlMlRcvSmtpAuthSetting.Visible = False
        ctlMlRcvSmtpDomainFilterAdmission.Visible = False
        ctlMlRcvSmtpDomainFilterRejection.Visible = False
        ctlMlRcvSmtpDsnResult.Visible = False
        ctlMlRcvSmtpMaxConnectCount.Visible = False

    End Sub

    ''' <summary>
    ''' コントロールを初期化します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()
        'メール受信SMTPの使用有無    
        ctlMlRcvSmtpEnable.Dock = DockStyle.Fill
        ' Fill docking makes every editor occupy the same host area. Only one of them is meant to
        ' be visible at a time, which is what AllOff and VisibleTargetPanel ensure.
        ctlMlRcvSmtpSslType.Dock = DockStyle.Fill
        ctlMlRcvSmtpPortNo.Dock = DockStyle.Fill
        ctlMlRcvSmtpSslPortNo.Dock = DockStyle.Fill
        ctlMlRcvSmtpTimeOut.Dock = DockStyle.Fill
        ctlMlRcvSmtpAuthType.Dock = DockStyle.Fill
        ctlMlRcvSmtpLoginUse.Dock = DockStyle.Fill
        ctlMlRcvSmtpPlainUse.Dock = DockStyle.Fill
        ctlMlRcvSmtpCramMd5Use.Dock = DockStyle.Fill
        ctlMlRcvSmtpDigestMd5Use.Dock = DockStyle.Fill
        ctlMlRcvSmtpAuthSetting.Dock = DockStyle.Fill
        ctlMlRcvSmtpDomainFilterAdmission.Dock = DockStyle.Fill
        ctlMlRcvSmtpDomainFilterRejection.Dock = DockStyle.Fill
        ctlMlRcvSmtpDsnResult.Dock = DockStyle.Fill
        ctlMlRcvSmtpMaxConnectCount.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' データ変更通知処理を追加する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        'メール受信SMTPの使用有無    
        AddHandler ctlMlRcvSmtpEnable.DataChanged, AddressOf ctlMlRcvSmtpEnable_DataChanged
        ' Each subscription ties an editor to the handler that reports its own setting type. A new
        ' editor needs both an entry here and a matching handler.
        AddHandler ctlMlRcvSmtpPortNo.DataChanged, AddressOf ctlMlRcvSmtpPortNo_DataChanged
        AddHandler ctlMlRcvSmtpSslPortNo.DataChanged, AddressOf ctlMlRcvSmtpSslPortNo_DataChanged
        AddHandler ctlMlRcvSmtpTimeOut.DataChanged, AddressOf ctlMlRcvSmtpTimeOut_DataChanged
        AddHandler ctlMlRcvSmtpAuthType.DataChanged, AddressOf ctlMlRcvSmtpAuthType_DataChanged
        AddHandler ctlMlRcvSmtpLoginUse.DataChanged, AddressOf ctlMlRcvSmtpLoginUse_DataChanged
        AddHandler ctlMlRcvSmtpPlainUse.DataChanged, AddressOf ctlMlRcvSmtpPlainUse_DataChanged
        AddHandler ctlMlRcvSmtpCramMd5Use.DataChanged, AddressOf ctlMlRcvSmtpCramMd5Use_DataChanged
        AddHandler ctlMlRcvSmtpDigestMd5Use.DataChanged, AddressOf ctlMlRcvSmtpDigestMd5Use_DataChanged
        AddHandler ctlMlRcvSmtpAuthSetting.DataChanged, AddressOf ctlMlRcvSmtpAuthSetting_DataChanged
        AddHandler ctlMlRcvSmtpDomainFilterAdmission.DataChanged, AddressOf ctlMlRcvSmtpDomainFilterAdmission_DataChanged
        AddHandler ctlMlRcvSmtpDomainFilterRejection.DataChanged, AddressOf ctlMlRcvSmtpDomainFilterRejection_DataChanged
        AddHandler ctlMlRcvSmtpDsnResult.DataChanged, AddressOf ctlMlRcvSmtpDsnResult_DataChanged
        AddHandler ctlMlRcvSmtpMaxConnectCount.DataChanged, AddressOf ctlMlRcvSmtpMaxConnectCount_DataChanged
    End Sub

    ''' <summary>
    ''' 使用の変更通知
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The dependent editors are enabled or disabled before the change is reported, so they
        ' already match the checkbox when DataChengedProcess runs.
        Me.SetControlEnable(ctlMlRcvSmtpEnable.chkData_Acs.Checked)
        ' The setting type tells the helper which row or entry changed. m_ParameterInfo and
        ' m_DeviceInfo are passed in for its processing.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' ポート番号の変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpPortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This handler and the ones below all follow the same pattern. Only the
        ' CConst.TypeAdminSetting value differs, and it must match the editor the handler is
        ' subscribed to in AddHandlerProcess.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' SSLポート番号の変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpSslPortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' タイムアウトの変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpTimeOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' 認証方式の変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpAuthType_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Loginの変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpLoginUse_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Plainの変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpPlainUse_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' CramMd5の変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpCramMd5Use_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Digestの変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpDigestMd5Use_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' 認証設定の変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpAuthSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' 許容ドメインの変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpDomainFilterAdmission_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' 遮断ドメインの変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpDomainFilterRejection_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' DSN応答の使用有無
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpDsnResult_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' 最大接続数
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlMlRcvSmtpMaxConnectCount_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Last of the change handlers. Like the others, it does no work of its own apart from
        ' reporting the setting type to the helper.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount, m_ParameterInfo, m_DeviceInfo)
    End Sub


#End Region

#Region "Formの制御"
    ''' <summary>
    ''' Bound through Handles MyBase.Load, so the form is filled, the list is built and the handlers
    ''' are wired once each time the form loads, after the constructor has finished myInit.
    ''' </summary>
    Private Sub MfpBonjourSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期表示の設定をする
        Call ObjectToGUI()
    End Sub

    ''' <summary>
    ''' 一覧情報の再表示を行う
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ' Lets callers refresh the list view and get the resulting edit flag from the helper. It
        ' passes the same -1 argument that ObjectToGUI uses when it redisplays the list.
        Return myControl.ReviewSubItem(-1)
    End Function

#End Region

End Class
End Namespace
