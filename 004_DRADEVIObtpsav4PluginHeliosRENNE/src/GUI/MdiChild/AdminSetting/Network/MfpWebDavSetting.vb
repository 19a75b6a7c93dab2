' Shows a device's WebDAV admin settings as a list of rows, each tied to an editing panel, and
' writes the edited values back to the device data. On Load, ObjectToGUI copies the values from
' m_DeviceInfo into the panels, builds the list rows, greys out rows by enable state and then
' attaches the change handlers. Picking a row hides every panel and shows the one for that row's
' setting type, which is looked up through myTypeList. GUIToObject reads the panels back into
' m_DeviceInfo.DeviceData. Every step goes through the shared myControl helper and the base-class
' fields m_DeviceInfo and m_ParameterInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpWebDavSetting

#Region "メンバ変数定義"
    ''' <summary>
    ''' Message box helper whose title is taken from m_ParameterInfo when myInit runs.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' List and panel helper that every method here goes through; it is bound to this form,
    ''' lstSetting and the parameter info in myInit.
    ''' </summary>
    Private myControl As CControl
    ''' <summary>
    ''' Setting types for the list rows; every CreateViewSubItem call receives it, and
    ''' lstSetting_SelectedIndexChanged then indexes it by the selected row index, so its order has
    ''' to match the row order.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
#End Region

#Region "イニシャライズ処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor supplies m_DeviceInfo and m_ParameterInfo, which myInit reads, so
        ' it has to run before myInit.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        '       この呼び出しは デザイナで必要です。
        InitializeComponent()

        '       InitializeComponent() 呼び出しの後で初期化を追加します
        Call myInit()
    End Sub

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        ' Built before any other setup step and used only to hold the title from the parameters.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' Binds the helper to this form, the admin-setting object taken from DeviceDataB02 and
        ' lstSetting; every later myControl call depends on this instance.
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        ' Applies the shared form styling and ToolTip1 before the title panel and list are set up.
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        Call GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' Prepares the helper for the WebDAV admin-setting node before the list view is
        ' initialised.
        Call myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavSettingType, m_ParameterInfo, Nothing)

        ' Docks every panel to fill, so whichever panel is made visible takes up the same area.
        Call AllInitialize()

        '       リストビューの初期化
        Call myControl.InitListView(22, False)

        '文字列設定
        txtTitle.Text = lblName.Text

    End Sub
#End Region

#Region "移送元をコントロールに表示"
    ''' <summary>
    '''     コントロール作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        ' The BeginUpdateListView and EndUpdateListView calls bracket the nine row creations, so
        ' the list is redrawn once rather than once per row.
        Call myControl.BeginUpdateListView()

        ' Rows are created in this order: enable, host, port, user, timeout, charset, certificate
        ' check, chunk send, HTTP version. The row index maps to a setting type through
        ' myTypeList, not through the order of the SetData calls.
        Call myControl.CreateViewSubItem("ColumnName_WebDavEnable", CConst.TypeAdminSetting.ctlWebDavEnable, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_WebDavHost", CConst.TypeAdminSetting.ctlWebDavHost, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_WebDavPort", CConst.TypeAdminSetting.ctlWebDavPort, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_WebDavUser", CConst.TypeAdminSetting.ctlWebDavUser, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_WebDavTimeout", CConst.TypeAdminSetting.ctlWebDavTimeout, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_WebDavCharSet", CConst.TypeAdminSetting.ctlWebDavCharSet, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_CheckCertificate", CConst.TypeAdminSetting.ctlWebDavCheckCertificate, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_ChunkSend", CConst.TypeAdminSetting.ctlWebDavChunkSend, myTypeList)
        Call myControl.CreateViewSubItem("ColumnName_HTTPVersionSetting", CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting, myTypeList)
        Call myControl.EndUpdateListView()

    End Sub
#End Region

#Region "移送元のオブジェクトをGUIに変換"
    ''' <summary>
    '''     移送元のオブジェクトをGUIに変換
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        '/**************************************************************************
        ' 機能説明　  : 共通設定の画面表示処理
        ' 戻り値      :
        ' 機能説明    : 　共通設定画面の設定内容反映処理を行う。
        ' 備考        : 
        '**************************************************************************/

        '★WEBDAV
        ctlWebDavEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.IsEnable)
        ' The host, port and user values come from the Proxy sub-object of the WebDav setting.
        ctlWebDavHost.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.ServerAddress)
        ctlWebDavPort.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.PortNo)
        ' The user panel gets the user name, the password-enabled flag and the password together.
        ' GUIToObject reads them back the same way, with the flag going through a local.
        ctlWebDavUser.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.UserName, _
                              m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.IsPasswordEnable, _
                              m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.Password)
        ' Timeout and certificate charset are passed straight from the WebDav setting.
        ctlWebDavTimeout.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.TimeOut)
        ctlWebDavCharSet.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.CertificationCharSet)
        ctlWebDavHTTPVersionSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.HTTPVersionSetting)
        ' The certificate panel takes all five verification flags in one call, in this order:
        ' expiration date, CN, key directions, chain, lapse confirmation. GUIToObject keeps the
        ' same order.
        ctlWebDavCheckCertificate.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsExpirationDate, _
                                          m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsCN, _
                                          m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsKeyDirections, _
                                          m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsChain, _
                                          m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsLapseConfirmation)
        ' Chunk send is the last value loaded; after it the rows are built and the enable state is
        ' applied.
        ctlWebDavChunkSend.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.IsChunkSendEnable)

        ' Rows are built only after every panel holds its value, then enable state and edit flags
        ' are applied to those rows.
        Call InitForm()

        '   チェックボックスがONになっているかで活性を変更する
        Call SetControlEnable(ctlWebDavEnable.chkData_Acs.Checked)

        ' ReviewSubItemでリスト表示の編集フラグ更新
        Call myControl.ReviewSubItem(-1)

        ' Handlers are attached only after all SetData calls and the initial review, so any
        ' DataChanged the loading raises does not reach DataChengedProcess.
        Call AddHandlerProcess()

        'MLK対応PG特別改造　ここから---------------------------------------------------
        ctlWebDavEnable.chkData_Acs.Enabled = False
        ' After SetControlEnable has applied the checkbox state to the other panels, the enable
        ' checkbox itself is disabled and its row greyed, so the WebDAV on/off value cannot be
        ' changed from this form.
        Call SetEnableListItem(False, ctlWebDavEnable.Name)
        'MLK対応PG特別改造　ここまで---------------------------------------------------

    End Sub

#End Region

#Region "GUI表示をオブジェクトへ反映"
    ''' <summary>
    '''     GUI表示をオブジェクトへ反映
    ''' </summary>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        ' The current password flag and the five verification flags are copied into locals. The
        ' two multi-value GetData calls fill these locals, and the locals are written back at the
        ' end, so a flag that GetData leaves alone keeps its stored value.
        Dim blnPasswordEnable As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.IsPasswordEnable
        Dim blnExpirationDate As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsExpirationDate
        Dim blnCN As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsCN
        Dim blnKeyDirections As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsKeyDirections
        Dim blnChain As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsChain
        Dim blnLapseConfirmation As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsLapseConfirmation

        '★WEBDAVの設定を行う。
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.IsEnable = ctlWebDavEnable.GetData()
        ' Host, port, user, timeout, charset and HTTP version are passed to GetData as the target
        ' properties themselves.
        ctlWebDavHost.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.ServerAddress)
        ctlWebDavPort.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.PortNo)
        ' The password-enabled flag goes through the local blnPasswordEnable; the user name and
        ' password go directly to the Proxy properties.
        ctlWebDavUser.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.UserName, _
                              blnPasswordEnable, _
                              m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.Password)
        ' Timeout, charset and HTTP version are read back in the same way as host and port.
        ctlWebDavTimeout.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.TimeOut)
        ctlWebDavCharSet.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.CertificationCharSet)
        ctlWebDavHTTPVersionSetting.GetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.HTTPVersionSetting)
        ' Fills the five verification locals in the same order SetData used.
        ctlWebDavCheckCertificate.GetData(blnExpirationDate, _
                                          blnCN, _
                                          blnKeyDirections, _
                                          blnChain, _
                                          blnLapseConfirmation)
        ' Chunk send is read from the GetData return value, as IsEnable is.
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.IsChunkSendEnable = ctlWebDavChunkSend.GetData()

        ' Copies the locals back, which completes the round trip for the password flag and the
        ' certificate flags.
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.IsPasswordEnable = blnPasswordEnable
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsExpirationDate = blnExpirationDate
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsCN = blnCN
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsKeyDirections = blnKeyDirections
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsChain = blnChain
        m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.VerificationStrength.IsLapseConfirmation = blnLapseConfirmation

    End Sub
#End Region

#Region "リスト選択"
    ''' <summary>
    ''' リスト選択時イベント.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, _
                                                ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared. With no row selected,
        ' nothing changes and the panel already shown stays visible.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' All panels are hidden first, so exactly one panel is visible after the next call.
            Call AllOff()
            ' The row index picks the setting type. If myTypeList follows the row order, selecting
            ' row 2 (0-based) gives the port type, and that panel is shown.
            Call myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

#End Region

#Region "コントロールの活性制御"
    ''' <summary>
    ''' コントロールの活性制御
    ''' </summary>
    ''' <param name="blnEnable"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)

        ' The enable flag sets Enabled on each of the eight dependent panels and recolours the
        ' matching row. The enable panel itself is left unchanged.
        ctlWebDavHost.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavHost.Name)
        ctlWebDavPort.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavPort.Name)
        ctlWebDavUser.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavUser.Name)
        ctlWebDavTimeout.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavTimeout.Name)
        ctlWebDavCharSet.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavCharSet.Name)
        ctlWebDavHTTPVersionSetting.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavHTTPVersionSetting.Name)

        ctlWebDavCheckCertificate.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavCheckCertificate.Name)
        ctlWebDavChunkSend.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavChunkSend.Name)
    End Sub

    ''' <summary>
    ''' リスト上の項目を活性制御する
    ''' </summary>
    ''' <param name="blnEnabled">活性制御する値</param>
    ''' <param name="strTarget">活性制御するリストの項目</param>
    ''' <remarks></remarks>
    Private Sub SetEnableListItem(ByVal blnEnabled As Boolean, _
                                  ByVal strTarget As String)
        'NOTE: ユーザコントロール上のコントロールの場合、コントロール名は外から見た名前となるので、リスト上の項目を検索する際には、ユーザコントロールの Tag を使用する。
        For Each lstitem As ListViewItem In lstSetting.Items
            ' Rows are matched by Tag text against the panel name, and only the first match is
            ' recoloured.
            If lstitem.Tag.ToString = strTarget Then
                If blnEnabled = True Then
                    ' Enabled rows use the normal window text colour.
                    lstitem.ForeColor = System.Drawing.SystemColors.WindowText
                Else
                    ' Disabled rows are drawn in ControlDark, though they can still be selected.
                    lstitem.ForeColor = System.Drawing.SystemColors.ControlDark
                End If
                Exit For
            End If
        Next

    End Sub
#End Region

#Region "すべてのコントロールをTopに移動する"
    ''' <summary>
    ''' すべてのコントロールをTopに移動する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()
        ' Hides all nine panels; lstSetting_SelectedIndexChanged then shows only the one for the
        ' selected row.
        ctlWebDavEnable.Visible = False
        ctlWebDavTimeout.Visible = False

        ctlWebDavHost.Visible = False
        ctlWebDavPort.Visible = False
        ctlWebDavUser.Visible = False
        ctlWebDavCharSet.Visible = False
        ctlWebDavHTTPVersionSetting.Visible = False
        ctlWebDavCheckCertificate.Visible = False
        ctlWebDavChunkSend.Visible = False
    End Sub
#End Region

#Region "オールリセット"
    ''' <summary>
    ''' オールリセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()
        ' All nine panels fill the same container, so which panel is seen depends only on Visible.
        ctlWebDavEnable.Dock = DockStyle.Fill
        ctlWebDavTimeout.Dock = DockStyle.Fill

        ctlWebDavHost.Dock = DockStyle.Fill
        ctlWebDavPort.Dock = DockStyle.Fill
        ctlWebDavUser.Dock = DockStyle.Fill
        ctlWebDavCharSet.Dock = DockStyle.Fill
        ctlWebDavHTTPVersionSetting.Dock = DockStyle.Fill
        ctlWebDavCheckCertificate.Dock = DockStyle.Fill
        ctlWebDavChunkSend.Dock = DockStyle.Fill
    End Sub
#End Region

#Region "イベントハンドラ追加"
    ''' <summary>
    ''' イベントハンドラ追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        ' Each panel's DataChanged goes to its own handler, which passes that panel's setting type
        ' to DataChengedProcess. A panel added to the list must also get a handler here.
        AddHandler ctlWebDavEnable.DataChanged, AddressOf Me.ctlWebDavEnable_DataChanged
        AddHandler ctlWebDavTimeout.DataChanged, AddressOf Me.ctlWebDavTimeout_DataChanged
        AddHandler ctlWebDavHost.DataChanged, AddressOf Me.ctlWebDavHost_DataChanged
        AddHandler ctlWebDavPort.DataChanged, AddressOf Me.ctlWebDavPort_DataChanged
        AddHandler ctlWebDavUser.DataChanged, AddressOf Me.ctlWebDavUser_DataChanged
        AddHandler ctlWebDavCharSet.DataChanged, AddressOf Me.ctlWebDavCharSet_DataChanged
        AddHandler ctlWebDavHTTPVersionSetting.DataChanged, AddressOf Me.ctlWebDavHTTPVersionSetting_DataChanged
        AddHandler ctlWebDavCheckCertificate.DataChanged, AddressOf Me.ctlWebDavCheckCertificate_DataChanged
        AddHandler ctlWebDavChunkSend.DataChanged, AddressOf Me.ctlWebDavChunkSend_DataChanged
    End Sub
#End Region

#Region "コントロールの値が変更された時にリストの表示を更新する"
    ''' <summary>
    ''' コントロールの値が変更された時にリストの表示を更新する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlWebDavEnable_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' デバイスデータ更新
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' Like the enable handler, this passes its own type constant plus the shared parameter and
    ''' device info to DataChengedProcess.
    ''' </summary>
    Private Sub ctlWebDavTimeout_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' Timeout changes are reported under the ctlWebDavTimeout type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavTimeout, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebDavHost_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' Host changes are reported under the ctlWebDavHost type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavHost, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebDavPort_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' Port changes are reported under the ctlWebDavPort type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavPort, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebDavUser_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' User panel changes are reported under the ctlWebDavUser type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavUser, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebDavCharSet_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' Charset changes are reported under the ctlWebDavCharSet type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavCharSet, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebDavHTTPVersionSetting_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' HTTP version changes are reported under the ctlWebDavHTTPVersionSetting type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebDavChunkSend_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' Chunk send changes are reported under the ctlWebDavChunkSend type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavChunkSend, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebDavCheckCertificate_DataChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        ' Certificate check changes are reported under the ctlWebDavCheckCertificate type.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "サブアイテムのレビュー"
    ''' <summary>
    '''     サブアイテムのレビュー
    ''' </summary>
    ''' <detail>
    '''     リストのサブアイテムをレビューし、編集済フラグを設定し、
    '''     編集済フラグが１つでも TRUEならば、編集済を、１つでも Editならば、設定済を、
    '''      それ以外ならば、未設定を示す値を返す。
    ''' </detail>
    ''' <returns>サブアイテム編集区分</returns>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag

        ' Uses the same -1 argument as the review in ObjectToGUI, which updates the rows' edit
        ' flags and returns the combined edit state.
        Return myControl.ReviewSubItem(-1)

    End Function
#End Region

#Region "ロードイベント"
    ''' <summary>
    ''' The panels are filled only here on Load, not in the constructor, so the list and panel
    ''' values exist only after the form has loaded.
    ''' </summary>
    Private Sub MfpWebDavSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs the whole load sequence: values into the panels, rows, enable state, review, then
        ' handlers.
        ObjectToGUI()
    End Sub

#End Region

End Class
End Namespace
