' Lets an administrator edit a device's soft key assignments: five key controls, one per soft key,
' are stacked in one area, and a list view picks which one is shown. The constructor builds the
' base view and then runs myInit, which creates the CControl helper around lstSetting, docks the
' key controls and prepares the list. When the form loads, ObjectToGUI copies the first five
' SoftkeyList entries into the controls, builds the list rows and only then attaches the change
' handlers. GUIToObject reads the same five entries back, and ReviewSubItem detaches the handlers
' and reloads everything before it asks the helper for an edit flag.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AdminSetting
''' <summary>
''' m_DeviceInfo and m_ParameterInfo are not declared in this class; they come from the inherited
''' view, which is built from the three constructor arguments.
''' </summary>
Public Class MfpSoftKeySetting
    Inherits AbstractMfpView

#Region "変数"
    ''' <summary>
    ''' メッセージボックスクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' 制御クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private myControl As Common.CControl

    ''' <summary>
    ''' Listviewに表示する設定項目名の配列
    ''' </summary>
    ''' <remarks></remarks>
    Private myTypeList() As CConst.TypeAdminSetting
    ''' <summary>
    ''' ソフトキー数
    ''' </summary>
    Private mySoftKeyCount As Integer
    ''' <summary>
    ''' The soft key count that setSoftKeyCount assigns; it matches the five controls bound in
    ''' ObjectToGUI and GUIToObject.
    ''' </summary>
    Private Const TOTALSOFTKEY5 As Integer = 5
    Private Const TOTALSOFTKEY6 As Integer = 6

#End Region

    ''' <summary>
    ''' The base constructor runs first so the m_ fields are ready for myInit, and
    ''' InitializeComponent runs before myInit because myInit uses designer controls such as
    ''' lstSetting and ctlSoftKey1 to ctlSoftKey6.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                    ByVal _DeviceInfo As CDevice, _
                    ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()
        ' myInit only builds the controls and the list; the device values are loaded later, at
        ' form load.
        myInit()
    End Sub

#Region "初期処理"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        ' メッセージボックスクラスのインスタンス化
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' 制御クラス呼び出し
        myControl = New Common.CControl(Me, _
                                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                        lstSetting, _
                                         m_ParameterInfo, _
                                         -1)
        'コントロールスタイルの設定
        CFormUtility.SetControlStyle(Me, ToolTip1)

        '2020/03/20 ベトナム対応 Start
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
        '2020/03/20 ベトナム対応 End

        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType, m_ParameterInfo, m_DeviceInfo)
        'ソフトキー設定数が変更される場合、myTypeListは外側で定義してください
        '必ずInitControlの後に設定すること

        ' ソフトキーコントロールの初期化
        AllInitialize()

        ' ListView 作成
        myControl.InitListView(22, False)

        ' ソフトキー数の設定
        setSoftKeyCount()

    End Sub

    ''' <summary>
    ''' Adds one list row for each of soft keys 1 to 5, between the begin and end update calls on
    ''' myControl. lstSetting_SelectedIndexChanged uses the selected row index as an index into
    ''' myTypeList, so the row order here has to match the order of myTypeList.
    ''' </summary>
    Private Sub InitForm()
        myControl.BeginUpdateListView()
        myControl.CreateViewSubItem("ColumnName_SoftKey1", CConst.TypeAdminSetting.ctlSoftKey1, myTypeList)
        myControl.CreateViewSubItem("ColumnName_SoftKey2", CConst.TypeAdminSetting.ctlSoftKey2, myTypeList)
        myControl.CreateViewSubItem("ColumnName_SoftKey3", CConst.TypeAdminSetting.ctlSoftKey3, myTypeList)
        myControl.CreateViewSubItem("ColumnName_SoftKey4", CConst.TypeAdminSetting.ctlSoftKey4, myTypeList)
        myControl.CreateViewSubItem("ColumnName_SoftKey5", CConst.TypeAdminSetting.ctlSoftKey5, myTypeList)
        myControl.EndUpdateListView()
    End Sub


    ''' <summary>
    ''' Copies Key and ApplicationId of SoftkeyList entries 0 to 4 into ctlSoftKey1 to ctlSoftKey5,
    ''' so the list must hold at least five entries or the indexing throws. The handlers are
    ''' attached only after SetData, so any DataChanged event raised while the values are filled in
    ''' is not handled.
    ''' </summary>
    Private Sub ObjectToGUI()
        ctlSoftKey1.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(0).Key, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(0).ApplicationId)
        ctlSoftKey2.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(1).Key, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(1).ApplicationId)
        ctlSoftKey3.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(2).Key, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(2).ApplicationId)
        ctlSoftKey4.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(3).Key, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(3).ApplicationId)
        ctlSoftKey5.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(4).Key, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(4).ApplicationId)

        'ListView初期化
        InitForm()

        ' イベントを付ける
        AddHandlerProcess()
    End Sub
#End Region

#Region "GUI⇒Object"
    ''' <summary>
    ''' GUI⇒Object
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)

        ' Uses the same mapping as ObjectToGUI: ctlSoftKeyN matches SoftkeyList(N-1), so
        ' ctlSoftKey3 writes to index 2, and so on.
        ctlSoftKey1.GetData(objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(0).Key, objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(0).ApplicationId)
        ctlSoftKey2.GetData(objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(1).Key, objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(1).ApplicationId)
        ctlSoftKey3.GetData(objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(2).Key, objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(2).ApplicationId)
        ctlSoftKey4.GetData(objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(3).Key, objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(3).ApplicationId)
        ctlSoftKey5.GetData(objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(4).Key, objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(4).ApplicationId)

    End Sub
#End Region

#Region "メニュー選択処理"

    ''' <summary>
    ''' メニュー選択処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ListView also raises this event when the selection is cleared, and then SelectedIndices
        ' is empty. With the guard, the current panel stays visible in that case instead of
        ' reading index 0 of an empty collection.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' All six panels are hidden first, so exactly one is left visible afterwards. For
            ' example, selecting row 2 hides all six and then passes myTypeList(2) to
            ' VisibleTargetPanel.
            AllOff()

            'パネルの表示
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' パネルクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()
        ctlSoftKey1.Visible = False
        ctlSoftKey2.Visible = False
        ctlSoftKey3.Visible = False
        ctlSoftKey4.Visible = False
        ctlSoftKey5.Visible = False
        ctlSoftKey6.Visible = False
    End Sub

    ''' <summary>
    ''' ソフトキーコントロール初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()
        ' Every key control fills the same area, so the Visible settings made in AllOff and by the
        ' selection alone decide which one appears.
        ctlSoftKey1.Dock = System.Windows.Forms.DockStyle.Fill
        ctlSoftKey2.Dock = System.Windows.Forms.DockStyle.Fill
        ctlSoftKey3.Dock = System.Windows.Forms.DockStyle.Fill
        ctlSoftKey4.Dock = System.Windows.Forms.DockStyle.Fill
        ctlSoftKey5.Dock = System.Windows.Forms.DockStyle.Fill
        ctlSoftKey6.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub


    ''' <summary>
    ''' データに変更がある場合、呼ばれるイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        ' AddHandler does not check for a handler that is already attached, so each call adds one
        ' more subscription. It must be paired with RemoveHandlerProcess before it runs again, as
        ' ReviewSubItem does.
        AddHandler ctlSoftKey1.DataChanged, AddressOf ctlSoftKey1_DataChanged
        AddHandler ctlSoftKey2.DataChanged, AddressOf ctlSoftKey2_DataChanged
        AddHandler ctlSoftKey3.DataChanged, AddressOf ctlSoftKey3_DataChanged
        AddHandler ctlSoftKey4.DataChanged, AddressOf ctlSoftKey4_DataChanged
        AddHandler ctlSoftKey5.DataChanged, AddressOf ctlSoftKey5_DataChanged
    End Sub
    ''' <summary>
    ''' The DataChanged handlers differ only in the setting type they pass, which tells
    ''' DataChengedProcess which soft key's row changed.
    ''' </summary>
    Private Sub ctlSoftKey1_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoftKey1, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlSoftKey2_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoftKey2, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlSoftKey3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoftKey3, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlSoftKey4_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoftKey4, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlSoftKey5_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoftKey5, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlSoftKey6_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoftKey6, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region


#Region "フォームの各イベント"
    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpBoxSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The values are loaded here instead of in the constructor, after myInit has already built
        ' the list and the controls.
        ObjectToGUI()
    End Sub

#End Region

    ''' <summary>
    ''' ListviewのSubItemを見直す
    ''' </summary>
    Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        'イベント削除
        RemoveHandlerProcess()
        ' Handlers are already detached here, so reloading the values below does not count as an
        ' edit. The order is: rebuild the control state, then reload the values, which also rebuilds the list.
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType, m_ParameterInfo, m_DeviceInfo)
        ' ObjectToGUI ends by calling AddHandlerProcess, so the handlers come back here exactly
        ' once. Without the RemoveHandlerProcess above, each review would add a second
        ' subscription, and DataChengedProcess would then run twice for each edit.
        ObjectToGUI()
        ' The -1 matches the last argument given to the CControl constructor in myInit.
        Return myControl.ReviewSubItem(-1)
    End Function

    ''' <summary>
    ''' Detaches the same five handlers that AddHandlerProcess attaches.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        RemoveHandler ctlSoftKey1.DataChanged, AddressOf ctlSoftKey1_DataChanged
        RemoveHandler ctlSoftKey2.DataChanged, AddressOf ctlSoftKey2_DataChanged
        RemoveHandler ctlSoftKey3.DataChanged, AddressOf ctlSoftKey3_DataChanged
        RemoveHandler ctlSoftKey4.DataChanged, AddressOf ctlSoftKey4_DataChanged
        RemoveHandler ctlSoftKey5.DataChanged, AddressOf ctlSoftKey5_DataChanged
    End Sub

#Region "ソフトキー数設定"
    ''' <summary>
    ''' ソフトキー数設定
    ''' </summary>
    Private Sub setSoftKeyCount()
        ' The count is fixed at five for this view.
        mySoftKeyCount = TOTALSOFTKEY5
    End Sub

#End Region

End Class
End Namespace
