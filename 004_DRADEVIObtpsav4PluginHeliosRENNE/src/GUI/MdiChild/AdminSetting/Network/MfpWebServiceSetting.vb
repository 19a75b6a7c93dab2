' Shows a device's web service settings (SSL enable, certificate checks, friendly name,
' publication service) as rows in a list view, with one editing control per row. When the form
' loads, values are read from the device data into the controls, the list rows are built, and
' change handlers are wired; selecting a row hides every control and shows the one for that row.
' GUIToObject copies the control values back into the device data. A CControl helper created in
' myInit carries the list and panel logic used by these steps, and myTypeList links each list row
' index to its setting type.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpWebServiceSetting

    '------------------------------------------------------------------
    'メンバー変数
    Private myMessageBox As CMessageBox     'MessageBox

    Private myControl As CControl

    ''' <summary>
    ''' Passed to every CreateViewSubItem call in InitForm and later indexed by the selected row
    ''' number, so its order must match the rows in lstSetting.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
    ''' <summary>
    ''' Set from the permanent security setting in ObjectToGUI; when False the SSL enable control is
    ''' disabled and its list row is greyed out.
    ''' </summary>
    Private myIsSSL As Boolean

    '------------------------------------------------------------------
    'コンストラクタ
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                   ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice,
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期処理
        myInit()
    End Sub

#Region "自動生成されたイベントハンドラ & Overrides"

    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is built before anything else here because every later init step and every
        ' event handler goes through myControl.
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        CFormUtility.SetControlStyle(Me, ToolTip1)
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        myControl.InitControl(CType(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType), m_ParameterInfo, Nothing)

        'Control初期化
        AllInitialize()

        'ListView初期化
        myControl.InitListView(22, False)
        ' Copies lblName as it stands after the InitPanel and InitControl calls above.
        txtTitle.Text = lblName.Text
    End Sub

    ''' <summary>
    ''' Adds four rows, one per setting type, inside a Begin/End update pair so the list view is
    ''' filled in a single batch.
    ''' </summary>
    Private Sub InitForm()

        myControl.BeginUpdateListView()
        myControl.CreateViewSubItem("ColumnName_WebServiceSSLEnable", CConst.TypeAdminSetting.ctlWebServiceEnableSsl, myTypeList)
        myControl.CreateViewSubItem("ColumnName_CheckCertificate", CConst.TypeAdminSetting.ctlWebServiceCheckCertificate, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WebServiceFriendlyName", CConst.TypeAdminSetting.ctlWebServiceFriendlyName, myTypeList)
        myControl.CreateViewSubItem("ColumnName_WebServicePublicationService", CConst.TypeAdminSetting.ctlWebServicePublicationService, myTypeList)
        myControl.EndUpdateListView()
    End Sub

    Private Sub ObjectToGUI()

        ' Taken from the permanent security settings, not from the web service block, and
        ' consulted again below to lock the SSL row.
        myIsSSL = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSslCertificate

        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService
            ctlWebServiceEnableSsl.SetData(.WebService.IsEnableSsl)
            ctlWebServiceFriendlyName.SetData(.WebService.FriendlyName)
            ctlWebServicePublicationService.SetData(.WebService.IsPublicationService)
            ' The four flags go in the same order that GetData returns them in GUIToObject.
            ctlWebServiceCheckCertificate.SetData(.WebService.VerificationStrength.IsExpirationDate _
                                               , .WebService.VerificationStrength.IsKeyDirections _
                                               , .WebService.VerificationStrength.IsChain _
                                               , .WebService.VerificationStrength.IsLapseConfirmation)

        End With

        ' Rows are built only after the controls hold the device values. Handlers are attached
        ' only after the SetData calls, so any DataChanged raised while loading does not reach
        ' DataChengedProcess.
        InitForm()

        'ソート処理
        myControl.ReviewSubItem(-1)

        'HandlerProces追加
        AddHandlerProcess()

        If Not myIsSSL Then
            ctlWebServiceEnableSsl.Enabled = False
            For Each objItem As System.Windows.Forms.ListViewItem In lstSetting.Items
                ' Rows are matched by their Tag text against the control name, so each row's Tag
                ' must be set, or ToString fails.
                If objItem.Tag.ToString() = ctlWebServiceEnableSsl.Name Then
                    objItem.ForeColor = System.Drawing.SystemColors.ControlDark
                End If
            Next
        End If

    End Sub


    '------------------------------------------------------------------
    'GUIより初期設定情報取得
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As Device.CDeviceAdminSetting)

        ' The stored flags are read first, so any flag the control does not set is written back
        ' unchanged at the end.
        Dim TmpIsExpirationDate As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsExpirationDate
        Dim TmpIsKeyDirections As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsKeyDirections
        Dim TmpIsChain As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsChain
        Dim TmpIsLapseConfirmation As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsLapseConfirmation

        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService
            .WebService.IsEnableSsl = ctlWebServiceEnableSsl.GetData()
            ' FriendlyName is filled through the argument instead of being assigned from a return
            ' value.
            ctlWebServiceFriendlyName.GetData(.WebService.FriendlyName)
            .WebService.IsPublicationService = ctlWebServicePublicationService.GetData()
            ctlWebServiceCheckCertificate.GetData(TmpIsExpirationDate _
                                                , TmpIsKeyDirections _
                                                , TmpIsChain _
                                                , TmpIsLapseConfirmation)

            .WebService.VerificationStrength.IsExpirationDate = TmpIsExpirationDate
            .WebService.VerificationStrength.IsKeyDirections = TmpIsKeyDirections
            .WebService.VerificationStrength.IsChain = TmpIsChain
            .WebService.VerificationStrength.IsLapseConfirmation = TmpIsLapseConfirmation
        End With

    End Sub

    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles lstSetting.SelectedIndexChanged

        ' SelectedIndexChanged also fires when the selection is cleared, so no control is switched
        ' when nothing is selected.
        If lstSetting.SelectedIndices.Count > 0 Then
            'Panelを全OFF
            AllOff()

            ' Only the first selected row counts; selecting row 0 shows the control for
            ' myTypeList(0), whatever order the list has been sorted into.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    Private Sub SetControlEnable(ByVal blnEnable As Boolean)

    End Sub

    ''' <summary>
    ''' Hides all four controls so that VisibleTargetPanel leaves just one of them showing.
    ''' </summary>
    Private Sub AllOff()


        ctlWebServiceEnableSsl.Visible = False
        ctlWebServiceFriendlyName.Visible = False
        ctlWebServicePublicationService.Visible = False
        ctlWebServiceCheckCertificate.Visible = False

    End Sub

    Private Sub AllInitialize()

        ' Each control fills the same host area, so whichever one is visible takes up the whole
        ' editing space.
        ctlWebServiceEnableSsl.Dock = DockStyle.Fill
        ctlWebServiceFriendlyName.Dock = DockStyle.Fill
        ctlWebServicePublicationService.Dock = DockStyle.Fill
        ctlWebServiceCheckCertificate.Dock = DockStyle.Fill
    End Sub

    Private Sub AddHandlerProcess()
        AddHandler ctlWebServiceEnableSsl.DataChanged, AddressOf ctlWebServiceEnableSsl_DataChanged
        AddHandler ctlWebServiceFriendlyName.DataChanged, AddressOf ctlWebServiceFriendlyName_DataChanged
        AddHandler ctlWebServicePublicationService.DataChanged, AddressOf ctlWebServicePublicationService_DataChanged
        AddHandler ctlWebServiceCheckCertificate.DataChanged, AddressOf ctlWebServiceCheckCertificate_DataChanged


    End Sub

    ''' <summary>
    ''' Each handler passes its own setting type, so the helper knows which row's value changed.
    ''' </summary>
    Private Sub ctlWebServiceEnableSsl_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServiceEnableSsl, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebServiceFriendlyName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServiceFriendlyName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebServicePublicationService_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServicePublicationService, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebServiceCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServiceCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Lets the owner ask the helper for the current edit flag, using the same -1 argument as the
    ''' call in ObjectToGUI.
    ''' </summary>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag

        Return myControl.ReviewSubItem(-1)
    End Function
#End Region

    ''' <summary>
    ''' Loading the form is what fills the controls, builds the rows and attaches the handlers, so
    ''' none of this exists before Load.
    ''' </summary>
    Private Sub MfpWebServiceSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load

        ObjectToGUI()
    End Sub

End Class
End Namespace
