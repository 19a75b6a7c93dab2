' An admin-settings view for three fax send options: the send authorization password with its
' destination-check display, and the two enter-destination-twice switches for sending and for
' registration. Construction builds a CControl around the lstSetting list view and docks the three
' user controls. Load fills the controls from the device data, builds one list row per option and
' only then attaches the DataChanged handlers. Selecting a row hides all three controls and lets
' CControl show the one for that row. The caller collects edits through GUIToObject and reads the
' edit state from ReviewSubItem.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.Fax
    Public Class MfpSendAuth
        Inherits AbstractMfpView

#Region "【 期待する Types値 】"

        Private myMessageBox As Library.CMessageBox

#End Region

#Region "Member"

        ''' <summary>
        ''' Helper that owns the list view and the detail panels; every list, panel and
        ''' change-processing call in this view goes through it.
        ''' </summary>
        Private myControl As CControl
        ''' <summary>Click クリック情報</summary>
        Private myTypeList() As CConst.TypeAdminSetting

#End Region

#Region " コンストラクタ "

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV751.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)

            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            '' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            Call myInit()

        End Sub

#End Region

#Region "myInit メソッド"

        ''' <summary>
        ''' Init メソッド
        ''' </summary>
        Private Sub myInit()

            ' Error dialogs use the title from the parameter info held by the base class.
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

            ' Built after InitializeComponent because it receives lstSetting and the form itself.
            ' The -1 is the same value ReviewSubItem later passes to CControl.
            myControl = New CControl(Me, _
                                     m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                     lstSetting, _
                                     m_ParameterInfo, _
                                     -1)

            Call Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            Call GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
            ' Registers this view under the fax send authorization node type before the list view
            ' columns are set up.
            Call myControl.InitControl(CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType, m_ParameterInfo, m_DeviceInfo)
            ' Docking all three controls to fill lets whichever one CControl makes visible take
            ' the whole detail area.
            Call AllInitialize()

            ' Only the columns are set up here; rows are added later by InitForm when the form
            ' loads.
            Call myControl.InitListView(22, False)      'ファクス送信宛先設定リストのカラム数

        End Sub

        ''' <summary>
        ''' リスト項目の生成
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()

            ' The row additions are bracketed by the begin and end update calls so the list view
            ' is updated as one batch.
            Call myControl.BeginUpdateListView()

            '■■■ 追加項目表示 ■■■
            myControl.CreateViewSubItem("ColumnName_AdminSendAuthPassword", CConst.TypeAdminSetting.ctlAdminSendAuthPassword, myTypeList)
            ' The selection handler indexes myTypeList by the selected row. The order in which
            ' rows are created here therefore has to match the order of entries in myTypeList.
            myControl.CreateViewSubItem("ColumnName_InputTwiceSend", CConst.TypeAdminSetting.ctlInputTwiceSend, myTypeList)
            myControl.CreateViewSubItem("ColumnName_IsInputTwiceRegistration", CConst.TypeAdminSetting.ctlInputTwiceRegistration, myTypeList)

            Call myControl.EndUpdateListView()
        End Sub

#End Region

#Region "ObjectToGUI メソッド"

        ''' <summary>
        ''' ObjectToGUI メソッド
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            '' 送信承認パスワード
            ctlAdminSendAuthPassword.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsDisplayDestinationCheck, _
                                             m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.IsEnable)

            '' 宛先2度入力機能（送信）
            ctlInputTwiceSend.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend)

            '' 宛先2度入力機能（登録）
            ctlInputTwiceRegistration.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration)

            ' Runs after the three SetData calls and before the handlers are attached, so filling
            ' the controls does not reach DataChengedProcess.
            Call InitForm()

            '追加項目の内容をリストビューに反映
            AddHandlerProcess()
        End Sub

#End Region

#Region "GUIToObject メソッド"

        ''' <summary>
        ''' GUIToObject メソッド
        ''' </summary>
        ''' <param name="objDeviceAdminSetting">設定情報</param>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)

            '' 送信承認パスワード
            Dim setDestCheck = objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsDisplayDestinationCheck
            ' The current flags are copied into locals, passed to GetData together with the
            ' password property, and then assigned back. The object ends up with whatever the
            ' locals hold after GetData returns.
            Dim setAuthPassEnable = objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.IsEnable
            ctlAdminSendAuthPassword.GetData(setDestCheck, setAuthPassEnable, objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.Password)
            objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsDisplayDestinationCheck = setDestCheck
            objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.IsEnable = setAuthPassEnable

            '' 宛先2度入力機能（送信）
            objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend = ctlInputTwiceSend.GetData()

            '' 宛先2度入力機能（登録）
            objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration = ctlInputTwiceRegistration.GetData()
        End Sub

#End Region

#Region "＜共通処理＞"

#Region "ListView関連"

#Region "lstSetting_SelectedIndexChanged メソッド"

        ''' <summary>
        ''' SelectedIndexChanged イベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' The event also fires when the selection is cleared. That case is skipped, so
            ' SelectedIndices(0) is never read from an empty collection and the visible panel
            ' stays as it was.
            If lstSetting.SelectedIndices.Count > 0 Then
                Call AllOff()
                ' Only the first selected row counts. Its index picks the setting type whose panel
                ' CControl shows after AllOff has hidden the others.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>
        ''' 非表示処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()
            ctlAdminSendAuthPassword.Visible = False
            ctlInputTwiceSend.Visible = False
            ctlInputTwiceRegistration.Visible = False
        End Sub

        ''' <summary>
        ''' 初期表示処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()
            ctlAdminSendAuthPassword.Dock = DockStyle.Fill
            ctlInputTwiceSend.Dock = DockStyle.Fill
            ctlInputTwiceRegistration.Dock = DockStyle.Fill

        End Sub

#End Region

#End Region

#End Region

#Region "UserControl関連"

#Region "UserControl イベント追加"

        ''' <summary>
        ''' UserControl イベント追加
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()
            ' Each call adds one more subscription per control; here it runs from ObjectToGUI,
            ' which Load calls.
            AddHandler ctlAdminSendAuthPassword.DataChanged, AddressOf ctlAdminSendAuthPassword_DataChanged
            AddHandler ctlInputTwiceSend.DataChanged, AddressOf ctlInputTwiceSend_DataChanged

            AddHandler ctlInputTwiceRegistration.DataChanged, AddressOf ctlInputTwiceRegistration_DataChanged
        End Sub

#End Region

#Region "DataChanged イベント"

        ''' <summary>
        ''' DataChanged イベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlAdminSendAuthPassword_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Each handler passes its own setting type, so CControl processes the change for the
            ' matching option with the current parameter and device info.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAdminSendAuthPassword, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' DataChanged イベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlInputTwiceSend_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlInputTwiceSend, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' DataChanged イベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlInputTwiceRegistration_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlInputTwiceRegistration, m_ParameterInfo, m_DeviceInfo)
        End Sub

#End Region

#End Region

#Region "FMには生成部に書く必要があるよう。コントロール名をそのまま使用"


        ''' <summary>
        ''' Load イベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub MfpAdminSetting_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
            ' Filling and list building wait until Load, so the controls show the device data
            ' current when the view is first displayed.
            Call ObjectToGUI()
        End Sub

#End Region

#Region "メモリ確保"
        Public Function ReviewSubItem() As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
            ' Uses the same -1 argument given to CControl at construction and returns its edit
            ' flag unchanged.
            Return myControl.ReviewSubItem(-1)
        End Function
#End Region
    End Class
End Namespace
