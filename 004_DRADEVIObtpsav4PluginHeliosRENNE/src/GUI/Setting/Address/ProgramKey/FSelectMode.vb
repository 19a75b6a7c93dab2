' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.ProgramKey
''' <summary>
''' Dialog that picks the send mode and the target model (mono or colour) of a program key, working
''' on the CProgramKey held in EditProgramKey. The constructor runs InitControl, which enables,
''' hides and defaults the send-mode radios from what the device supports. FSelectMode_Load calls
''' ObjectToGUI, which shows the key's values, reapplies SetDefault and, for VLAN detail, the VLAN
''' limits. OK writes both controls back into the same object.
''' </summary>
Public Class FSelectMode

#Region "プロパティ"

    '---------------------------------------------------------------------------
    '　機能：コンストラクタ
    '　引数：なし
    '　戻値：なし
    '---------------------------------------------------------------------------
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, Optional ByVal _IsVLANDetail As Boolean = False)
        ' Stored before InitializeComponent and myInit because InitControl, run from myInit, reads
        ' both the device and myIsHddInstalled when it decides which radios to hide.
        myDeviceInfo = _DeviceInfo
        myIsHddInstalled = _ParameterInfo.IsHddInstalled(_DeviceInfo)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.myInit(_ParameterInfo, _DeviceInfo)
        ' Set only after myInit, so InitControl never sees it; the VLAN limits are applied later
        ' in ObjectToGUI, which reads this flag.
        Me.isVLANDetail = _IsVLANDetail
    End Sub

    '---------------------------------------------------------------------------
    '　機能：初期化処理
    '　引数：_ParameterInfo As CParameterInfo
    '　　　　_DeviceInfo As CDevice
    '　戻値：なし
    '---------------------------------------------------------------------------
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        ' Applies the shared 600x440 dialog style, wiring OK, Cancel, the tooltip and the help
        ' provider to the plugin's help folder; the trailing flags are passed as they stand.
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        ' Must follow the assignments above, since InitControl and the methods it calls read
        ' myParameterInfo and myDeviceInfo.
        Me.InitControl()

        ' Attached after InitControl, so a SendModeChanged raised while the initial radios are
        ' checked does not reach ctlSendMode_Changed; SetDefault calls that handler directly
        ' instead.
        AddHandler ctlSendMode.SendModeChanged, AddressOf ctlSendMode_Changed
    End Sub

#End Region

#Region "  変数  "

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV719.CDevice

    Private myMessageBox As Library.CMessageBox

    '---------------------------------------------------------------------------
    '　初期表示情報
    '---------------------------------------------------------------------------
    Private myEditProgramKey As DataObjectV719.Device.Address.CProgramKey

    ''' <summary>
    ''' True when the dialog edits a VLAN-targeted key; ObjectToGUI then narrows the choices to
    ''' Email or SMB.
    ''' </summary>
    Private isVLANDetail As Boolean
    'AddressInfoに表示するデバイスのHDD搭載情報を保持する
    Private myIsHddInstalled As Boolean

#End Region

#Region "  プロパティ  "

    '---------------------------------------------------------------------------
    '　機能：編集アドレス情報
    '---------------------------------------------------------------------------
    Public Property EditProgramKey() As DataObjectV719.Device.Address.CProgramKey
        Get
            ' btnOK_Click passes this same field to GUIToObject, so the caller reads the edited
            ' mode and model back through this property.
            Return myEditProgramKey
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CProgramKey)
            ' Must be set before the form loads: ObjectToGUI reads SendConfiguration and
            ' FaxConfiguration of this object without a null check.
            myEditProgramKey = Value
        End Set
    End Property

#End Region

    '---------------------------------------------------------------------------
    '　機能：オブジェクトをGUI変換する
    '　引数：なし
    '　戻値：なし
    '---------------------------------------------------------------------------
    Private Sub ObjectToGUI()

        ctlSendMode.ObjectToGUI(EditProgramKey.SendConfiguration.AddressInfo.SendMode)
        ctlTargetModel.ObjectToGUI(EditProgramKey.FaxConfiguration.NetworkFaxMode.Model)

        ' Runs after the stored values are shown, so the radio it checks (fax, SIP fax, IP-address
        ' fax, Ifax or speed dial, by order of support) is the one left selected; the VLAN limits
        ' run after it and override both.
        Me.SetDefault()

        'VLAN適用対象の場合に制限をかける。
        If isVLANDetail Then
            SetControlDisableForVLAN()
        End If
    End Sub

    '---------------------------------------------------------------------------
    '　機能：GUIをオブジェクト変換する
    '　引数：なし
    '　戻値：なし
    '---------------------------------------------------------------------------
    Private Sub GUIToObject(ByRef objEditProgramKey As DataObjectV719.Device.Address.CProgramKey)

        ' Copies the two control values back into the passed key, which btnOK_Click passes as
        ' myEditProgramKey itself.
        ctlSendMode.GUIToObject(objEditProgramKey.SendConfiguration.AddressInfo.SendMode)
        ctlTargetModel.GUIToObject(objEditProgramKey.FaxConfiguration.NetworkFaxMode.Model)
    End Sub

    '---------------------------------------------------------------------------
    '　機能：GUIに初期値を設定する
    '　引数：なし
    '　戻値：なし
    '---------------------------------------------------------------------------
    Private Sub InitControl()

        ctlSendMode.InitControl(ToolTip1)
        ctlTargetModel.InitControl(ToolTip1)

        ' Enable states are set first so SetDefault works on them; the visibility rules below only
        ' hide radios and change neither enable state nor selection.
        Me.ctlSendMode_SetEnable()
        Me.SetDefault()

        ' The SIP fax radio stays visible only when IsSparrowDevice or IsSparrowBKDevice holds;
        ' every other device hides it.
        If (Me.myDeviceInfo.IsSparrowDevice()) OrElse (Me.myDeviceInfo.IsSparrowBKDevice()) Then
            'SipFaxデフォルト対策不要
        Else
            ctlSendMode.rdoSipFax_Acs.Visible = False
        End If

        ' Market-area case: IsOthersMarketArea2 with IsFalconBK3Device or IsFalcon3Device, or
        ' IsOthersChinaMarketArea2 with IsFalcon25And3Device. These devices lose the plain fax
        ' radio and, within this case only, the further radios checked below.
        If (Me.myDeviceInfo.IsOthersMarketArea2() AndAlso (Me.myDeviceInfo.IsFalconBK3Device() OrElse Me.myDeviceInfo.IsFalcon3Device())) OrElse _
           (Me.myDeviceInfo.IsOthersChinaMarketArea2() AndAlso Me.myDeviceInfo.IsFalcon25And3Device()) Then
            ctlSendMode.rdoFax_Acs.Visible = False

            If (Me.myDeviceInfo.IsSparrowDevice()) OrElse (Me.myDeviceInfo.IsSparrowBKDevice()) Then
                ' Reached only inside the market-area case, so IP-address fax stays visible for
                ' these Sparrow devices outside it.
                ctlSendMode.rdoIPAddressFax_Acs.Visible = False
            End If

            'Falcon3.0HDD非搭載の場合はIFax送信を非表示とする
            If myIsHddInstalled = True Then
                'no process
            Else
                ' Ifax is hidden under the market-area case when no HDD is installed, using the
                ' flag captured in the constructor.
                ctlSendMode.rdoIfax_Acs.Visible = False
            End If

            'IP Fax Send
            If (Me.myDeviceInfo.IsSparrow_2_AIO_Device() OrElse _
                Me.myDeviceInfo.IsDenebDevice() OrElse _
                Me.myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() _
                ) Then
                ' Hidden only inside the market-area case; ctlSendMode_SetEnable separately
                ' enables or disables IP fax T38 from IsSupportIPFaxT38 for every device.
                Me.ctlSendMode.rdoIPFaxT38_Acs.Visible = False
            End If
        End If

    End Sub

#Region "  イベント処理 [ プロパティ ]   "

    '******************************************************************
    '機能 : ロード
    '
    '返り値: なし
    '
    '引数 :なし
    '
    '機能説明 : ロード
    '
    '備考 : なし
    '******************************************************************
    Private Sub FSelectMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Fills the controls from EditProgramKey, so that property has to be set before the form
        ' loads.
        Me.ObjectToGUI()
    End Sub

    '******************************************************************
    '機能 : キー押下
    '
    '返り値: なし
    '
    '引数 :
    '　　　sender    As Object
    '　　　e         As KeyEventArgs
    '
    '機能説明 : キー押下
    '
    '備考 : なし
    '******************************************************************
    Private Sub FSelectMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If ((e.Alt = True) AndAlso (e.KeyCode = Keys.F4)) Then
            ' Routes Alt+F4 through the Cancel button so closing by keyboard gives the same Cancel
            ' result as the button.
            btnCancel.PerformClick()
        End If
    End Sub


#End Region

#Region "  イベント処理 [ ボタン ]   "

    '******************************************************************
    '機能 : OKボタン押下
    '
    '返り値: なし
    '
    '引数 :
    '　　　sender    As Object
    '　　　e         As EventArgs
    '
    '機能説明 : OKボタン押下
    '
    '備考 : なし
    '******************************************************************
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Writes the chosen send mode and target model into the edited key first, so
        ' SetDefaultValue_ScanFax runs on a key that already holds them.
        Me.GUIToObject(myEditProgramKey)

        'ScanとFaxのデフォルト値を設定する
        Utility.CProgramKey.SetDefaultValue_ScanFax(myEditProgramKey, myDeviceInfo.IsA4Device)

        ' Setting DialogResult on a modal form closes it; the caller then finds the changes in
        ' EditProgramKey.
        Me.DialogResult = DialogResult.OK
    End Sub

    '******************************************************************
    '機能 : キャンセルボタン押下
    '
    '返り値: なし
    '
    '引数 :
    '　　　sender    As Object
    '　　　e         As EventArgs
    '
    '機能説明 : キャンセルボタン押下
    '
    '備考 : なし
    '******************************************************************
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The key is left as it was, since only btnOK_Click calls GUIToObject.
        Me.DialogResult = DialogResult.Cancel
    End Sub

#End Region

    ''' <summary>
    ''' Picks the initial send mode by priority: fax, then SIP fax (Sparrow devices only), then
    ''' IP-address fax, then Ifax, and speed dial when none is supported. For example, a device
    ''' without fax but with IP-address fax gets that radio checked, and ctlSendMode_Changed then
    ''' enables both mono and colour.
    ''' </summary>
    Private Sub SetDefault()
        If (Me.myParameterInfo.IsSupportFax(Me.myDeviceInfo, "")) Then
            ' The fax branch sets the target model itself, matching what ctlSendMode_Changed does
            ' for non-IP modes: colour disabled, mono checked and locked.
            Me.ctlSendMode.rdoFax_Acs.Checked = True
            Me.ctlTargetModel.ColorEnabled = False
            Me.ctlTargetModel.rdoMono_Acs.Checked = True
            Me.ctlTargetModel.MonoEnabled = False
            Exit Sub
        End If

        If (Me.myDeviceInfo.IsSparrowDevice OrElse Me.myDeviceInfo.IsSparrowBKDevice) Then
            If Me.myParameterInfo.IsSupportSipFax(myDeviceInfo) Then
                Me.ctlSendMode.rdoSipFax_Acs.Checked = True
                Me.ctlSendMode_Changed(DataObjectV719.Device.Common.CEnumDefine.SendModeType.IPFAX_SIP)
                Exit Sub
            End If
        End If

        If (Me.myParameterInfo.IsSupportIPAddressFax(Me.myDeviceInfo)) Then
            Me.ctlSendMode.rdoIPAddressFax_Acs.Checked = True
            Me.ctlSendMode_Changed(DataObjectV719.Device.Common.CEnumDefine.SendModeType.IPADDRESSFAX)
            Exit Sub
        End If

        If (Me.myParameterInfo.IsSupportIfax(Me.myDeviceInfo)) Then
            Me.ctlSendMode.rdoIfax_Acs.Checked = True
            Me.ctlSendMode_Changed(DataObjectV719.Device.Common.CEnumDefine.SendModeType.IFAX)
            Exit Sub
        End If

        ' Fallback when no fax-type mode is supported; speed dial support is not checked here.
        Me.ctlSendMode.rdoSpeedDial_Acs.Checked = True
        Me.ctlSendMode_Changed(DataObjectV719.Device.Common.CEnumDefine.SendModeType.SPEEDDIAL)
    End Sub

    '******************************************************************
    '機能 : 送信タイプ分類の項目をEnable、Disableにする
    '
    '機能説明 : 送信タイプ分類の項目をEnable、Disableにする
    '******************************************************************
    Private Sub ctlSendMode_SetEnable()

        ' Only disables modes the device lacks; Email, FTP and SMB are not touched here, while
        ' WebDAV and IP fax T38 below are set both ways.
        If (Not Me.myParameterInfo.IsSupportFax(Me.myDeviceInfo, "")) Then
            Me.ctlSendMode.FaxEnabled = False
        End If

        If (Not Me.myParameterInfo.IsHddInstalled(Me.myDeviceInfo)) Then
            Me.ctlSendMode.BoxEnabled = False
        End If

        If (Not Me.myParameterInfo.IsSupportIPAddressFax(Me.myDeviceInfo)) Then
            Me.ctlSendMode.IPAddressFaxEnabled = False
        End If

        ' SIP fax support is checked only for Sparrow devices; on others SipFaxEnabled keeps the
        ' control's default and InitControl hides the radio.
        If (Me.myDeviceInfo.IsSparrowDevice OrElse Me.myDeviceInfo.IsSparrowBKDevice) Then
            If (Not Me.myParameterInfo.IsSupportSipFax(Me.myDeviceInfo)) Then
                Me.ctlSendMode.SipFaxEnabled = False
            End If
        End If

        If (Not Me.myParameterInfo.IsSupportIfax(Me.myDeviceInfo)) Then
            Me.ctlSendMode.IfaxEnabled = False
        End If

        Me.ctlSendMode.WebDavEnabled = myParameterInfo.IsSupportWebDAV(Me.myDeviceInfo)

        Me.ctlSendMode.IPFaxT38Enabled = myParameterInfo.IsSupportIPFaxT38(Me.myDeviceInfo)

    End Sub

    '******************************************************************
    '機能 : 送信タイプが選択されたらカラーモノクロのEnable、Disableを決定する
    '
    '機能説明 : 送信タイプが選択されたらカラーモノクロのEnable、Disableを決定する
    '******************************************************************
    Private Sub ctlSendMode_Changed(ByVal SendModeType As DataObjectV719.Device.Common.CEnumDefine.SendModeType)
        ' FAX以外が選択された場合
        If SendModeType = DataObjectV719.Device.Common.CEnumDefine.SendModeType.IPADDRESSFAX OrElse SendModeType = DataObjectV719.Device.Common.CEnumDefine.SendModeType.IPFAX_SIP Then
            ' IP-Address  or SIP-Fax を送信先タイプに設定した場合、フルカラーが選択できるか
            If (Me.myParameterInfo.IsSupportIPAddressFax(Me.myDeviceInfo) OrElse Me.myParameterInfo.IsSupportSipFax(Me.myDeviceInfo)) Then
                ' For IP-address or SIP fax, both mono and colour become selectable when the
                ' device supports either mode, keeping the current model selection; if neither is
                ' supported the target model controls are left as they were.
                Me.ctlTargetModel.MonoEnabled = True
                Me.ctlTargetModel.ColorEnabled = True
            End If
        Else
            ' Eメール、スモール、Fax、Box、ファクスボックス、Ifax の場合、フルカラーを非表示
            Me.ctlTargetModel.ColorEnabled = False
            ' For every other mode colour is disabled, mono is checked and then locked, so mono
            ' stays selected.
            Me.ctlTargetModel.rdoMono_Acs.Checked = True
            Me.ctlTargetModel.MonoEnabled = False
        End If
    End Sub

    '******************************************************************
    '機能 : ヘルプボタン押下
    '
    '返り値: なし
    '
    '引数 :
    '　　　sender    As Object
    '　　　e         As EventArgs
    '
    '機能説明 : ヘルプボタン押下
    '
    '備考 : なし
    '******************************************************************
    Private Sub lnkHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Errors while showing help are caught and ignored, so a help failure does not disturb
            ' the dialog.
            Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
        Catch

        End Try
    End Sub


    'VLAN対応の制限
    Public Sub SetControlDisableForVLAN()
        ' Email and SMB are enabled exactly when the device supports them.
        If myParameterInfo.IsSupportEmail(Me.myDeviceInfo) Then
            ctlSendMode.EmailEnabled = True
        Else
            ctlSendMode.EmailEnabled = False
        End If

        If myParameterInfo.IsSupportSmb(Me.myDeviceInfo, "") Then
            ctlSendMode.SmbEnabled = True
        Else
            ctlSendMode.SmbEnabled = False
        End If

        ' Email is selected when supported, otherwise SMB; if neither is supported the existing
        ' selection stays, though its mode is disabled below.
        If myParameterInfo.IsSupportEmail(Me.myDeviceInfo) Then
            ctlSendMode.rdoEmail_Acs.Checked = True
        ElseIf myParameterInfo.IsSupportSmb(Me.myDeviceInfo, "") Then
            ctlSendMode.rdoSmb_Acs.Checked = True
        End If

        ' Every other send mode is disabled regardless of support and the target model group is
        ' hidden, leaving Email and SMB as the only choices.
        ctlSendMode.FaxEnabled = False
        ctlSendMode.FtpEnabled = False
        ctlSendMode.IPAddressFaxEnabled = False
        ctlSendMode.SipFaxEnabled = False
        ctlSendMode.IfaxEnabled = False
        ctlSendMode.BoxEnabled = False
        ctlSendMode.BoxFaxEnabled = False
        ctlSendMode.WebDavEnabled = False
        ctlSendMode.IPFaxT38Enabled = False
        grpTargetModel.Visible = False
    End Sub
End Class
End Namespace
