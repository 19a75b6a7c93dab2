' Lets an administrator view and edit a device's fax settings as a list of setting rows; selecting
' a row hides every editor control and shows the one for that setting. Construction builds the
' CControl helper and docks every editor. MfpAdminSetting_Load then calls ObjectToGUI, which fills
' the editors from m_DeviceInfo, builds the rows that apply to the device's fax area and model,
' and attaches the change handlers last. Each editor's DataChanged goes to
' CControl.DataChengedProcess with that editor's setting type, and the sender-related editors also
' rebuild or redraw the sender list. GUIToObject copies the editors back into an admin-setting
' object, using the same guards that decided which rows were built.
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV751

Namespace GUI.MdiChild.AdminSetting
    Public Class MfpFaxSetting
        Inherits AbstractMfpView

#Region "宣言(MFPユーザー設定(管理者))"
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Shared helper that drives the setting list view and the detail panels. myInit builds it
        ''' over lstSetting and the DeviceDataB02 admin settings, and every change notification and
        ''' ReviewSubItem goes through it.
        ''' </summary>
        Private myControl As Common.CControl
        ''' <summary>
        ''' Holds the setting type for each list row and is passed to every CreateViewSubItem call
        ''' in InitForm. lstSetting_SelectedIndexChanged reads it by the selected row index, so its
        ''' order has to match the order in which rows are added.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting

        ''' <summary>
        ''' These are local area codes that only InitForm compares, against the result of
        ''' GetMyFaxMarketArea. They are not the FaxMarketAreaType enum values, so a new area needs
        ''' both a constant here and a case in GetMyFaxMarketArea.
        ''' </summary>
        Private Const DEF_FaxArea_NZ As Integer = 5            ' Faxマーケットエリア：ニュージーランド/オーストラリア
        Private Const DEF_FaxArea_US As Integer = 3            ' Faxマーケットエリア：米州
        Private Const DEF_FaxArea_HK As Integer = 4            ' Faxマーケットエリア：香港
        Private Const DEF_FaxArea_JP As Integer = 1            ' Faxマーケットエリア：日本 
        Private Const DEF_FaxArea_TW As Integer = 2            ' Faxマーケットエリア：台湾
        Private Const DEF_FaxArea_Others As Integer = 0        ' Faxマーケットエリア：その他

#End Region

#Region " Windows フォーム デザイナで必要です。 "

        ''' <summary>
        ''' The order matters: the base constructor runs first, then InitializeComponent creates the
        ''' designer controls, and only then can myInit hand lstSetting, ToolTip1 and the title
        ''' labels to its helpers.
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As v4.DataObjectV751.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            '  この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()

        End Sub

#End Region

#Region "初期化"

        '------------------------------------------------------------------------------
        ' 機能：初期表示時のデータ作成処理
        '------------------------------------------------------------------------------
        Private Sub myInit()
            ' メッセージボックスオブジェクトの作成
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

            ' コントロール操作用オブジェクトの作成
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

            ' パネルにタイトルを格納
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            ' The title labels are prepared before CControl.InitControl builds the titles and
            ' controls for the fax root node. The list view is initialised last, after
            ' AllInitialize has docked every editor; 22 and False are passed as they stand.
            UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            ' 全てのタイトルとコントロール変数を格納したリストの作成
            myControl.InitControl(CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxRootType, m_ParameterInfo, m_DeviceInfo)

            ' コントロールの初期化
            AllInitialize()

            ' リストの初期化
            myControl.InitListView(22, False)

        End Sub

        '------------------------------------------------------------------------------
        ' 機能：Formの初期化
        '------------------------------------------------------------------------------
        Private Sub InitForm()

            ' Rows are added between BeginUpdateListView and EndUpdateListView in a fixed order,
            ' and myTypeList goes with each call. The selection handler finds an editor by row
            ' index, so inserting, removing or moving a row here changes which editor every later
            ' row opens. Which optional rows appear depends on the area code, the device model
            ' flags and the fax line settings.
            Dim isMonoMachine As Boolean = m_DeviceInfo.IsMonoMachine

            ' マーケットエリア毎にFAXの表示項目を分類する
            Dim myFaxArea As Integer = GetMyFaxMarketArea()

            ' 設定一覧を表示する　（ここだけ初期化時と呼び出し元で異なる為、直接コントロール操作）
            myControl.BeginUpdateListView()

            ' 設定可能なコントロールをリストに追加
            myControl.CreateViewSubItem("ColumnName_AdminFaxID", Common.CConst.TypeAdminSetting.ctlFaxID, myTypeList)
            ' The fax sender has two rows: the sender list editor and the default-name chooser.
            ' ctlFaxIdNameList_DataChanged refills the chooser's choices from the sender list, and
            ' SetControlEnable enables it.
            myControl.CreateViewSubItem("ColumnName_AdminFaxSender", Common.CConst.TypeAdminSetting.ctlFaxIdNameList, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminFaxSenderSetting", Common.CConst.TypeAdminSetting.ctlFaxIdName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminTtiInfo", Common.CConst.TypeAdminSetting.ctlTtiInfo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_TTIFontHeight", Common.CConst.TypeAdminSetting.ctlTTIFontHeight, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminRtiInfo", Common.CConst.TypeAdminSetting.ctlRtiInfo, myTypeList)
            ' This row is shown for every area code except US (3) and Hong Kong (4). For example,
            ' Japan (1), Taiwan (2) and others (0) all get it.
            If myFaxArea <> DEF_FaxArea_HK AndAlso myFaxArea <> DEF_FaxArea_US Then
                myControl.CreateViewSubItem("ColumnName_PrintReceiversName", Common.CConst.TypeAdminSetting.ctlPrintReceiversName, myTypeList)
            End If
            ' From here on, rows without a guard appear for every area and model; only the guarded
            ' rows vary.
            myControl.CreateViewSubItem("ColumnName_AdminDialType", Common.CConst.TypeAdminSetting.ctlDialType, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminReceiveType", Common.CConst.TypeAdminSetting.ctlReceiveType, myTypeList)
            If myFaxArea = DEF_FaxArea_NZ Then
                myControl.CreateViewSubItem("ColumnName_RingPattern", Common.CConst.TypeAdminSetting.ctlRingPattern, myTypeList)
            End If
            ' V751 device data names no signal detection mode (004 lists only the one of these two it
            ' names), so both are listed.
            myControl.CreateViewSubItem("ColumnName_AdminNumberOfReceive", Common.CConst.TypeAdminSetting.ctlNumberOfReceive, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminTimeOfReceive", Common.CConst.TypeAdminSetting.ctlTimeOfReceive, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminNumberOfRedial", Common.CConst.TypeAdminSetting.ctlNumberOfRedial, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminIntervalOfRedial", Common.CConst.TypeAdminSetting.ctlIntervalOfRedial, myTypeList)
            ' Worked case: Japan (1) adds this row plus the answering-device and
            ' external-phone-separation rows below; Taiwan (2) adds only this row; others (0) add
            ' none of the three.
            If myFaxArea = DEF_FaxArea_JP OrElse myFaxArea = DEF_FaxArea_TW Then
                myControl.CreateViewSubItem("ColumnName_AdminAutoCircuitChange", Common.CConst.TypeAdminSetting.ctlAutoCircuitChange, myTypeList)
            End If
            If myFaxArea = DEF_FaxArea_JP Then
                myControl.CreateViewSubItem("ColumnName_AdminAnsweringDevice", Common.CConst.TypeAdminSetting.ctlAnsweringDevice, myTypeList)
            End If
            myControl.CreateViewSubItem("ColumnName_AdminSoundEnable", Common.CConst.TypeAdminSetting.ctlSoundEnable, myTypeList)
            ' The volume row uses ctlSoundVolumeSR, which carries both send and receive volumes.
            ' ctlSoundVolume has no row in this list.
            myControl.CreateViewSubItem("ColumnName_AdminSoundVolumeSR", Common.CConst.TypeAdminSetting.ctlSoundVolumeSR, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminManualReceptionV34", Common.CConst.TypeAdminSetting.ctlManualReceptionV34, myTypeList)

            ' #239 ポーズ時間はDeneb機には適用しない＆Deneb検索関連
            If Not m_DeviceInfo.IsDenebDevice Then
                ' Deneb devices get no pause-time row. ObjectToGUI and GUIToObject skip
                ' ctlPausetime under the same test, so on those devices the stored pause time is
                ' neither shown nor written.
                myControl.CreateViewSubItem("ColumnName_AdminPausetime", Common.CConst.TypeAdminSetting.ctlPausetime, myTypeList)
            End If

            ' #283: VoIP情報は表示しない
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsVoIPSettingEnable AndAlso _
                        Not m_DeviceInfo.IsHeliosRENNEVO_Chinese_Device Then
                ' The same two-part VoIP test is repeated in ObjectToGUI and GUIToObject. All
                ' three must change together, or the editor could be filled or read while its row
                ' is absent.
                myControl.CreateViewSubItem("ColumnName_AdminVoIPSetting", Common.CConst.TypeAdminSetting.ctlVoIPSetting, myTypeList)
            End If

            ' External phone separation is listed only for Japan (1), like the answering-device
            ' row.
            If myFaxArea = DEF_FaxArea_JP Then
                myControl.CreateViewSubItem("ColumnName_ExternalPhoneSeparation", Common.CConst.TypeAdminSetting.ctlExternalPhoneSeparation, myTypeList)
            End If

            If ((m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd And _
           (Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly"))) OrElse _
           (m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd And _
           (Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly"))) OrElse _
           (m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th And _
           (Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly")))) Then
                myControl.CreateViewSubItem("ColumnName_FaxSendCircuitSetting", Common.CConst.TypeAdminSetting.ctlFaxSendCircuitSetting, myTypeList)
            End If

            ' 設定一覧の更新状態終了
            myControl.EndUpdateListView()
        End Sub

#End Region

#Region "閉じる時は忘れずに"

        '------------------------------------------------------------------------------
        ' 機能：デバイス情報オブジェクト⇒GUI変換処理
        '------------------------------------------------------------------------------
        Private Sub ObjectToGUI()

            '#231 bug's id: 1940
            ctlFaxID.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxID.ID)
            ' Each editor is filled from m_DeviceInfo.DeviceData, including editors InitForm may
            ' leave without a row, such as the Japan-only ones and the ring pattern. Only pause
            ' time and VoIP are guarded, by the same tests InitForm uses for their rows.
            ctlFaxIdNameList.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender, m_DeviceInfo)
            ctlFaxIdName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.DefaultVal)
            ctlTtiInfo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Information.Tti)
            ctlTTIFontHeight.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Information.FontHeight)
            ctlRtiInfo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Information.Rti)
            ctlPrintReceiversName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Information.IsPrintReceiversName)
            ctlDialType.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.DialType)
            ctlReceiveType.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.ReceiveType)
            ctlNumberOfReceive.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReceive)
            ctlTimeOfReceive.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.TimeOfReceive)
            ctlNumberOfRedial.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReDial)
            ctlIntervalOfRedial.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IntervalOfReDial)

            ' This one editor takes three stored values: IsAutoCircuitChange, OuterTelephone and
            ' IsTelFaxVoiceCheck. GUIToObject reads the same three back, two of them through
            ' locals.
            ctlAutoCircuitChange.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAutoCircuitChange, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsTelFaxVoiceCheck)
            ctlAnsweringDevice.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAnsweringDevice)
            ctlSoundEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.IsEnable)
            ' Send and receive volumes share one editor, and GUIToObject reads them back in the
            ' same order.
            ctlSoundVolumeSR.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.SendVolume, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.ReceiveVolume)
            ctlManualReceptionV34.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsManualReceptionV34)
            If Not m_DeviceInfo.IsDenebDevice Then
                ctlPausetime.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.Pausetime)
            End If
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsVoIPSettingEnable AndAlso _
                        Not m_DeviceInfo.IsHeliosRENNEVO_Chinese_Device Then
                ctlVoIPSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.VoIPSetting)
            End If
            ctlExternalPhoneSeparation.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsExternalPhoneSeparation)
            ctlFaxSendCircuitSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSendCircuitSetting)
            ' After the last SetData, the rows are built, the chooser's enabled state is set, one
            ' change notification for the sender list is raised, and only then are the handlers
            ' attached. None of these loading steps reach the per-control handlers.
            ctlRingPattern.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.RingPattern)

            ' リストボックスの書き換え
            InitForm()

            ' コントロール画面の書き連え
            SetControlEnable()

            ' リストボックス初期表示時のイベント発生
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxIdNameList, m_ParameterInfo, m_DeviceInfo)

            ' リストボックス操作時のイベントセット
            AddHandlerProcess()
        End Sub

        '------------------------------------------------------------------------------
        ' 機能：GUI⇒デバイス情報オブジェクト変換処理
        ' 引数：objDeviceAdminSetting [I/O]  デバイス情報オブジェクト（管理者設定）
        '------------------------------------------------------------------------------
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As Device.CDeviceAdminSetting)
            ' Copies every editor into the given object, mirroring ObjectToGUI. Boolean editors
            ' return their value; the others take their target as an argument. The two flags are
            ' copied to locals before any editor writes, handed to ctlAutoCircuitChange.GetData,
            ' and stored back only after every other field.
            Dim telFaxSetting As Boolean = objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAutoCircuitChange
            Dim telFaxVoice As Boolean = objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsTelFaxVoiceCheck

            ctlFaxID.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FaxID.ID)
            ' The sender list is read before the default name, so if the list editor also writes
            ' DefaultVal, the chooser's value is the one kept.
            ctlFaxIdNameList.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FaxSender)
            ctlFaxIdName.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.DefaultVal)
            ctlTtiInfo.GetData(objDeviceAdminSetting.PermanentSetting.Fax.Information.Tti)
            ctlTTIFontHeight.GetData(objDeviceAdminSetting.PermanentSetting.Fax.Information.FontHeight)
            ctlRtiInfo.GetData(objDeviceAdminSetting.PermanentSetting.Fax.Information.Rti)
            objDeviceAdminSetting.PermanentSetting.Fax.Information.IsPrintReceiversName = ctlPrintReceiversName.GetData
            ctlDialType.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.DialType)
            ctlReceiveType.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.ReceiveType)
            ctlNumberOfReceive.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReceive)
            ctlTimeOfReceive.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.TimeOfReceive)
            ctlNumberOfRedial.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReDial)
            ctlIntervalOfRedial.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IntervalOfReDial)
            ' OuterTelephone goes straight to the object, while the two flags go through the
            ' locals captured at the top.
            ctlAutoCircuitChange.GetData(telFaxSetting, objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone, telFaxVoice)
            objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAnsweringDevice = ctlAnsweringDevice.GetData
            objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.IsEnable = ctlSoundEnable.GetData
            ctlSoundVolumeSR.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.SendVolume, objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.ReceiveVolume)
            objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsManualReceptionV34 = ctlManualReceptionV34.GetData
            ' These are the same guards as in InitForm and ObjectToGUI; when a guard fails, the
            ' object's pause time or VoIP setting is left untouched. The VoIP test reads
            ' m_DeviceInfo, not the object passed in.
            If Not m_DeviceInfo.IsDenebDevice Then
                ctlPausetime.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.Pausetime)
            End If
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsVoIPSettingEnable AndAlso _
                        Not m_DeviceInfo.IsHeliosRENNEVO_Chinese_Device Then
                ctlVoIPSetting.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.VoIPSetting)
            End If
            objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsExternalPhoneSeparation = ctlExternalPhoneSeparation.GetData
            ctlFaxSendCircuitSetting.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FaxSendCircuitSetting)
            ctlRingPattern.GetData(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.RingPattern)

            ' These are written after every other editor, so the two fields end up holding the
            ' locals' final values.
            objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAutoCircuitChange = telFaxSetting
            objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsTelFaxVoiceCheck = telFaxVoice
        End Sub

        ''' <summary>
        ''' Runs when the selected row changes. With nothing selected, as can happen while the
        ''' selection moves between rows, nothing changes. Otherwise every editor is hidden, and
        ''' CControl shows the panel for the first selected row's type, found in myTypeList by row
        ''' index.
        ''' </summary>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            If lstSetting.SelectedIndices.Count > 0 Then

                ' すべてのコントロールを非表示
                AllOff()

                ' 選択項目のコントロールを表示する
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices.Item(0)))
            End If
        End Sub

        '------------------------------------------------------------------------------
        ' 機能：すべてのコントロールを非表示にする
        '------------------------------------------------------------------------------
        Private Sub AllOff()
            ' Hides every editor on the page, including ctlSoundVolume, ctlReceivePrintPermission
            ' and ctlSenderInfoApportion, which InitForm never lists. A new editor must be added
            ' here, or it could stay visible under the next one shown.
            ctlFaxID.Visible = False
            ctlFaxIdNameList.Visible = False
            ctlFaxIdName.Visible = False
            ctlTtiInfo.Visible = False
            ctlTTIFontHeight.Visible = False
            ctlRtiInfo.Visible = False
            ctlPrintReceiversName.Visible = False
            ctlDialType.Visible = False
            ctlReceiveType.Visible = False
            ctlNumberOfReceive.Visible = False
            ctlTimeOfReceive.Visible = False
            ctlNumberOfRedial.Visible = False
            ctlIntervalOfRedial.Visible = False
            ctlAutoCircuitChange.Visible = False
            ctlAnsweringDevice.Visible = False
            ctlSoundEnable.Visible = False
            ctlSoundVolume.Visible = False
            ctlSoundVolumeSR.Visible = False
            ctlManualReceptionV34.Visible = False
            ctlPausetime.Visible = False
            ctlVoIPSetting.Visible = False
            ctlExternalPhoneSeparation.Visible = False
            ctlReceivePrintPermission.Visible = False
            ctlSenderInfoApportion.Visible = False
            ctlFaxSendCircuitSetting.Visible = False
            ctlRingPattern.Visible = False
        End Sub

        '------------------------------------------------------------------------------
        ' 機能：コントロールの初期化
        '------------------------------------------------------------------------------
        Private Sub AllInitialize()
            ' Every editor fills its parent, so whichever one is made visible takes the whole
            ' space. AllOff and AddHandlerProcess cover this same set of editors.
            ctlFaxID.Dock = DockStyle.Fill
            ctlFaxIdNameList.Dock = DockStyle.Fill
            ctlFaxIdName.Dock = DockStyle.Fill
            ctlTtiInfo.Dock = DockStyle.Fill
            ctlTTIFontHeight.Dock = DockStyle.Fill
            ctlRtiInfo.Dock = DockStyle.Fill
            ctlPrintReceiversName.Dock = DockStyle.Fill
            ctlDialType.Dock = DockStyle.Fill
            ctlReceiveType.Dock = DockStyle.Fill
            ctlNumberOfReceive.Dock = DockStyle.Fill
            ctlTimeOfReceive.Dock = DockStyle.Fill
            ctlNumberOfRedial.Dock = DockStyle.Fill
            ctlIntervalOfRedial.Dock = DockStyle.Fill
            ctlAutoCircuitChange.Dock = DockStyle.Fill
            ctlAnsweringDevice.Dock = DockStyle.Fill
            ctlSoundEnable.Dock = DockStyle.Fill
            ctlSoundVolume.Dock = DockStyle.Fill
            ctlSoundVolumeSR.Dock = DockStyle.Fill
            ctlManualReceptionV34.Dock = DockStyle.Fill
            ctlPausetime.Dock = DockStyle.Fill
            ctlVoIPSetting.Dock = DockStyle.Fill
            ctlExternalPhoneSeparation.Dock = DockStyle.Fill
            ctlReceivePrintPermission.Dock = DockStyle.Fill
            ctlSenderInfoApportion.Dock = DockStyle.Fill
            ctlFaxSendCircuitSetting.Dock = DockStyle.Fill
            ctlRingPattern.Dock = DockStyle.Fill
        End Sub


        '------------------------------------------------------------------------------
        ' 機能：各コントロールのデータ変更イベントを登録する
        '------------------------------------------------------------------------------
        Private Sub AddHandlerProcess()

            ' Runs at the end of ObjectToGUI, after all loading. AddHandler does not check for an
            ' existing subscription, so calling this a second time would run each handler twice
            ' per change.
            AddHandler ctlFaxID.DataChanged, AddressOf ctlFaxID_DataChanged
            AddHandler ctlFaxIdNameList.DataChanged, AddressOf ctlFaxIdNameList_DataChanged
            AddHandler ctlFaxIdName.DataChanged, AddressOf ctlFaxIdName_DataChanged
            AddHandler ctlTtiInfo.DataChanged, AddressOf ctlTtiInfo_DataChanged
            AddHandler ctlTTIFontHeight.DataChanged, AddressOf ctlTTIFontHeight_DataChanged
            AddHandler ctlRtiInfo.DataChanged, AddressOf ctlRtiInfo_DataChanged
            AddHandler ctlPrintReceiversName.DataChanged, AddressOf ctlPrintReceiversName_DataChanged
            AddHandler ctlDialType.DataChanged, AddressOf ctlDialType_DataChanged
            AddHandler ctlReceiveType.DataChanged, AddressOf ctlReceiveType_DataChanged
            AddHandler ctlNumberOfReceive.DataChanged, AddressOf ctlNumberOfReceive_DataChanged
            AddHandler ctlTimeOfReceive.DataChanged, AddressOf ctlTimeOfReceive_DataChanged
            AddHandler ctlNumberOfRedial.DataChanged, AddressOf ctlNumberOfRedial_DataChanged
            AddHandler ctlIntervalOfRedial.DataChanged, AddressOf ctlIntervalOfRedial_DataChanged
            AddHandler ctlAutoCircuitChange.DataChanged, AddressOf ctlAutoCircuitChange_DataChanged
            AddHandler ctlAnsweringDevice.DataChanged, AddressOf ctlAnsweringDevice_DataChanged
            AddHandler ctlSoundEnable.DataChanged, AddressOf ctlSoundEnable_DataChanged
            AddHandler ctlSoundVolume.DataChanged, AddressOf ctlSoundVolume_DataChanged
            AddHandler ctlSoundVolumeSR.DataChanged, AddressOf ctlSoundVolumeSR_DataChanged
            AddHandler ctlManualReceptionV34.DataChanged, AddressOf ctlManualReceptionV34_DataChanged
            AddHandler ctlPausetime.DataChanged, AddressOf ctlPausetime_DataChanged
            AddHandler ctlVoIPSetting.DataChanged, AddressOf ctlVoIPSetting_DataChanged
            AddHandler ctlExternalPhoneSeparation.DataChanged, AddressOf ctlExternalPhoneSeparation_DataChanged
            AddHandler ctlReceivePrintPermission.DataChanged, AddressOf ctlReceivePrintPermission_DataChanged
            AddHandler ctlSenderInfoApportion.DataChanged, AddressOf ctlSenderInfoApportion_DataChanged
            AddHandler ctlFaxSendCircuitSetting.DataChanged, AddressOf ctlFaxSendCircuitSetting_DataChanged
            AddHandler ctlRingPattern.DataChanged, AddressOf ctlRingPattern_DataChanged
        End Sub

#End Region

#Region "変更通知"

        ''' <summary>
        ''' Each handler below forwards its editor's change to CControl with that editor's setting
        ''' type. Only the sender list, the default sender name and the sender-info apportion
        ''' handlers do more.
        ''' </summary>
        Private Sub ctlFaxID_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxID, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' Rebuilds the default-name chooser from the current sender list, then updates its enabled
        ''' state and notifies CControl. The chooser's own handler is detached meanwhile, so any
        ''' DataChanged the rebuild raises does not reach ctlFaxIdName_DataChanged, which would
        ''' notify again and redraw the sender list.
        ''' </summary>
        Private Sub ctlFaxIdNameList_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' データ変更処理
            RemoveHandler ctlFaxIdName.DataChanged, AddressOf ctlFaxIdName_DataChanged
            ' The choices are read from m_DeviceInfo's FaxSenderInfoList at this moment, not from
            ' the list editor itself.
            ctlFaxIdName.InitControl(Nothing, Utility.CAdmin.GetFaxIdNameItemList(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList), ToolTip1, m_ParameterInfo, Common.CConst.DoDispValueOnSpread.Yes)
            SetControlEnable()
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxIdNameList, m_ParameterInfo, m_DeviceInfo)
            AddHandler ctlFaxIdName.DataChanged, AddressOf ctlFaxIdName_DataChanged
        End Sub

        ''' <summary>
        ''' After notifying CControl, this redraws the sender list view from m_DeviceInfo's fax
        ''' settings through Refrash.
        ''' </summary>
        Private Sub ctlFaxIdName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxIdName, m_ParameterInfo, m_DeviceInfo)
            Refrash()
        End Sub

        Private Sub ctlTtiInfo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlTtiInfo, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlRtiInfo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlRtiInfo, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlPrintReceiversName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrintReceiversName, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlDialType_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlDialType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlReceiveType_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReceiveType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlNumberOfReceive_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlNumberOfReceive, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlTimeOfReceive_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlTimeOfReceive, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlNumberOfRedial_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlNumberOfRedial, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlAutoCircuitChange_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlAutoCircuitChange, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlIntervalOfRedial_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlIntervalOfRedial, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlAnsweringDevice_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlAnsweringDevice, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSoundEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSoundEnable, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSoundVolume_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSoundVolume, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSoundVolumeSR_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSoundVolumeSR, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlManualReceptionV34_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlManualReceptionV34, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlPausetime_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPausetime, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlVoIPSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlVoIPSetting, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlExternalPhoneSeparation_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlExternalPhoneSeparation, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlTTIFontHeight_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlTTIFontHeight, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlReceivePrintPermission_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReceivePrintPermission, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' Like the default-name handler, this redraws the sender list view after notifying
        ''' CControl.
        ''' </summary>
        Private Sub ctlSenderInfoApportion_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSenderInfoApportion, m_ParameterInfo, m_DeviceInfo)
            Refrash()
        End Sub

        Private Sub ctlFaxSendCircuitSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' データ変更処理
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlFaxSendCircuitSetting, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlRingPattern_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlRingPattern, m_ParameterInfo, m_DeviceInfo)

        End Sub

#End Region

#Region "オブジェクトデータ反映＆その他"

        ''' <summary>
        ''' Calls ObjectToGUI, so the editors are filled, the rows built and the handlers attached
        ''' when this runs, not in the constructor.
        ''' </summary>
        Private Sub MfpAdminSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
            ' デバイス情報オブジェクト⇒GUI
            ObjectToGUI()
        End Sub

        ''' <summary>
        ''' Returns CControl's edit flag for the page, passing -1, the same value myInit passed to
        ''' CControl's constructor.
        ''' </summary>
        Public Function ReviewSubItem() As Device.Common.CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function

        ''' <summary>
        ''' Maps the device's fax market area to the local codes: Japan gives 1, Taiwan gives 2, and
        ''' every other area falls through to 0, the default set before the Select.
        ''' </summary>
        Private Function GetMyFaxMarketArea() As Integer
            ' The V751 fax areas name no US, Hong Kong or New Zealand/Australia area.
            Dim myFaxArea As Integer = DEF_FaxArea_Others
            Select Case m_DeviceInfo.WhatIsMyFaxMarketArea
                Case Device.Common.CEnumDefine.FaxMarketAreaType.Japan
                    myFaxArea = DEF_FaxArea_JP
                Case Device.Common.CEnumDefine.FaxMarketAreaType.Taiwan
                    myFaxArea = DEF_FaxArea_TW
            End Select
            Return myFaxArea
        End Function

        ''' <summary>
        ''' Enables the default sender name chooser only when at least one FaxSenderInfoList entry
        ''' has IsEntry set. An empty list, or one with no entries set, leaves it disabled. It runs
        ''' during loading and after each sender list change.
        ''' </summary>
        Private Sub SetControlEnable()
            Dim isExistsFaxSender As Boolean = False
            For Each faxSenderInfo As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                If faxSenderInfo.IsEntry Then
                    isExistsFaxSender = True
                End If
            Next
            ctlFaxIdName.Enabled = isExistsFaxSender
        End Sub
        ''' <summary>
        ''' This is public, so code outside the page can redraw the sender list. It reads
        ''' m_DeviceInfo's fax settings, not the editors.
        ''' </summary>
        Public Sub Refrash()
            ctlFaxIdNameList.DispListView(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)

        End Sub

#End Region

    End Class


End Namespace
