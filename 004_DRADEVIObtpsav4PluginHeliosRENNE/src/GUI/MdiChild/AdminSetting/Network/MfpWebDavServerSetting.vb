' Edits a device's WebDAV server settings through three panels: an enable switch, an SSL mode and
' a counter password. The list view on the left picks which panel is shown. On Load, ObjectToGUI
' copies the device data into the panels, builds the list and applies the enable rules, and only
' then attaches the DataChanged handlers. GUIToObject writes the panel values back to three
' places: the device info's HTTP WebDAV setting, the same setting in the passed object, and that
' object's separate WebDavSever node. SetControlEnable ties the SSL and password panels to the
' enable checkbox, the device's SSL certificate flag and its security level.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' WebDAVサーバ設定クラス
''' </summary>
''' <remarks></remarks>
Public Class MfpWebDavServerSetting
    Inherits AbstractMfpView

#Region "クラスプライベート変数定義"

    ''' <summary>メッセージボックスクラス変数</summary>
    Private myMessageBox As CMessageBox

    ''' <summary>コントロールクラス変数</summary>
    Private myControl As CControl

    ''' <summary>コントロール用Type変数</summary>
    Private myTypeList() As CConst.TypeAdminSetting

    ''' <summary>SSLモードの切替え保持用</summary>
    Private myIsSSL As Boolean

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' InitializeComponent must run before myInit, because myInit configures designer-created
        ' controls such as lstSetting and ctlWebDavSvrPassword.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()
        myInit()
    End Sub

#End Region

#Region "初期化処理"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is bound to this form, the DeviceDataB02 admin setting and lstSetting. It is
        ' given -1 here, the same value ReviewSubItem passes later.
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
        ' Initializes the helper for the WebDAV server function node. No extra argument is passed,
        ' only Nothing.
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType, m_ParameterInfo, Nothing)

        AllInitialize() '全てのコントロールに初期処理を実行
        myControl.InitListView(22, False) '更新ラインを描画(一覧に表示を追加時Verを変更する事)
        txtTitle.Text = lblName.Text

        ' All three password boxes share the same 64-character limit.
        ctlWebDavSvrPassword.txtOldPassword.MaxLength = 64
        ctlWebDavSvrPassword.txtItem.MaxLength = 64
        ctlWebDavSvrPassword.txtRePassword.MaxLength = 64
        ' Each supplement text formats the resource string with txtItem.MaxLength, so all three
        ' boxes show 64, even the old and re-entered password boxes.
        ctlWebDavSvrPassword.txtItem.SupplementText = String.Format(Library.CResource.GetResource("Useful_AlphabetAndNumeric", "", ""), ctlWebDavSvrPassword.txtItem.MaxLength.ToString) 'パスワードテキストのサプリメント表示
        ctlWebDavSvrPassword.txtOldPassword.SupplementText = String.Format(Library.CResource.GetResource("Useful_AlphabetAndNumeric", "", ""), ctlWebDavSvrPassword.txtItem.MaxLength.ToString) 'パスワードテキストのサプリメント表示
        ctlWebDavSvrPassword.txtRePassword.SupplementText = String.Format(Library.CResource.GetResource("Useful_AlphabetAndNumeric", "", ""), ctlWebDavSvrPassword.txtItem.MaxLength.ToString) 'パスワードテキストのサプリメント表示

    End Sub
#End Region

#Region "ListView選択時処理"

    ''' <summary>
    ''' リストビュー選択時動作定義
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstSetting.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, and SelectedIndices is
        ' empty then, so indexing Item(0) without this guard would throw.
        If lstSetting.SelectedIndices.Count > 0 Then
            AllOff() '全てのコントロールをOFFに
            ' The selected row index is looked up in myTypeList, which InitForm passes to
            ' CreateViewSubItem. The looked-up type tells the helper which panel to show.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices.Item(0))) 'コントロールを表示
        End If
    End Sub
#End Region

#Region "全てのコントロール初期化処理"

    ''' <summary>
    ''' 全てのコントロールに初期処理を実行
    ''' </summary>
    Private Sub AllInitialize()
        ' All three panels fill the same area, which is why AllOff hides every one of them before
        ' a single panel is made visible.
        ctlWebDavSvrEnable.Dock = DockStyle.Fill
        ctlWebDavSvrPassword.Dock = DockStyle.Fill
        ctlWebDavSvrSSL.Dock = DockStyle.Fill
    End Sub
#End Region

#Region "全てのコントロールOFF処理"

    ''' <summary>
    ''' 全てのコントロールをOFFに
    ''' </summary>
    Private Sub AllOff()
        ctlWebDavSvrEnable.Visible = False
        ctlWebDavSvrPassword.Visible = False
        ctlWebDavSvrSSL.Visible = False
    End Sub
#End Region

#Region "指定リストアイテムの使用可・不可処理"

    ''' <summary>
    ''' 指定リストアイテムの使用可・不可処理
    ''' </summary>
    ''' <param name="blnEnabled"></param>
    ''' <param name="strTarget"></param>
    Private Sub SetEnableListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)
        ' Items are matched on their Tag text. SetControlEnable passes a control's Name, so a row
        ' is greyed or restored only if its Tag equals that name. Only the first match changes,
        ' and nothing happens if no row matches.
        For Each li As ListViewItem In lstSetting.Items
            If li.Tag.ToString = strTarget Then
                If blnEnabled Then
                    li.ForeColor = System.Drawing.SystemColors.WindowText
                    Exit For
                Else
                    li.ForeColor = System.Drawing.SystemColors.ControlDark
                    Exit For
                End If
            End If
        Next
    End Sub
#End Region

#Region "編集状態チェック処理"

    ''' <summary>
    ''' 編集状態チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As Device.Common.CEnumDefine.EEditFlag
        ' Uses the same -1 argument the helper was created with.
        Return myControl.ReviewSubItem(-1)
    End Function
#End Region

#Region "リストビューアイテム作成処理"

    ''' <summary>
    ''' 一覧を作成
    ''' </summary>
    Private Sub InitForm()

        '一覧表示アイテム作成
        myControl.BeginUpdateListView()
        ' The order of these calls is the order the rows are created in the list.
        myControl.CreateViewSubItem("ColumnName_WebDavServerEnable", CConst.TypeAdminSetting.ctlWebDavSvrEnable, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WebDavServerSSL", CConst.TypeAdminSetting.ctlWebDavSvrSSL, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WebDavServerPassword", CConst.TypeAdminSetting.ctlWebDavSvrPassword, myTypeList)
        myControl.EndUpdateListView()
    End Sub
#End Region

#Region "GUI→I/F共有クラス"

    ''' <summary>
    ''' ユーザー管理管理者クラスへデータ設定
    ''' </summary>
    ''' <param name="objDeviceAdminSetting"></param>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As Device.CDeviceAdminSetting)
        myIsSSL = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSslCertificate
        ' The write flag and re-input password are read into locals, passed through the password
        ' panel's GetData, then stored back. Whatever GetData leaves in the locals becomes the
        ' saved value.
        Dim blnPasswordEnableBackup As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite
        Dim strReInputPasswordBackUp As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.ReinputPass

        ' The first block updates the HTTP WebDAV setting held in m_DeviceInfo itself.
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsEnable = ctlWebDavSvrEnable.GetData()
        ctlWebDavSvrSSL.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.Ssl)
        ctlWebDavSvrPassword.GetData(blnPasswordEnableBackup, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.CounterPassword, strReInputPasswordBackUp, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.CurrentCounterPassword)
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite = blnPasswordEnableBackup
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.ReinputPass = strReInputPasswordBackUp

        ' The locals are reloaded from the target object before reuse, so values taken from
        ' m_DeviceInfo are not written into objDeviceAdminSetting.
        blnPasswordEnableBackup = objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite
        strReInputPasswordBackUp = objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.ReinputPass

        objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsEnable = ctlWebDavSvrEnable.GetData()
        ctlWebDavSvrSSL.GetData(objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.Ssl)
        ctlWebDavSvrPassword.GetData(blnPasswordEnableBackup, objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.CounterPassword, strReInputPasswordBackUp, objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.CurrentCounterPassword)
        objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite = blnPasswordEnableBackup
        objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.ReinputPass = strReInputPasswordBackUp


        ' The same values are copied a third time into the object's WebDavSever node. The locals
        ' are again reloaded from that node first.
        blnPasswordEnableBackup = objDeviceAdminSetting.NetworkSetting.WebDavSever.IsCounterPasswordWrite
        strReInputPasswordBackUp = objDeviceAdminSetting.NetworkSetting.WebDavSever.ReinputPass
        objDeviceAdminSetting.NetworkSetting.WebDavSever.IsEnable = ctlWebDavSvrEnable.GetData()
        ctlWebDavSvrSSL.GetData(objDeviceAdminSetting.NetworkSetting.WebDavSever.Ssl)
        ctlWebDavSvrPassword.GetData(blnPasswordEnableBackup, objDeviceAdminSetting.NetworkSetting.WebDavSever.CounterPassword, strReInputPasswordBackUp, objDeviceAdminSetting.NetworkSetting.WebDavSever.CurrentCounterPassword)
        objDeviceAdminSetting.NetworkSetting.WebDavSever.IsCounterPasswordWrite = blnPasswordEnableBackup
        objDeviceAdminSetting.NetworkSetting.WebDavSever.ReinputPass = strReInputPasswordBackUp
    End Sub

#End Region

#Region "I/F共有クラス→GUI"

    ''' <summary>
    ''' オブジェクトデータをGUIへ反映
    ''' </summary>
    Private Sub ObjectToGUI()
        ' This must be set before SetControlEnable runs below, because that method decides the SSL
        ' panel state from it.
        myIsSSL = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSslCertificate

        ctlWebDavSvrEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsEnable)
        ctlWebDavSvrSSL.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.Ssl)
        ' The password panel receives the write flag, the stored password and the initial-password
        ' check flag.
        ctlWebDavSvrPassword.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.CounterPassword, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsInitialPasswordCheck)
        ' InitForm must run before SetControlEnable, which recolors list rows that only exist
        ' after this call.
        InitForm()
        SetControlEnable(ctlWebDavSvrEnable.chkData_Acs.Checked)
        ' The edit-state result is not used here.
        myControl.ReviewSubItem(-1)

        ' Handlers are attached last, so any DataChanged raised by the SetData and
        ' SetControlEnable calls above goes unhandled. Load runs this once; calling ObjectToGUI
        ' again would attach each handler a second time.
        AddHandlerProcess()
    End Sub
#End Region

#Region "SSL設定(データ戻し)チェック処理"

    ''' <summary>
    '''SSL設定データチェック処理
    ''' </summary>
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
        ' If the certificate is off, the SSL panel is disabled, greyed and set to index 0. If it
        ' is on and the level is "High", it is forced to index 1 and disabled whatever blnEnable
        ' is. Otherwise it follows blnEnable. For example, certificate on, level "Medium",
        ' checkbox unchecked gives a disabled, greyed SSL panel.
        If myIsSSL Then 'SSLが「有効」である場合のみ
            'セキュリティレベルが「高」の場合はSSL設定を固定する
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High" Then
                ctlWebDavSvrSSL.cmbData.SelectedIndex = 1
                ctlWebDavSvrSSL.Enabled = False
                '変更（2011/04/01）
                SetEnableListItem(False, ctlWebDavSvrSSL.Name)
            Else

                ctlWebDavSvrSSL.Enabled = blnEnable
                '変更（2011/04/01）
                SetEnableListItem(blnEnable, ctlWebDavSvrSSL.Name)
            End If
        Else
            ctlWebDavSvrSSL.Enabled = False
            '変更（2011/04/01）
            SetEnableListItem(False, ctlWebDavSvrSSL.Name)
            ctlWebDavSvrSSL.cmbData.SelectedIndex = 0
        End If

        ' The password panel follows only the enable checkbox, whatever the SSL state is.
        ctlWebDavSvrPassword.Enabled = blnEnable
        '変更（2011/04/01）
        SetEnableListItem(blnEnable, ctlWebDavSvrPassword.Name)
    End Sub
#End Region

#Region "データ変更イベント処理"

    Private Sub ctlWebDavSvrSSL_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Each handler forwards to the shared helper with its own panel type, so the helper knows
        ' which row changed.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavSvrSSL, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavSvrPassword_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavSvrPassword, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavSvrEnable_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavSvrEnable, m_ParameterInfo, m_DeviceInfo)
        ' Toggling the enable checkbox also reruns the enable rules at once. It uses the myIsSSL
        ' value last read by ObjectToGUI or GUIToObject.
        SetControlEnable(ctlWebDavSvrEnable.chkData_Acs.Checked)
    End Sub
#End Region

#Region "イベントハンドラー定義処理"

    ''' <summary>
    ''' イベントハンドラー定義処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        'データ変更イベントハンドラー追加
        AddHandler ctlWebDavSvrEnable.DataChanged, AddressOf ctlWebDavSvrEnable_DataChanged
        AddHandler ctlWebDavSvrSSL.DataChanged, AddressOf ctlWebDavSvrSSL_DataChanged
        AddHandler ctlWebDavSvrPassword.DataChanged, AddressOf ctlWebDavSvrPassword_DataChanged
    End Sub
#End Region

#Region "画面項目設定処理"

    Private Sub MfpWebDavServerSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Filling the controls waits for Load, after construction has already built the helper and
        ' laid out the panels.
        ObjectToGUI()
    End Sub
#End Region

End Class
End Namespace
