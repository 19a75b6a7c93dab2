' Hosts twenty reference-level editor controls on an admin-setting screen, one for each entry of
' the device's reference licence group list, and uses a list view to choose which editor is shown.
' The constructor builds the designer controls, then myInit wraps the form and lstSetting in a
' Common.CControl helper, docks every editor into the same area and sizes the list view. On Load,
' ObjectToGUI copies groups "1" to "20" into the editors, builds the list rows, and only then
' subscribes to each editor's DataChanged event, which passes the matching type to myControl.
' GUIToObject writes the editors back into a setting object the caller supplies, and ReviewSubItem
' asks myControl for the edit state.
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.[const].CHeliosRENNEVOPh21MRPluginTypes
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AdminSetting
Public Class MfpReferGroupSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' InitializeComponent has to run before myInit, because myInit and the methods it calls use
    ''' designer-created controls such as lstSetting, ToolTip1, the title labels and ctlReferLevel01
    ''' to ctlReferLevel20; if the order were swapped, those references would still be Nothing.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        myInit()

    End Sub

#Region "変数定義"

    '----------------------------------------------
    ' 変数定義
    '----------------------------------------------
    ''' <summary>メッセージボックス制御クラス</summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Shared helper that owns the list view rows, panel visibility, change handling and the
    ''' edit-state review for this screen; it is created in myInit and used by every other method
    ''' here.
    ''' </summary>
    Private myControl As Common.CControl

    ''' <summary>
    ''' Maps list view row positions to setting types: lstSetting_SelectedIndexChanged reads it at
    ''' the selected row's index to choose the panel to show, so its entries must stay in the same
    ''' order as the rows built in InitForm.
    ''' </summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting
#End Region


    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()

        ' The message box helper takes its caption from the parameter info supplied to the
        ' constructor.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' The helper is bound to this form, the device's admin setting data and lstSetting; the
        ' final -1 is the same value that ReviewSubItem later passes to myControl.ReviewSubItem,
        ' so the two should be changed together.
        myControl = New Common.CControl( _
                                Me, _
                                m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                lstSetting, _
                                m_ParameterInfo, _
                                -1)

        '画面の共通権限設定
        CFormUtility.SetControlStyle(Me, ToolTip1)
        'パネルの初期化
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' Tells the helper which function-tree node this screen represents, using the reference
        ' group setting type, before any rows are created.
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType, m_ParameterInfo, Nothing)

        ' Docking must be set up before the form is shown, so that whichever editor
        ' VisibleTargetPanel makes visible fills the shared area.
        AllInitialize()

        'リストビューの最大行数を設定する
        myControl.InitListView(22, False)

    End Sub


    ''' <summary>
    ''' MFP連携設定画面の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        ' BeginUpdateListView and EndUpdateListView bracket all twenty row insertions; if rows are
        ' added or removed, keep them inside this pair so the update calls stay balanced.
        myControl.BeginUpdateListView()

        ' Each call adds one row, identified by its string key and setting type, and passes
        ' myTypeList along; the selection handler looks rows up by position, so row order here
        ' decides which editor a click opens (first row to ctlReferLevel01, twentieth row to
        ' ctlReferLevel20).
        myControl.CreateViewSubItem("ColumnName_ReferLevel01", Common.CConst.TypeAdminSetting.ctlReferLevel01, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel02", Common.CConst.TypeAdminSetting.ctlReferLevel02, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel03", Common.CConst.TypeAdminSetting.ctlReferLevel03, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel04", Common.CConst.TypeAdminSetting.ctlReferLevel04, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel05", Common.CConst.TypeAdminSetting.ctlReferLevel05, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel06", Common.CConst.TypeAdminSetting.ctlReferLevel06, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel07", Common.CConst.TypeAdminSetting.ctlReferLevel07, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel08", Common.CConst.TypeAdminSetting.ctlReferLevel08, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel09", Common.CConst.TypeAdminSetting.ctlReferLevel09, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel10", Common.CConst.TypeAdminSetting.ctlReferLevel10, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel11", Common.CConst.TypeAdminSetting.ctlReferLevel11, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel12", Common.CConst.TypeAdminSetting.ctlReferLevel12, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel13", Common.CConst.TypeAdminSetting.ctlReferLevel13, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel14", Common.CConst.TypeAdminSetting.ctlReferLevel14, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel15", Common.CConst.TypeAdminSetting.ctlReferLevel15, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel16", Common.CConst.TypeAdminSetting.ctlReferLevel16, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel17", Common.CConst.TypeAdminSetting.ctlReferLevel17, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel18", Common.CConst.TypeAdminSetting.ctlReferLevel18, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel19", Common.CConst.TypeAdminSetting.ctlReferLevel19, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ReferLevel20", Common.CConst.TypeAdminSetting.ctlReferLevel20, myTypeList)

        ' Closes the update bracket that was opened above the twenty CreateViewSubItem calls.
        myControl.EndUpdateListView()

    End Sub

    ''' <summary>
    ''' DTOデータ→GUI
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        'GUI へのデータ設定

        ctlReferLevel01.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("1"))
        ' Each editor receives the group whose string key equals its level number, so
        ' ctlReferLevel02 shows the item at "2"; GUIToObject uses the same key mapping, and the
        ' two lists must stay aligned.
        ctlReferLevel02.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("2"))
        ctlReferLevel03.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("3"))
        ctlReferLevel04.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("4"))
        ctlReferLevel05.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("5"))
        ctlReferLevel06.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("6"))
        ctlReferLevel07.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("7"))
        ctlReferLevel08.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("8"))
        ctlReferLevel09.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("9"))
        ctlReferLevel10.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("10"))
        ctlReferLevel11.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("11"))
        ctlReferLevel12.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("12"))
        ctlReferLevel13.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("13"))
        ctlReferLevel14.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("14"))
        ctlReferLevel15.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("15"))
        ctlReferLevel16.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("16"))
        ctlReferLevel17.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("17"))
        ctlReferLevel18.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("18"))
        ctlReferLevel19.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("19"))
        ctlReferLevel20.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("20"))

        ' The rows are built on Load, after the editors have their data, and not in the
        ' constructor.
        InitForm()


        ' Handlers are attached only after every SetData call above, so any DataChanged raised
        ' while the stored values load has no subscriber and cannot trigger DataChengedProcess.
        ' Load normally fires once per form; calling this method a second time would subscribe
        ' each handler twice.
        AddHandlerProcess()

    End Sub

    ''' <summary>
    ''' GUI→DTOデータ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objReferLicenceSetting As DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting)

        'GUI からの設定

        ctlReferLevel01.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("1"))
        ' Same key mapping as ObjectToGUI: ctlReferLevelNN writes into the group at key "NN"
        ' without leading zero, for example ctlReferLevel02 to "2". The result lands in the object
        ' passed in by the caller, not in m_DeviceInfo.
        ctlReferLevel02.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("2"))
        ctlReferLevel03.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("3"))
        ctlReferLevel04.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("4"))
        ctlReferLevel05.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("5"))
        ctlReferLevel06.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("6"))
        ctlReferLevel07.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("7"))
        ctlReferLevel08.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("8"))
        ctlReferLevel09.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("9"))
        ctlReferLevel10.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("10"))
        ctlReferLevel11.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("11"))
        ctlReferLevel12.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("12"))
        ctlReferLevel13.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("13"))
        ctlReferLevel14.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("14"))
        ctlReferLevel15.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("15"))
        ctlReferLevel16.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("16"))
        ctlReferLevel17.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("17"))
        ctlReferLevel18.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("18"))
        ctlReferLevel19.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("19"))
        ctlReferLevel20.GetData(objReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("20"))

    End Sub

    ''' <summary>
    ''' Shows the editor for the clicked row. The list view reports this change when a row is
    ''' deselected as well as when one is selected.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' When the selection is cleared, the count is 0, so nothing happens and the previously
        ' shown editor stays visible; this guard also keeps SelectedIndices(0) from being read on
        ' an empty collection.
        If (lstSetting.SelectedIndices.Count > 0) Then
            ' All editors are hidden first, so that after VisibleTargetPanel runs at most the
            ' chosen one is visible in the shared docked area.
            AllOff()
            'パネルのVisible設定
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub


    ''' <summary>
    ''' Hides all twenty editors. It is called before each selection change so that editors docked
    ''' into the same area do not stay visible together.
    ''' </summary>
    Private Sub AllOff()

        ctlReferLevel01.Visible = False
        ctlReferLevel02.Visible = False
        ctlReferLevel03.Visible = False
        ctlReferLevel04.Visible = False
        ctlReferLevel05.Visible = False
        ctlReferLevel06.Visible = False
        ctlReferLevel07.Visible = False
        ctlReferLevel08.Visible = False
        ctlReferLevel09.Visible = False
        ctlReferLevel10.Visible = False
        ctlReferLevel11.Visible = False
        ctlReferLevel12.Visible = False
        ctlReferLevel13.Visible = False
        ctlReferLevel14.Visible = False
        ctlReferLevel15.Visible = False
        ctlReferLevel16.Visible = False
        ctlReferLevel17.Visible = False
        ctlReferLevel18.Visible = False
        ctlReferLevel19.Visible = False
        ctlReferLevel20.Visible = False

    End Sub

    ''' <summary>
    ''' Docks every editor with Fill, so they all cover the same area and visibility alone decides
    ''' which one the user sees. A new level control needs a line here, in AllOff and in
    ''' AddHandlerProcess.
    ''' </summary>
    Private Sub AllInitialize()

        ctlReferLevel01.Dock = DockStyle.Fill
        ctlReferLevel02.Dock = DockStyle.Fill
        ctlReferLevel03.Dock = DockStyle.Fill
        ctlReferLevel04.Dock = DockStyle.Fill
        ctlReferLevel05.Dock = DockStyle.Fill
        ctlReferLevel06.Dock = DockStyle.Fill
        ctlReferLevel07.Dock = DockStyle.Fill
        ctlReferLevel08.Dock = DockStyle.Fill
        ctlReferLevel09.Dock = DockStyle.Fill
        ctlReferLevel10.Dock = DockStyle.Fill
        ctlReferLevel11.Dock = DockStyle.Fill
        ctlReferLevel12.Dock = DockStyle.Fill
        ctlReferLevel13.Dock = DockStyle.Fill
        ctlReferLevel14.Dock = DockStyle.Fill
        ctlReferLevel15.Dock = DockStyle.Fill
        ctlReferLevel16.Dock = DockStyle.Fill
        ctlReferLevel17.Dock = DockStyle.Fill
        ctlReferLevel18.Dock = DockStyle.Fill
        ctlReferLevel19.Dock = DockStyle.Fill
        ctlReferLevel20.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Routes each editor's DataChanged event to its own handler. Each handler forwards only its
    ''' own setting type, so myControl can tell which level changed.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlReferLevel01.DataChanged, AddressOf ctlReferLevel01_DataChanged
        AddHandler ctlReferLevel02.DataChanged, AddressOf ctlReferLevel02_DataChanged
        AddHandler ctlReferLevel03.DataChanged, AddressOf ctlReferLevel03_DataChanged
        AddHandler ctlReferLevel04.DataChanged, AddressOf ctlReferLevel04_DataChanged
        AddHandler ctlReferLevel05.DataChanged, AddressOf ctlReferLevel05_DataChanged
        AddHandler ctlReferLevel06.DataChanged, AddressOf ctlReferLevel06_DataChanged
        AddHandler ctlReferLevel07.DataChanged, AddressOf ctlReferLevel07_DataChanged
        AddHandler ctlReferLevel08.DataChanged, AddressOf ctlReferLevel08_DataChanged
        AddHandler ctlReferLevel09.DataChanged, AddressOf ctlReferLevel09_DataChanged
        AddHandler ctlReferLevel10.DataChanged, AddressOf ctlReferLevel10_DataChanged
        AddHandler ctlReferLevel11.DataChanged, AddressOf ctlReferLevel11_DataChanged
        AddHandler ctlReferLevel12.DataChanged, AddressOf ctlReferLevel12_DataChanged
        AddHandler ctlReferLevel13.DataChanged, AddressOf ctlReferLevel13_DataChanged
        AddHandler ctlReferLevel14.DataChanged, AddressOf ctlReferLevel14_DataChanged
        AddHandler ctlReferLevel15.DataChanged, AddressOf ctlReferLevel15_DataChanged
        AddHandler ctlReferLevel16.DataChanged, AddressOf ctlReferLevel16_DataChanged
        AddHandler ctlReferLevel17.DataChanged, AddressOf ctlReferLevel17_DataChanged
        AddHandler ctlReferLevel18.DataChanged, AddressOf ctlReferLevel18_DataChanged
        AddHandler ctlReferLevel19.DataChanged, AddressOf ctlReferLevel19_DataChanged
        AddHandler ctlReferLevel20.DataChanged, AddressOf ctlReferLevel20_DataChanged
    End Sub
    ''' <summary>
    ''' Reports a change in level 1 to the helper, passing the current parameter and device info so
    ''' DataChengedProcess works on this screen's live objects; the nineteen handlers below repeat
    ''' this for their own types.
    ''' </summary>
    Private Sub ctlReferLevel01_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel01, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel02_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel02, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel03_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel03, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel04_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel04, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel05_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel05, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel06_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel06, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel07_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel07, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel08_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel08, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel09_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel09, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel10_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel10, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel11_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel11, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel12_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel12, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel13_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel13, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel14_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel14, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel15_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel15, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel16_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel16, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel17_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel17, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel18_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel18, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel19_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel19, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlReferLevel20_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel20, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Loading the data on Load rather than in the constructor means myInit has already created
    ''' myControl and docked the editors before ObjectToGUI runs.
    ''' </summary>
    Private Sub MfpAdminSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Returns the edit state computed by the helper; the -1 argument matches the value given to
    ''' the CControl constructor in myInit.
    ''' </summary>
    Public Function ReviewSubItem() As EEditFlag
        Return myControl.ReviewSubItem(-1)
    End Function
End Class
End Namespace
