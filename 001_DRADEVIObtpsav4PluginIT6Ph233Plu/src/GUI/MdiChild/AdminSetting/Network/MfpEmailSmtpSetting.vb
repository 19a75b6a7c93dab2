' Shows and edits the device's SMTP mail-send settings as a list of fifteen setting rows, each
' backed by its own editor control docked into one shared panel area. When the form loads,
' ObjectToGUI fills every editor from the device data, builds the list rows, sets which editors
' are enabled from the load-reduction choice, and only then attaches the DataChanged handlers.
' Selecting a row hides all editors and shows the one whose setting type sits at that row's index
' in myTypeList. GUIToObject later writes the editors' values back into a given admin-setting
' object. Each change in between is reported to the shared CControl helper through
' DataChengedProcess.
Imports DRADEVIO.bt.psa.v4.DataObjectV751

Namespace GUI.MdiChild.AdminSetting.Network
Partial Public Class MfpEmailSmtpSetting
    Inherits AbstractMfpView
    ''' <summary>
    ''' Built in myInit from the parameter info's message box title.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Shared helper that owns the list view: it creates the rows, shows the panel for a setting
    ''' type, reviews the edit state and receives every data change. It is built in the constructor
    ''' through myInit, so it exists before Load runs ObjectToGUI and before any handler is
    ''' attached.
    ''' </summary>
    Private myControl As Common.CControl
    ''' <summary>
    ''' Setting type for each list row, handed to every CreateViewSubItem call. The selection
    ''' handler indexes it by row number, so its order must match the order of the rows InitForm
    ''' creates.
    ''' </summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting
#Region "初期処理"
    '=====================================================================
    ' 機能   : コンストラクタ
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : なし
    '
    '=====================================================================
    Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()
        ' myInit reads m_ParameterInfo and m_DeviceInfo and touches the designer controls, so it
        ' runs after the base constructor and after InitializeComponent.
        myInit()
    End Sub

    '=====================================================================
    ' 機能   : 初期化処理
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : なし
    '
    '=====================================================================
    Private Sub myInit()
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is bound to this form, to the list view lstSetting and to the DeviceDataB02
        ' admin settings; all later list and panel calls go through it.
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
        ' Tells the helper which function-tree node this view belongs to before the list view is
        ' prepared.
        myControl.InitControl(CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, m_ParameterInfo, m_DeviceInfo)
        ' Docks every editor to fill before the list view is prepared, so whichever editor is
        ' later made visible covers the whole panel area.
        AllInitialize()
        ' Prepares the list view only. The rows are created later in InitForm, which runs after
        ' ObjectToGUI has filled the editors.
        myControl.InitListView(22, False)
    End Sub

    '=====================================================================
    ' 機能   : 各コントロールの初期化処理
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : リストへのアイテム登録、コンボボックスアイテム登録
    '
    '=====================================================================
    Private Sub InitForm()
        ' All fifteen rows are created between BeginUpdateListView and EndUpdateListView, and the
        ' two calls must stay paired. The selection handler reads myTypeList at the selected row
        ' index, so the setting types must be registered in the same order as the rows appear.
        myControl.BeginUpdateListView()

        '送信設定
        myControl.CreateViewSubItem("ColumnName_MailSendEnable", Common.CConst.TypeAdminSetting.ctlMailSendEnable, myTypeList)

        'スキャン送信
        myControl.CreateViewSubItem("ColumnName_MailSendScanSending", Common.CConst.TypeAdminSetting.ctlMailSendScanSending, myTypeList)

        '状態通知機能
        myControl.CreateViewSubItem("ColumnName_MailSendStatusNotify", Common.CConst.TypeAdminSetting.ctlMailSendStatusNotify, myTypeList)

        'トータルカウンタ通知機能
        myControl.CreateViewSubItem("ColumnName_MailSendTotalCounterNotify", Common.CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify, myTypeList)

        'SMTPサーバアドレス
        myControl.CreateViewSubItem("ColumnName_MailSendServerAddress", Common.CConst.TypeAdminSetting.ctlMailSendServerAddress, myTypeList)

        'ポート番号
        myControl.CreateViewSubItem("ColumnName_MailSendPortNo", Common.CConst.TypeAdminSetting.ctlMailSendPortNo, myTypeList)

        '暗号化設定
        myControl.CreateViewSubItem("ColumnName_MailSendUserEncryption", Common.CConst.TypeAdminSetting.ctlMailSendUserEncryption, myTypeList)

        '証明書検証
        myControl.CreateViewSubItem("ColumnName_CheckCertificate", Common.CConst.TypeAdminSetting.ctlMailSendCheckCertificate, myTypeList)


        '認証方式
        myControl.CreateViewSubItem("ColumnName_AdminAuthSystemSetting", Common.CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting, myTypeList)

        '接続タイムアウト
        myControl.CreateViewSubItem("ColumnName_MailSendTimeOut", Common.CConst.TypeAdminSetting.ctlMailSendTimeOut, myTypeList)

        '装置メールアドレス
        myControl.CreateViewSubItem("ColumnName_MailSendFrom", Common.CConst.TypeAdminSetting.ctlMailSendFrom, myTypeList)

        '認証設定
        myControl.CreateViewSubItem("ColumnName_MailSendAuthSetting", Common.CConst.TypeAdminSetting.ctlMailSendAuthSetting, myTypeList)

        'SMTPサーバ負荷軽減送信方法
        myControl.CreateViewSubItem("ColumnName_SMTPServerLoadReductionSetting", Common.CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting, myTypeList)

        '容量制限
        myControl.CreateViewSubItem("ColumnName_MailSendServerLimit", Common.CConst.TypeAdminSetting.ctlMailSendServerLimit, myTypeList)

        '分割サイズ
        myControl.CreateViewSubItem("ColumnName_MailSendBinaryDivision", Common.CConst.TypeAdminSetting.ctlMailSendBinaryDivision, myTypeList)

        ' Closes the batch opened at the start of InitForm. Inserting a row in the middle shifts
        ' the row index that the selection handler looks up for every row after it.
        myControl.EndUpdateListView()
    End Sub

    '=====================================================================
    ' 機能   : 内部データの各コントロールへの反映
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : Deviceオブジェクトの内容を各コントロールに反映する
    '
    '=====================================================================
    Private Sub ObjectToGUI()
        '**********************************************************************
        ' SMTPサーバー
        '**********************************************************************

        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting

            'E-Mail送信設定の有効・無効
            ctlMailSendEnable.SetData(.MailSend.IsEnable)

            'スキャン送信
            ctlMailSendScanSending.SetData(.MailSend.IsScanSending)

            '状態通知の有効・無効
            ctlMailSendStatusNotify.SetData(.MailSend.IsStatusNotify)

            'トータルカウンタ通知
            ctlMailSendTotalCounterNotify.SetData(.MailSend.IsTotalCounterNotify)

            'SMTPサーバーアドレス
            ctlMailSendServerAddress.SetData(.MailSend.ServerAddress)

            'ポート番号
            ctlMailSendPortNo.SetData(.MailSend.PortNo)

            'SSL/TLS暗号化設定
            ctlMailSendUserEncryption.SetData(.MailSend.EnableEncryption, .MailSend.EncryptionSetting, .MailSend.SslTslPortNo)

            '証明書検証強度 設定
            ctlMailSendCheckCertificate.SetData(.MailSend.VerificationStrength.IsExpirationDate, _
                                                                        .MailSend.VerificationStrength.IsCN, _
                                                                        .MailSend.VerificationStrength.IsKeyDirections, _
                                                                        .MailSend.VerificationStrength.IsChain, _
                                                                        .MailSend.VerificationStrength.IsLapseConfirmation)

            '認証方式
            ctlMailSendAdminAuthSystemSetting.SetData(.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsKerberos, _
                                                      .MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsNtlm_v1, _
                                                      .MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsDigest_Md5, _
                                                      .MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsCram_Md5, _
                                                      .MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsLogin, _
                                                      .MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsPlain)

            '接続タイムアウト
            ctlMailSendTimeOut.SetData(.MailSend.TimeOut)

            '容量制限
            ctlMailSendServerLimit.SetData(.MailSend.ServerLimit.IsEnable, .MailSend.ServerLimit.LimitSize)

            '装置メールアドレス
            ctlMailSendFrom.SetData(.MailSend.From)

            '認証設定
            ctlMailSendAuthSetting.SetData(GetMailSendAuthentication(.MailSend.Authentication), m_DeviceInfo)

            '負荷軽減
            ctlSMTPServerLoadReductionSetting.SetData(.MailSend.SMTPServerLoadReductionSetting)

            'バイナリ分割
            ' V751 keeps no division flag: a division size given means the division is on.
            ctlMailSendBinaryDivision.SetData(.MailSend.BinaryDivision.DispDivisionSize <> "", .MailSend.BinaryDivision.DispDivisionSize)
        End With

        ' InitForm has no other caller in this class, so loading the form is what builds the list.
        ' The rows are created only after every editor already holds the device values.
        InitForm()

        ' Passes the current state of the enable checkbox to SetControlEnable, the same call the
        ' enable handler makes on each change.
        SetControlEnable(ctlMailSendEnable.chkData_Acs.Checked)
        ' Sets the starting enabled state of the capacity-limit and binary-division editors from
        ' the loaded load-reduction choice. Without this, both editors keep their designer state
        ' until the first load-reduction change.
        SetControlEnableServerLimit()
        SetControlEnableBinaryDivision()
        ' Reviews the list with -1 once all values and enabled states are in place; the public
        ' ReviewSubItem makes the same call and returns its edit flag.
        myControl.ReviewSubItem(-1)
        ' Handlers are attached last. If SetData raises DataChanged, attaching them earlier would
        ' send the loaded values through DataChengedProcess as if they were edits.
        AddHandlerProcess()

    End Sub

#End Region

#Region "内部データの存在しないものに逃がしている"
    '=====================================================================
    ' 機能   : 各コントロールの内容を内部データに反映する
    ' 
    ' 引き数 : objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : objDeviceAdminSettingの内容を更新する
    '
    '=====================================================================
    Overloads Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)
        ' The SSL/TLS and authentication-method flags are routed through locals. Each local is
        ' seeded from the target object's current value, handed to GetData and written back
        ' afterwards. Because of the seeding, a flag that GetData leaves untouched is stored back
        ' with its old value rather than False.
        Dim blnSslTls_Enable As Boolean
        Dim blnSslTls_Verification_IsExpirationDate As Boolean
        Dim blnSslTls_Verification_IsCN As Boolean
        Dim blnSslTls_Verification_IsKeyDirections As Boolean
        Dim blnSslTls_Verification_IsChain As Boolean
        Dim blnSslTls_Verification_IsLapseConfirmation As Boolean
        Dim blnAuthSystemSetting_IsKerberos As Boolean
        Dim blnAuthSystemSetting_IsNtlm_v1 As Boolean
        Dim blnAuthSystemSetting_IsDigest_Md5 As Boolean
        Dim blnAuthSystemSetting_IsCram_Md5 As Boolean
        Dim blnAuthSystemSetting_IsLogin As Boolean
        Dim blnAuthSystemSetting_IsPlain As Boolean

        blnSslTls_Enable = objDeviceAdminSetting.NetworkSetting.MailSend.EnableEncryption
        blnSslTls_Verification_IsExpirationDate = objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsExpirationDate
        blnSslTls_Verification_IsCN = objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsCN
        blnSslTls_Verification_IsKeyDirections = objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsKeyDirections
        blnSslTls_Verification_IsChain = objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsChain
        blnSslTls_Verification_IsLapseConfirmation = objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsLapseConfirmation

        blnAuthSystemSetting_IsKerberos = objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsKerberos
        blnAuthSystemSetting_IsNtlm_v1 = objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsNtlm_v1
        blnAuthSystemSetting_IsDigest_Md5 = objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsDigest_Md5
        blnAuthSystemSetting_IsCram_Md5 = objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsCram_Md5
        blnAuthSystemSetting_IsLogin = objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsLogin
        blnAuthSystemSetting_IsPlain = objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsPlain

        ' Everything in this block writes into objDeviceAdminSetting.NetworkSetting. The plain
        ' on/off settings take GetData's return value; the other editors get the target property
        ' as an argument.
        With objDeviceAdminSetting.NetworkSetting

            'E-Mail送信設定の有効・無効
            .MailSend.IsEnable = ctlMailSendEnable.GetData()

            'スキャン送信
            .MailSend.IsScanSending = ctlMailSendScanSending.GetData()

            '状態通知の有効・無効
            .MailSend.IsStatusNotify = ctlMailSendStatusNotify.GetData()

            'トータルカウンタ通知
            .MailSend.IsTotalCounterNotify = ctlMailSendTotalCounterNotify.GetData()

            'SMTPサーバーアドレス
            ctlMailSendServerAddress.GetData(.MailSend.ServerAddress)

            'ポート番号
            ctlMailSendPortNo.GetData(.MailSend.PortNo)

            'SSL/TLS暗号化設定
            ctlMailSendUserEncryption.GetData(blnSslTls_Enable, _
                                                .MailSend.EncryptionSetting, .MailSend.SslTslPortNo)

            '証明書検証強度 設定
            ctlMailSendCheckCertificate.GetData(blnSslTls_Verification_IsExpirationDate, _
                                                                        blnSslTls_Verification_IsCN, _
                                                                        blnSslTls_Verification_IsKeyDirections, _
                                                                        blnSslTls_Verification_IsChain, _
                                                                        blnSslTls_Verification_IsLapseConfirmation)

            '認証方式
            ctlMailSendAdminAuthSystemSetting.GetData(blnAuthSystemSetting_IsKerberos, _
                                                        blnAuthSystemSetting_IsNtlm_v1, _
                                                        blnAuthSystemSetting_IsDigest_Md5, _
                                                        blnAuthSystemSetting_IsCram_Md5, _
                                                        blnAuthSystemSetting_IsLogin, _
                                                        blnAuthSystemSetting_IsPlain)

            ' Writes the SSL/TLS flags back from the locals. This must follow both GetData calls
            ' that filled those locals.
            objDeviceAdminSetting.NetworkSetting.MailSend.EnableEncryption = blnSslTls_Enable
            objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsExpirationDate = blnSslTls_Verification_IsExpirationDate
            objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsCN = blnSslTls_Verification_IsCN
            objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsKeyDirections = blnSslTls_Verification_IsKeyDirections
            objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsChain = blnSslTls_Verification_IsChain
            objDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsLapseConfirmation = blnSslTls_Verification_IsLapseConfirmation

            ' Writes the authentication-method flags into the current SmtpAuthSetting.
            ' GetMailSendAuthentication is called further down, after these writes, so the
            ' SmtpAuthSetting it reads already carries the new flags.
            objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsKerberos = blnAuthSystemSetting_IsKerberos
            objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsNtlm_v1 = blnAuthSystemSetting_IsNtlm_v1
            objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsDigest_Md5 = blnAuthSystemSetting_IsDigest_Md5
            objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsCram_Md5 = blnAuthSystemSetting_IsCram_Md5
            objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsLogin = blnAuthSystemSetting_IsLogin
            objDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsPlain = blnAuthSystemSetting_IsPlain

            '接続タイムアウト
            ctlMailSendTimeOut.GetData(.MailSend.TimeOut)

            '容量制限

            Dim blnEnable As Boolean = .MailSend.ServerLimit.IsEnable
            ' Uses the same seeding as the SSL/TLS flags: blnEnable starts from the stored
            ' IsEnable and is written back after GetData, while the limit size is passed directly.
            ctlMailSendServerLimit.GetData(blnEnable, .MailSend.ServerLimit.LimitSize)
            .MailSend.ServerLimit.IsEnable = blnEnable

            '装置メールアドレス
            ctlMailSendFrom.GetData(.MailSend.From)

            '認証設定
            Dim objMailSendAuthentication As DataObjectV751.Device.AdminSetting.Network.Parameter.CMailSendAuthentication = GetMailSendAuthentication(.MailSend.Authentication)
            ' The auth-setting editor works on a freshly built wrapper that holds the record's
            ' type, POP before SMTP, SMTP AUTH and OAuth members. Its results are then assigned
            ' back member by member, so any other member of Authentication is left as it was.
            ctlMailSendAuthSetting.GetData(objMailSendAuthentication)
            .MailSend.Authentication.Type = objMailSendAuthentication.Type
            .MailSend.Authentication.PopBeforeSmtpSetting = objMailSendAuthentication.PopBeforeSmtpSetting
            ' The wrapper read SmtpAuthSetting after the authentication-method flags were written
            ' above, so the value assigned here starts from those flags rather than from the
            ' loaded ones.
            .MailSend.Authentication.SmtpAuthSetting = objMailSendAuthentication.SmtpAuthSetting
            .MailSend.Authentication.OauthSetting = objMailSendAuthentication.OauthSetting

            '負荷軽減
            ctlSMTPServerLoadReductionSetting.GetData(.MailSend.SMTPServerLoadReductionSetting)

            'バイナリ分割
            Dim isEnable As Boolean = .MailSend.BinaryDivision.DispDivisionSize <> ""
            ' The split size stays a display string here and is stored as given; no number
            ' conversion happens in this class. Without the division no size is kept.
            Dim dispDivisionSize As String = .MailSend.BinaryDivision.DispDivisionSize
            ' isEnable is seeded the same way as in ObjectToGUI, from whether a size string
            ' exists; GetData then supplies the editor's checkbox state and size text.
            ctlMailSendBinaryDivision.GetData(isEnable, dispDivisionSize)
            ' Turning the division off clears the size. With the box unchecked and "10" entered,
            ' "" is stored; with it checked, "10" is stored. A size of Nothing also counts as no
            ' division, because VB string comparison treats Nothing as "".
            .MailSend.BinaryDivision.DispDivisionSize = If(isEnable, dispDivisionSize, "")
        End With

    End Sub
#End Region

#Region "イベント"
    '=====================================================================
    ' 機能   : 設定項目選択イベント
    ' 
    ' 引き数 :   
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : 処理を呼び出す
    '
    '=====================================================================
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' Runs only while a row is selected. When the selection is cleared the event fires with no
        ' indices, and the editor shown last stays as it is.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Hides all editors first, so no earlier editor stays visible next to the one
            ' VisibleTargetPanel shows.
            AllOff()
            ' Maps the first selected row index to its setting type through myTypeList. With the
            ' types registered in InitForm's order, selecting row 0 passes ctlMailSendEnable and
            ' row 4 passes ctlMailSendServerAddress.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices.Item(0)))

        End If
    End Sub

    '=====================================================================
    ' 機能   : 有効、無効を設定する。
    ' 
    ' 引き数 : blnEnable 有効(true) 無効(false)
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : なし
    '
    '=====================================================================
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
    End Sub

    '=======================================================================
    ' 機能   : 「負荷軽減」の設定に応じて「容量制限」をEnable-Disable制御
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : なし
    '
    '=======================================================================
    Private Sub SetControlEnableServerLimit()
        ' Enables the capacity-limit editor only for an exact match with
        ' "ServerCapacityLimitSendStop" or "ServerCapacityLimitDownURL"; any other value,
        ' including "ServerSendAfterBinaryDivision", disables it. Or evaluates both sides, so
        ' GetValue is called twice.
        If ctlSMTPServerLoadReductionSetting.GetValue.Equals("ServerCapacityLimitSendStop") = True Or _
            ctlSMTPServerLoadReductionSetting.GetValue.Equals("ServerCapacityLimitDownURL") = True Then

            ctlMailSendServerLimit.Enabled = True

        Else

            ctlMailSendServerLimit.Enabled = False

        End If

    End Sub

    '=======================================================================
    ' 機能   : 「負荷軽減」の設定に応じて「分割サイズ」をEnable-Disable制御
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : なし
    '
    '=======================================================================
    Private Sub SetControlEnableBinaryDivision()
        ' Enables the division editor only for "ServerSendAfterBinaryDivision". That value is not
        ' one of the two that enable the capacity limit, so at most one of these two editors is
        ' enabled at a time. For example, "ServerCapacityLimitDownURL" enables the limit and
        ' disables the division.
        If ctlSMTPServerLoadReductionSetting.GetValue.Equals("ServerSendAfterBinaryDivision") = True Then

            ctlMailSendBinaryDivision.Enabled = True

        Else

            ctlMailSendBinaryDivision.Enabled = False

        End If

    End Sub

    '=======================================================================
    ' 機能   : 「パーツすべて」をVisible=Falseにする
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : なし
    '
    '=======================================================================
    Private Sub AllOff()

        ' Hides the same fifteen editors that AllInitialize docks and InitForm lists. A new
        ' setting has to be added here, to those two, and to ObjectToGUI, GUIToObject and
        ' AddHandlerProcess.
        ctlMailSendEnable.Visible = False
        ctlMailSendScanSending.Visible = False
        ctlMailSendStatusNotify.Visible = False
        ctlMailSendTotalCounterNotify.Visible = False
        ctlMailSendServerAddress.Visible = False
        ctlMailSendPortNo.Visible = False
        ctlMailSendUserEncryption.Visible = False
        ctlMailSendCheckCertificate.Visible = False
        ctlMailSendAdminAuthSystemSetting.Visible = False
        ctlMailSendTimeOut.Visible = False
        ctlMailSendServerLimit.Visible = False
        ctlMailSendFrom.Visible = False
        ctlMailSendAuthSetting.Visible = False
        ctlSMTPServerLoadReductionSetting.Visible = False
        ctlMailSendBinaryDivision.Visible = False
    End Sub

    '=======================================================================
    ' 機能   : 「パーツすべて」の初期設定　Dock　FILL
    ' 
    ' 戻り値 : なし
    '
    ' 機能説明 : なし
    '
    '=======================================================================
    Private Sub AllInitialize()
        ' Docking all fifteen editors to fill lets them share one area; the selection handler
        ' decides which of them is visible.
        ctlMailSendEnable.Dock = DockStyle.Fill
        ctlMailSendScanSending.Dock = DockStyle.Fill
        ctlMailSendStatusNotify.Dock = DockStyle.Fill
        ctlMailSendTotalCounterNotify.Dock = DockStyle.Fill
        ctlMailSendServerAddress.Dock = DockStyle.Fill
        ctlMailSendPortNo.Dock = DockStyle.Fill
        ctlMailSendUserEncryption.Dock = DockStyle.Fill
        ctlMailSendCheckCertificate.Dock = DockStyle.Fill
        ctlMailSendAdminAuthSystemSetting.Dock = DockStyle.Fill
        ctlMailSendTimeOut.Dock = DockStyle.Fill
        ctlMailSendServerLimit.Dock = DockStyle.Fill
        ctlMailSendFrom.Dock = DockStyle.Fill
        ctlMailSendAuthSetting.Dock = DockStyle.Fill
        ctlSMTPServerLoadReductionSetting.Dock = DockStyle.Fill
        ctlMailSendBinaryDivision.Dock = DockStyle.Fill
    End Sub
#End Region

#Region "部品ごとのイベントハンドラをコード化"
    '=====================================================================
    ' 機能   : イベントハンドラの追加処理
    '
    ' 戻り値 : なし
    '
    ' 機能説明 : 各コントロールのイベントを登録
    '
    '=====================================================================
    Private Sub AddHandlerProcess()

        'E-Mail送信設定
        AddHandler ctlMailSendEnable.DataChanged, AddressOf ctlMailSendEnable_DataChanged

        'スキャン送信
        AddHandler ctlMailSendScanSending.DataChanged, AddressOf ctlMailSendScanSending_DataChanged

        '状態通知機能
        AddHandler ctlMailSendStatusNotify.DataChanged, AddressOf ctlMailSendStatusNotify_DataChanged

        'トータルカウンタ通知機能
        AddHandler ctlMailSendTotalCounterNotify.DataChanged, AddressOf ctlMailSendTotalCounterNotify_DataChanged

        'SMTPサーバアドレス
        AddHandler ctlMailSendServerAddress.DataChanged, AddressOf ctlMailSendServerAddress_DataChanged

        'ポート番号
        AddHandler ctlMailSendPortNo.DataChanged, AddressOf ctlMailSendPortNo_DataChanged

        '暗号化設定
        AddHandler ctlMailSendUserEncryption.DataChanged, AddressOf ctlMailSendUserEncryption_DataChanged

        '証明書検証
        AddHandler ctlMailSendCheckCertificate.DataChanged, AddressOf ctlMailSendCheckCertificate_DataChanged

        '認証方式
        AddHandler ctlMailSendAdminAuthSystemSetting.DataChanged, AddressOf ctlAdminAuthSystemSetting_DataChanged


        '接続タイムアウト
        AddHandler ctlMailSendTimeOut.DataChanged, AddressOf ctlMailSendTimeOut_DataChanged

        '容量制限
        AddHandler ctlMailSendServerLimit.DataChanged, AddressOf ctlMailSendServerLimit_DataChanged

        '装置メールアドレス
        AddHandler ctlMailSendFrom.DataChanged, AddressOf ctlMailSendFrom_DataChanged

        '認証設定
        AddHandler ctlMailSendAuthSetting.DataChanged, AddressOf ctlMailSendAuthSetting_DataChanged

        '負荷軽減
        AddHandler ctlSMTPServerLoadReductionSetting.DataChanged, AddressOf ctlSMTPServerLoadReductionSetting_DataChanged

        'バイナリ分割
        AddHandler ctlMailSendBinaryDivision.DataChanged, AddressOf ctlMailSendBinaryDivision_DataChanged

    End Sub

    'E-Mail送信設定
    Private Sub ctlMailSendEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Passes the new checkbox state to SetControlEnable before the change is reported,
        ' matching the call ObjectToGUI makes at load time.
        SetControlEnable(ctlMailSendEnable.chkData_Acs.Checked)

        ' Like every handler in this region, reports its own setting type to DataChengedProcess
        ' together with the parameter info and device info.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    'スキャン送信
    Private Sub ctlMailSendScanSending_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Has no side effects beyond reporting the change; the next handlers down to the
        ' authentication-method one follow the same shape.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendScanSending, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '状態通知機能
    Private Sub ctlMailSendStatusNotify_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendStatusNotify, m_ParameterInfo, m_DeviceInfo)
    End Sub

    'トータルカウンタ通知機能
    Private Sub ctlMailSendTotalCounterNotify_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify, m_ParameterInfo, m_DeviceInfo)
    End Sub

    'SMTPサーバアドレス
    Private Sub ctlMailSendServerAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendServerAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    'ポート番号
    Private Sub ctlMailSendPortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '暗号化設定
    Private Sub ctlMailSendUserEncryption_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendUserEncryption, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '証明書検証
    Private Sub ctlMailSendCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '認証方式
    Private Sub ctlAdminAuthSystemSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The handler name drops the MailSend prefix, but it reports
        ' ctlMailSendAdminAuthSystemSetting, the same type its list row was registered with in
        ' InitForm.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub


    '接続タイムアウト
    Private Sub ctlMailSendTimeOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendTimeOut, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '容量制限
    Private Sub ctlMailSendServerLimit_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendServerLimit, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '装置メールアドレス
    Private Sub ctlMailSendFrom_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendFrom, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '認証設定
    Private Sub ctlMailSendAuthSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendAuthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    'バイナリ分割
    Private Sub ctlMailSendBinaryDivision_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The division editor's enabled state is not changed here; only the load-reduction handler
        ' changes it.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlMailSendBinaryDivision, m_ParameterInfo, m_DeviceInfo)
    End Sub

    '負荷軽減
    Private Sub ctlSMTPServerLoadReductionSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        '容量制限
        SetControlEnableServerLimit()
        'バイナリ分割
        SetControlEnableBinaryDivision()

        ' Both enabled states are recomputed before the change is reported, so DataChengedProcess
        ' runs with the capacity-limit and division editors already matching the new
        ' load-reduction choice.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

    '=====================================================================
    ' 機能   : フォームロードイベントハンドラ
    ' 
    ' 引き数 : sender As System.Object
    '          e As System.EventArgs
    '
    ' 戻り値 : なし
    '
    ' 機能説明 : ObjectToGUIの呼び出し
    '
    '=====================================================================
    Private Sub MfpEmailSmtpSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'MDIからの詳細設定実行時
        ObjectToGUI()
    End Sub


    ''' <summary>
    ''' Public entry for callers outside this form. It repeats the review that ObjectToGUI ends with
    ''' and returns the helper's edit flag.
    ''' </summary>
    Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Return myControl.ReviewSubItem(-1)
    End Function


    ''' <summary>
    ''' The mail send authentication as the SMTP authentication control takes it (V751 keeps the
    ''' members it edits in the device's authentication record): the same type, POP before SMTP,
    ''' SMTP AUTH and OAuth objects.
    ''' </summary>
    Private Shared Function GetMailSendAuthentication(ByVal objAuthentication As DataObjectV751.Device.CAuthentication) As DataObjectV751.Device.AdminSetting.Network.Parameter.CMailSendAuthentication
        ' A new wrapper is built on every call, so ObjectToGUI and GUIToObject each work on their
        ' own instance. Passing Nothing for objAuthentication raises a NullReferenceException at
        ' the first member read.
        Dim objMailSendAuthentication As New DataObjectV751.Device.AdminSetting.Network.Parameter.CMailSendAuthentication
        objMailSendAuthentication.Type = objAuthentication.Type
        objMailSendAuthentication.PopBeforeSmtpSetting = objAuthentication.PopBeforeSmtpSetting
        objMailSendAuthentication.SmtpAuthSetting = objAuthentication.SmtpAuthSetting
        objMailSendAuthentication.OauthSetting = objAuthentication.OauthSetting
        Return objMailSendAuthentication
    End Function

End Class
End Namespace
