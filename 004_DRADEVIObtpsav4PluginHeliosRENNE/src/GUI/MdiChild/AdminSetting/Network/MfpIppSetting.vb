' Backs the IPP network page of the admin settings, a Windows Forms view with a settings list
' (lstSetting) beside one editor control per IPP value. The constructor builds the designer
' controls and then myInit creates the shared CControl helper, docks the editors and sets which
' ones are enabled. On Load, ObjectToGUI copies the device's IPP data into the editors, builds the
' list rows, applies the CControl review and only then attaches the change handlers, so loading
' values does not report edits. Choosing a row hides every editor and asks CControl to show the
' panel for the matching myTypeList entry. Each later edit is forwarded to
' CControl.DataChengedProcess with that editor's TypeAdminSetting value. GUIToObject copies the
' editors back into a settings object that the caller supplies.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' One form instance edits one device's IPP settings; the inherited m_DeviceInfo is both the Load
''' source and the data handed to CControl on every change.
''' </summary>
Public Class MfpIppSetting
    Inherits AbstractMfpView

#Region "メンバー変数定義"

    ''' <summary>
    ''' コントロール間情報設定クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private myControl As CControl

    ''' <summary>
    ''' 種別定義配列
    ''' </summary>
    ''' <remarks></remarks>
    Private myTypeList() As TypeAdminSetting
#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' デフォルトコンストラクタを隠蔽
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                        ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, _
                        ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor runs first, so the m_DeviceInfo and m_ParameterInfo members that
        ' myInit reads are in place before it runs.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Must follow InitializeComponent, because myInit uses designer controls such as
        ' lstSetting, ToolTip1, the title labels and every ctl editor.
        myInit()
    End Sub

#End Region

#Region "データメンバー初期化"

    ''' <summary>
    ''' Built in myInit with the message box title from the parameter info.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox

    ''' <summary>
    ''' Runs once from the constructor, before Load, so it only sets layout and enabled states; the
    ''' editors get no device values until ObjectToGUI runs.
    ''' </summary>
    Private Sub myInit()
        ' m_ParameterInfo has to be set by this point, or reading its MessageBoxTitle fails.
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' フォームの見栄えを設定
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)
        ' Styling comes before any editor is docked or enabled, so the changes that follow are not
        ' overridden by this call.
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        ' タイトルの色を設定
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
        ' 初期化処理
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIppType, m_ParameterInfo, m_DeviceInfo)
        ' 通常設定グループの表示内容を初期化
        AllInitialize()
        '特殊イベントの有効無効を設定
        IppSslSettingEnable()
        ' The SSL call can only switch its editor off and never back on, while the HTTP version
        ' editor is always switched on, whatever state the designer left it in.
        HTTPVersionSettingEnable()
        ' 間引き情報を初期化
        myControl.InitListView(22, False)
    End Sub
#End Region

#Region "フォームを初期化処理"

    ''' <summary>
    ''' フォームを初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        ' コントロール表示名設定
        myControl.BeginUpdateListView()
        ' lstSetting_SelectedIndexChanged reads myTypeList at the selected row index, so this
        ' sequence fixes which editor each row opens, and any new IPP setting must be added here
        ' in its intended row position.
        myControl.CreateViewSubItem("ColumnName_IppSetting", TypeAdminSetting.ctlIppSetting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppAcceptingJob", TypeAdminSetting.ctlIppAcceptingJob, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrintJob", TypeAdminSetting.ctlIppPrintJob, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppJobEnable", TypeAdminSetting.ctlIppJobEnable, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppJobCancel", TypeAdminSetting.ctlIppJobCancel, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppJobAttribute", TypeAdminSetting.ctlIppJobAttribute, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppJobOperation", TypeAdminSetting.ctlIppJobOperation, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterAttribute", TypeAdminSetting.ctlIppPrinterAttribute, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterName", TypeAdminSetting.ctlIppPrinterName, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppLocation", TypeAdminSetting.ctlIppLocation, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppInfo", TypeAdminSetting.ctlIppInfo, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterUri1", TypeAdminSetting.ctlIppPrinterUri1, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterUri2", TypeAdminSetting.ctlIppPrinterUri2, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterUri3", TypeAdminSetting.ctlIppPrinterUri3, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterUri4", TypeAdminSetting.ctlIppPrinterUri4, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterUri5", TypeAdminSetting.ctlIppPrinterUri5, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppPrinterUri6", TypeAdminSetting.ctlIppPrinterUri6, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppAuthSetting", TypeAdminSetting.ctlIppAuthSetting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_IppSslSetting", TypeAdminSetting.ctlIppSslSetting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_HTTPVersionSetting", TypeAdminSetting.ctlHTTPVersionSetting, myTypeList)
        ' Every row is created between BeginUpdateListView and EndUpdateListView, so the list view
        ' gets a single update for the whole batch of rows.
        myControl.EndUpdateListView()
    End Sub
#End Region

#Region "データを書き込む"

    ''' <summary>
    ''' データを書き込む
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        ' Boolean editors receive the flag itself, and the six operation editors look up their
        ' entry by a fixed operation name string, so each name must match a type in OperationList
        ' exactly.
        ctlIppSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IsEnable)
        ctlIppAcceptingJob.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IsAcceptingJob)
        ctlIppPrintJob.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("PrintJob").IsEnable)
        ctlIppJobEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("ValidateJob").IsEnable)
        ctlIppJobCancel.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("CancelJob").IsEnable)
        ctlIppJobAttribute.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("GetJobAttributes").IsEnable)
        ctlIppJobOperation.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("GetJobs").IsEnable)
        ctlIppPrinterAttribute.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("GetPrinterAttributes").IsEnable)
        ' The printer name, location and info are text settings, each passed directly to its own
        ' editor.
        ctlIppPrinterName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.PrinterName)
        ctlIppLocation.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.Location)
        ctlIppInfo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.Info)
        ' URIs are looked up by the string keys "1" to "6", and only these six slots are loaded
        ' and saved by this form.
        ctlIppPrinterUri1.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("1").Uri)
        ctlIppPrinterUri2.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("2").Uri)
        ctlIppPrinterUri3.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("3").Uri)
        ctlIppPrinterUri4.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("4").Uri)
        ctlIppPrinterUri5.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("5").Uri)
        ctlIppPrinterUri6.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("6").Uri)
        ' Both conditions are always evaluated, because Or does not short-circuit. The auth editor
        ' receives True when either the authentication type or the track type is anything other
        ' than "None". For example, AuthType "None" with another TrackType gives True, and True is
        ' passed only when at least one of them differs from "None".
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("None") _
            Or Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType.Equals("None") Then
            ctlIppAuthSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication, True)
        Else
            ctlIppAuthSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication, False)
        End If

        ' The SSL value is loaded even when IppSslSettingEnable has disabled its editor, so the
        ' stored value still round-trips through GUIToObject.
        ctlIppSslSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IppSslSetting)
        ctlHTTPVersionSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.HTTPVersionSetting)
        ' The rows are built only after every editor holds its value, and the same review that
        ' ReviewSubItem exposes to callers is applied here.
        InitForm()
        ' 機能選択の間引き情報を設定する
        myControl.ReviewSubItem(-1)
        ' Handlers are attached last, so none of the SetData calls above fire DataChengedProcess.
        ' Each AddHandler call adds another subscription, so running ObjectToGUI a second time on
        ' the same instance would forward every later edit twice.
        AddHandlerProcess()
    End Sub
#End Region

#Region "データを読み込む"

    ''' <summary>
    ''' データを読み込む
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">読み込み先　CDeviceAdminSetting　情報</param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' The values are written into the caller's object, not into m_DeviceInfo. Boolean settings
        ' take the value GetData returns, and the operation entries are found by the same name
        ' strings that ObjectToGUI uses.
        objDeviceAdminSetting.NetworkSetting.Ipp.IsEnable = ctlIppSetting.GetData
        objDeviceAdminSetting.NetworkSetting.Ipp.IsAcceptingJob = ctlIppAcceptingJob.GetData
        objDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("PrintJob").IsEnable = ctlIppPrintJob.GetData
        objDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("ValidateJob").IsEnable = ctlIppJobEnable.GetData
        objDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("CancelJob").IsEnable = ctlIppJobCancel.GetData
        objDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("GetJobAttributes").IsEnable = ctlIppJobAttribute.GetData
        objDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("GetJobs").IsEnable = ctlIppJobOperation.GetData
        objDeviceAdminSetting.NetworkSetting.Ipp.OperationList.GetItemByType("GetPrinterAttributes").IsEnable = ctlIppPrinterAttribute.GetData
        ' These editors take the target property as an argument instead of returning a value. In
        ' VB, a property passed to a ByRef parameter is copied back after the call, which is how
        ' these values would reach the object.
        ctlIppPrinterName.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.PrinterName)
        ctlIppLocation.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.Location)
        ctlIppInfo.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.Info)
        ctlIppPrinterUri1.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("1").Uri)
        ctlIppPrinterUri2.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("2").Uri)
        ctlIppPrinterUri3.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("3").Uri)
        ctlIppPrinterUri4.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("4").Uri)
        ctlIppPrinterUri5.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("5").Uri)
        ctlIppPrinterUri6.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.PrinterUriList.GetItemByIndex("6").Uri)
        ' Unlike loading, no auth-mode flag is passed here; only the IPP authentication value is
        ' read back.
        ctlIppAuthSetting.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication)
        ctlIppSslSetting.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.IppSslSetting)
        ' Editors hidden or disabled by the list review are still read, so every listed setting is
        ' written back on each call.
        ctlHTTPVersionSetting.GetData(objDeviceAdminSetting.NetworkSetting.Ipp.HTTPVersionSetting)

    End Sub
#End Region

#Region "機能選択の選択位置が変わるとき"

    ''' <summary>
    ''' 機能選択の選択位置が変わるとき
    ''' </summary>
    ''' <param name="sender">呼び出し元のインスタンス</param>
    ''' <param name="e">イベントデータを格納するクラス</param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' A ListView also raises this event when its selection becomes empty, for example while
        ' the selected row changes. The count check skips that case, so the current editor stays
        ' visible until a new row is actually selected.
        If (lstSetting.SelectedIndices.Count > 0) Then
            AllOff()
            ' Hiding everything first, then showing one panel, keeps exactly one editor visible in
            ' the area where they are all docked.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub
#End Region

#Region "すべてのControlの非表示"

    ''' <summary>
    ''' Hides 22 editors, including ctlIppPrinterUri7 and ctlIppPrinterUri8, which no other method
    ''' here loads, docks or wires up.
    ''' </summary>
    Private Sub AllOff()
        ctlIppSetting.Visible = False
        ctlIppAcceptingJob.Visible = False
        ctlIppPrintJob.Visible = False
        ctlIppJobEnable.Visible = False
        ctlIppJobCancel.Visible = False
        ctlIppJobAttribute.Visible = False
        ctlIppJobOperation.Visible = False
        ctlIppPrinterAttribute.Visible = False
        ctlIppPrinterName.Visible = False
        ctlIppLocation.Visible = False
        ctlIppInfo.Visible = False
        ctlIppPrinterUri1.Visible = False
        ctlIppPrinterUri2.Visible = False
        ctlIppPrinterUri3.Visible = False
        ctlIppPrinterUri4.Visible = False
        ctlIppPrinterUri5.Visible = False
        ctlIppPrinterUri6.Visible = False
        ctlIppPrinterUri7.Visible = False
        ctlIppPrinterUri8.Visible = False
        ctlIppAuthSetting.Visible = False
        ctlIppSslSetting.Visible = False
        ctlHTTPVersionSetting.Visible = False
    End Sub
#End Region

#Region "AllInitialize"
    ''' <summary>
    ''' AllInitialize
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()
        ' Every editor fills the same area and they overlap each other, which is why AllOff must
        ' hide them all before a single one is shown.
        ctlIppSetting.Dock = DockStyle.Fill
        ctlIppAcceptingJob.Dock = DockStyle.Fill
        ctlIppPrintJob.Dock = DockStyle.Fill
        ctlIppJobEnable.Dock = DockStyle.Fill
        ctlIppJobCancel.Dock = DockStyle.Fill
        ctlIppJobAttribute.Dock = DockStyle.Fill
        ctlIppJobOperation.Dock = DockStyle.Fill
        ctlIppPrinterAttribute.Dock = DockStyle.Fill
        ctlIppPrinterName.Dock = DockStyle.Fill
        ctlIppLocation.Dock = DockStyle.Fill
        ctlIppInfo.Dock = DockStyle.Fill
        ctlIppPrinterUri1.Dock = DockStyle.Fill
        ctlIppPrinterUri2.Dock = DockStyle.Fill
        ctlIppPrinterUri3.Dock = DockStyle.Fill
        ctlIppPrinterUri4.Dock = DockStyle.Fill
        ctlIppPrinterUri5.Dock = DockStyle.Fill
        ctlIppPrinterUri6.Dock = DockStyle.Fill
        ctlIppAuthSetting.Dock = DockStyle.Fill
        ctlIppSslSetting.Dock = DockStyle.Fill
        ctlHTTPVersionSetting.Dock = DockStyle.Fill
    End Sub
#End Region

#Region "AddHandlerProcess"
    ''' <summary>
    ''' AddHandlerProcess
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()

        ' Wired here instead of with Handles, so that no change event reaches CControl until
        ' ObjectToGUI has finished filling the editors.
        AddHandler ctlIppSetting.DataChanged, AddressOf ctlIppSetting_DataChanged
        AddHandler ctlIppAcceptingJob.DataChanged, AddressOf ctlIppAcceptingJob_DataChanged
        AddHandler ctlIppPrintJob.DataChanged, AddressOf ctlIppPrintJob_DataChanged
        AddHandler ctlIppJobEnable.DataChanged, AddressOf ctlIppJobEnable_DataChanged
        AddHandler ctlIppJobCancel.DataChanged, AddressOf ctlIppJobCancel_DataChanged
        AddHandler ctlIppJobAttribute.DataChanged, AddressOf ctlIppJobAttribute_DataChanged
        AddHandler ctlIppJobOperation.DataChanged, AddressOf ctlIppJobOperation_DataChanged
        AddHandler ctlIppPrinterAttribute.DataChanged, AddressOf ctlIppPrinterAttribute_DataChanged
        AddHandler ctlIppPrinterName.DataChanged, AddressOf ctlIppPrinterName_DataChanged
        AddHandler ctlIppLocation.DataChanged, AddressOf ctlIppLocation_DataChanged
        AddHandler ctlIppInfo.DataChanged, AddressOf ctlIppInfo_DataChanged
        AddHandler ctlIppPrinterUri1.DataChanged, AddressOf ctlIppPrinterUri1_DataChanged
        AddHandler ctlIppPrinterUri2.DataChanged, AddressOf ctlIppPrinterUri2_DataChanged
        AddHandler ctlIppPrinterUri3.DataChanged, AddressOf ctlIppPrinterUri3_DataChanged
        AddHandler ctlIppPrinterUri4.DataChanged, AddressOf ctlIppPrinterUri4_DataChanged
        AddHandler ctlIppPrinterUri5.DataChanged, AddressOf ctlIppPrinterUri5_DataChanged
        AddHandler ctlIppPrinterUri6.DataChanged, AddressOf ctlIppPrinterUri6_DataChanged
        AddHandler ctlIppAuthSetting.DataChanged, AddressOf ctlIppAuthSetting_DataChanged
        AddHandler ctlIppSslSetting.DataChanged, AddressOf ctlIppSslSetting_DataChanged
        AddHandler ctlHTTPVersionSetting.DataChanged, AddressOf ctlHTTPVersionSetting_DataChanged

    End Sub
#End Region

#Region "IPP設定の値が変化する時に呼ばれる"

    ''' <summary>
    ''' Each editor handler below follows the same pattern: it ignores sender and e and passes its
    ''' own TypeAdminSetting value, together with the shared parameter and device info, to
    ''' CControl.DataChengedProcess.
    ''' </summary>
    Private Sub ctlIppSetting_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "IPPジョブ許可の値が変化する時に呼ばれる"

    Private Sub ctlIppAcceptingJob_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppAcceptingJob, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "印刷ジョブオペレーションの値が変化する時に呼ばれる"

    Private Sub ctlIppPrintJob_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrintJob, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "有効ジョブオペレーションの値が変化する時に呼ばれる"

    Private Sub ctlIppJobEnable_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppJobEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "キャンセルジョブオペレーションの値が変化する時に呼ばれる"

    Private Sub ctlIppJobCancel_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppJobCancel, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "ジョブ属性取得オペレーションの値が変化する時に呼ばれる"

    Private Sub ctlIppJobAttribute_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppJobAttribute, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "ジョブ取得オペレーションの値が変化する時に呼ばれる"

    Private Sub ctlIppJobOperation_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppJobOperation, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタ属性取得オペレーションの値が変化する時に呼ばれる"

    Private Sub ctlIppPrinterAttribute_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterAttribute, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタ名の値が変化する時に呼ばれる"

    ''' <summary>
    ''' The text settings use the same forwarding as the Boolean ones; any per-field handling
    ''' happens inside DataChengedProcess, keyed by the type value.
    ''' </summary>
    Private Sub ctlIppPrinterName_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterName, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタ設置場所の値が変化する時に呼ばれる"

    Private Sub ctlIppLocation_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppLocation, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタ情報の値が変化する時に呼ばれる"

    Private Sub ctlIppInfo_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppInfo, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタURI1の値が変化する時に呼ばれる"

    ''' <summary>
    ''' The six URI handlers differ only in the TypeAdminSetting value they pass, which must match
    ''' the editor that raised the event.
    ''' </summary>
    Private Sub ctlIppPrinterUri1_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterUri1, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタURI2の値が変化する時に呼ばれる"

    Private Sub ctlIppPrinterUri2_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterUri2, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタURI3の値が変化する時に呼ばれる"

    Private Sub ctlIppPrinterUri3_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterUri3, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタURI4の値が変化する時に呼ばれる"

    Private Sub ctlIppPrinterUri4_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterUri4, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタURI5の値が変化する時に呼ばれる"

    Private Sub ctlIppPrinterUri5_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterUri5, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "プリンタURI6の値が変化する時に呼ばれる"

    Private Sub ctlIppPrinterUri6_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppPrinterUri6, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "IPP認証設定の値が変化する時に呼ばれる"

    ''' <summary>
    ''' The auth editor's value is forwarded like the others; the auth-mode flag it received at load
    ''' time is not passed again here.
    ''' </summary>
    Private Sub ctlIppAuthSetting_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppAuthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "SSL設定の値が変化する時に呼ばれる"

    Private Sub ctlIppSslSetting_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlIppSslSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "HTTPバージョン設定の値が変化する時に呼ばれる"

    ''' <summary>
    ''' This is the last handler that AddHandlerProcess attaches; a new editor needs its own handler
    ''' here as well as a line in AddHandlerProcess.
    ''' </summary>
    Private Sub ctlHTTPVersionSetting_DataChanged(sender As Object, e As System.EventArgs)
        myControl.DataChengedProcess(TypeAdminSetting.ctlHTTPVersionSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "フォームロードイベント"
    ''' <summary>
    ''' All loading, row building and handler wiring is deferred to Load, so the form shows the
    ''' device values as they stand when it is first displayed.
    ''' </summary>
    Private Sub MfpIppSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub
#End Region

#Region "間引いた後のサブアイテム配列を取得する"

    ''' <summary>
    ''' 間引いた後のサブアイテム配列を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As EEditFlag
        ' 間引き情報を設定
        Return myControl.ReviewSubItem(-1)

    End Function
#End Region

#Region "SSL設定を行うかどうかで設定内容の有効無効を切り替える"

    ''' <summary>
    ''' Disables the SSL editor when the permanent security settings report no SSL certificate;
    ''' otherwise it leaves the editor's Enabled state unchanged.
    ''' </summary>
    Private Sub IppSslSettingEnable()
        '情報がない場合は無効
        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSslCertificate Then
            ' The editor is only disabled, so ObjectToGUI still loads it and GUIToObject still
            ' reads it back.
            ctlIppSslSetting.Enabled = False
        End If
    End Sub
#End Region

#Region "特殊イベントの有効無効を設定：常に有効"

    ''' <summary>
    ''' Always sets Enabled to True, whatever the device data says.
    ''' </summary>
    Private Sub HTTPVersionSettingEnable()
        ctlHTTPVersionSetting.Enabled = True
    End Sub
#End Region

End Class
End Namespace
