' Edits one LDAP server entry, picked by a zero-based index, from a device's admin network
' settings. The constructor binds a CControl helper to the list view lstSetting, picks the
' tree-node type for the index and docks every editor panel. MfpServerSetting_Load runs
' ObjectToGUI, which copies each server field into its editor, builds the list rows, sets enable
' states and then wires the DataChanged handlers. Choosing a row hides every editor and shows the
' one mapped through myTypeList, and each DataChanged handler reports its setting type to
' myControl.DataChengedProcess. GUIToObject copies editor values back into a caller's
' CDeviceAdminSetting at the same index.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.MdiChild.AdminSetting.Network.LDAP
Public Class MfpServerSetting
    Inherits AbstractMfpView

    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Owns the list view and panel switching; it is built in myInit before any other member uses
    ''' it, and every handler and ReviewSubItem reach it.
    ''' </summary>
    Private myControl As CControl
    ''' <summary>
    ''' Declared without bounds; InitForm passes it to every CreateViewSubItem call, and
    ''' lstSetting_SelectedIndexChanged reads it by selected row index to pick the panel to show.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting

    ''' <summary>
    ''' Zero-based position in ServerList; it selects the node type in myInit and the server entry
    ''' in every read and write in this class.
    ''' </summary>
    Private myIndex As Integer
    ''' <summary>
    ''' GUIToObject declares a local of the same name that hides this field inside that method.
    ''' </summary>
    Private myLdapServer As New CLdapServer

#Region "Constructer/Dispose"

    ''' <summary>
    ''' MyBase.New must come first; myInit runs after InitializeComponent because it reads designer
    ''' controls such as lstSetting, lblName and the ctlLdap panels.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo, ByVal _Index As Integer)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_Index)
    End Sub

#End Region


#Region "Initial Method"
#Region "Initialize the Class"
    ''' <summary>
    ''' The helper is created before InitControl so the Select Case can use it, and AllInitialize
    ''' runs before the list view is set up.
    ''' </summary>
    Private Sub myInit(ByVal _Index As Integer)
        myIndex = _Index
        myMessageBox = New CMessageBox(MyBase.m_ParameterInfo.MessageBoxTitle)
        ' myControl is bound to the admin setting under DeviceDataB02, while ObjectToGUI and
        ' SetControlEnable read server values from DeviceData.
        myControl = New CControl(Me, MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, MyBase.m_ParameterInfo, myIndex)
        ' スタイルの設定
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        ' タイトルの設定
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' Maps the index to a node type whose name counts from one, so index 2 gives
        ' AdminLdapServer3Type; an index outside 0 to 4 matches no case, InitControl is skipped
        ' and the rest of myInit still runs.
        Select Case myIndex
            Case 0
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
            Case 1
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
            Case 2
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
            Case 3
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
            Case 4
                myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer5Type, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
        End Select
        ' Fill docking makes all editors overlap in one area, so visibility alone decides which
        ' one the user sees.
        AllInitialize()
        myControl.InitListView(22, False)

    End Sub
#End Region

#Region "Initialize the form"
    ''' <summary>
    ''' Adds the fifteen setting rows between BeginUpdateListView and EndUpdateListView, so the list
    ''' is filled in one batch rather than row by row.
    ''' </summary>
    Private Sub InitForm()
        'ListViewに情報を取得
        myControl.BeginUpdateListView()

        ' Each call pairs a resource key with the setting type of one editor panel; the same type
        ' values are what the DataChanged handlers report.
        myControl.CreateViewSubItem("ColumnName_LdapServerName", CConst.TypeAdminSetting.ctlLdapServerName, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapServerAddress", CConst.TypeAdminSetting.ctlLdapServerAddress, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapPortNo", CConst.TypeAdminSetting.ctlLdapPortNo, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapSslOn", CConst.TypeAdminSetting.ctlLdapSslOn, myTypeList)
        myControl.CreateViewSubItem("ColumnName_CheckCertificate", CConst.TypeAdminSetting.ctlLdapCheckCertificate, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapSearchBase", CConst.TypeAdminSetting.ctlLdapSearchBase, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapMaxResult", CConst.TypeAdminSetting.ctlLdapMaxResult, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapAuthSetting", CConst.TypeAdminSetting.ctlLdapAuthSetting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapSearchAttributeAuth", CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapServerAuthMethod", CConst.TypeAdminSetting.ctlLdapServerAuthMethod, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapReferral", CConst.TypeAdminSetting.ctlLdapReferral, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapSearch", CConst.TypeAdminSetting.ctlLdapSearch, myTypeList)
        ' The resource key and the enum member both use the spelling Serch, while the editor
        ' control is named ctlLdapAutoLdapSearch; the handler for that control also passes
        ' ctlLdapAutoLdapSerch.
        myControl.CreateViewSubItem("ColumnName_LdapAutoLdapSerch", CConst.TypeAdminSetting.ctlLdapAutoLdapSerch, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapLdapTimeOut", CConst.TypeAdminSetting.ctlLdapTimeOut, myTypeList)
        myControl.CreateViewSubItem("ColumnName_LdapConnectTest", CConst.TypeAdminSetting.ctlLdapConnectTest, myTypeList)

        myControl.EndUpdateListView()
    End Sub
#End Region

#Region "Object To GUI"
    ''' <summary>
    ''' Order matters: editors are filled first, the auth editor's combobox must hold a value before
    ''' SetControlEnable and SetTextBoxEnable read it, and AddHandlerProcess comes last, so any
    ''' DataChanged raised by the SetData calls here has no handler attached yet. Running this twice
    ''' would attach every handler twice.
    ''' </summary>
    Private Sub ObjectToGUI()
        ctlLdapServerName.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).ServerName)
        ctlLdapServerAddress.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).ServerAddress)
        ctlLdapPortNo.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).PortNo)
        ' The SSL editor takes both the on/off flag and the separate SSL port number.
        ctlLdapSslOn.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).IsSslOn, MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SslPortNo)
        ' The five certificate checks go in the order expiration date, CN, key directions, chain,
        ' lapse confirmation; GUIToObject reads them back in the same order.
        ctlLdapCheckCertificate.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsExpirationDate, _
                                        MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsCN, _
                                        MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsKeyDirections, _
                                        MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsChain, _
                                        MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsLapseConfirmation)

        ctlLdapSearchBase.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchBase)
        ctlLdapMaxResult.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).MaxResult)
        ' The auth and connection-test editors receive the whole server entry rather than single
        ' fields.
        ctlLdapAuthSetting.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex))
        ctlLdapConnectTest.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex))
        ctlLdapServerAuthMethod.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).ServerAuthenticationMethod)

        ctlLdapSearchAttributeAuth.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchAttributeAuth.IsEnable, _
                                               MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchAttributeAuth.SearchAttribute)

        ctlLdapReferral.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).IsReferral)
        ctlLdapAutoLdapSearch.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).AutoLdapSearch.IsEnable)
        ctlLdapSearch.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).LdapSearch)
        ctlLdapTimeOut.SetData(MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).TimeOut)
        InitForm()
        SetControlEnable()

        ' Address and port come from the stored server entry here; the address and port handlers
        ' later pass the live editor values instead.
        SetTextBoxEnable(Convert.ToString(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).ServerAddress, MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).PortNo)
        ' 項目IDでソート 
        myControl.ReviewSubItem(-1)

        AddHandlerProcess()
    End Sub
#End Region

#End Region

#Region "Main Process"
#Region "Move to object"
    ''' <summary>
    ''' Writes only into ServerList(myIndex) of the given setting; entries at other indexes are not
    ''' touched.
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' The SSL flag and the five certificate flags are first copied into locals holding the
        ' stored values, so whatever GetData leaves unchanged is written back as it was in the
        ' assignments below.
        Dim sslOn As Boolean = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).IsSslOn
        Dim bolExpirationDate As Boolean = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsExpirationDate
        Dim bolCN As Boolean = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsCN
        Dim bolKeyDirections As Boolean = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsKeyDirections
        Dim bolChain As Boolean = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsChain
        Dim bolLapseConfirmation As Boolean = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsLapseConfirmation
        Dim bolAuthSerchAttribute As Boolean


        ctlLdapServerName.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).ServerName)
        ctlLdapServerAddress.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).ServerAddress)
        ctlLdapPortNo.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).PortNo)

        ' The SSL port is written straight into the entry, while the flag goes through sslOn.
        ctlLdapSslOn.GetData(sslOn, objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SslPortNo)

        ctlLdapCheckCertificate.GetData(bolExpirationDate, bolCN, bolKeyDirections, bolChain, _
                                        bolLapseConfirmation)

        ctlLdapSearchBase.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchBase)
        ctlLdapMaxResult.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).MaxResult)

        ' オブジェクトに設定
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).IsSslOn = sslOn
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsExpirationDate = bolExpirationDate
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsCN = bolCN
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsKeyDirections = bolKeyDirections
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsChain = bolChain
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).VerificationStrength.IsLapseConfirmation = bolLapseConfirmation

        ' This local hides the class field of the same name; the auth editor reads into the server
        ' entry taken from the list.
        Dim myLdapServer As CLdapServer = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex)
        ctlLdapAuthSetting.GetData(myLdapServer)
        ' Read after the auth editor's GetData, so the value reflects anything that call wrote to
        ' SearchAttributeAuth.IsEnable before the search-attribute editor may change it.
        bolAuthSerchAttribute = objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchAttributeAuth.IsEnable
        ctlLdapServerAuthMethod.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).ServerAuthenticationMethod)
        ctlLdapSearchAttributeAuth.GetData(bolAuthSerchAttribute, objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchAttributeAuth.SearchAttribute)

        ' The referral and auto-search editors return their values instead of filling a parameter.
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).IsReferral = ctlLdapReferral.GetData()
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).AutoLdapSearch.IsEnable = ctlLdapAutoLdapSearch.GetData()
        ctlLdapSearch.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).LdapSearch)
        ctlLdapTimeOut.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).TimeOut)

        ' Written last, so the search-attribute editor's value replaces whatever the auth editor
        ' left in IsEnable.
        objDeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchAttributeAuth.IsEnable = bolAuthSerchAttribute


    End Sub
#End Region

#Region "ControlProcess"
    ''' <summary>
    ''' An empty selection does nothing, so the panel that is visible stays on screen; otherwise
    ''' only the editor mapped from the first selected row is shown.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If lstSetting.SelectedIndices.Count > 0 Then
            ' 全てのコントロールを非表示にする
            AllOff()

            ' 選択されたコントロールを表示する
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' An empty address or port disables the whole connection-test panel whatever the auth type.
    ''' Otherwise the auth type string picks the branch, and Convert.ToString turns a missing
    ''' selection into text matching neither name, so it falls to SetAuthTypeOther. For example,
    ''' with address and port set, "Sasl" and the password box checked, the panel is on with only
    ''' the domain name editable.
    ''' </summary>
    Private Sub SetTextBoxEnable(ByVal strLdapAuthMethod As String, ByVal strAddress As String, ByVal strPort As String)
        If String.IsNullOrEmpty(strAddress) OrElse String.IsNullOrEmpty(strPort) Then
            ctlLdapConnectTest.Enabled = False
        ElseIf strLdapAuthMethod = "Anonymous" Then
            SetAuthTypeAnonymous()
        ElseIf strLdapAuthMethod = "Sasl" Then
            SetAuthTypeDigestMd5(ctlLdapAuthSetting.chkEnablePassword_Acs.Checked)
        Else
            SetAuthTypeOther(ctlLdapAuthSetting.chkEnablePassword_Acs.Checked)
        End If


        ' Login and domain names are copied from the auth editor on every call, even when the
        ' panel has just been disabled.
        ctlLdapConnectTest.txtLoginName.Text = ctlLdapAuthSetting.txtUserName.Text
        ctlLdapConnectTest.txtDomainName.Text = ctlLdapAuthSetting.txtDomainName.Text
    End Sub

    ''' <summary>
    ''' Anonymous binding needs no credentials, so the panel and connect button are enabled while
    ''' both name fields and their labels are disabled.
    ''' </summary>
    Private Sub SetAuthTypeAnonymous()
        ctlLdapConnectTest.Enabled = True
        ctlLdapConnectTest.lblDomainName.Enabled = False
        ctlLdapConnectTest.lblLoginName.Enabled = False
        ctlLdapConnectTest.txtDomainName.Enabled = False
        ctlLdapConnectTest.txtLoginName.Enabled = False
        ctlLdapConnectTest.btnConnect_Acs.Enabled = True
    End Sub

    ''' <summary>
    ''' Called for the "Sasl" auth type; with the password box checked only the domain name is
    ''' editable, and unchecked disables the whole panel.
    ''' </summary>
    Private Sub SetAuthTypeDigestMd5(ByVal IsChecked As Boolean)
        If IsChecked Then
            ' Each enabling branch in these three methods sets all four child controls and the
            ' button, so settings from an earlier branch never carry over when the panel is
            ' enabled again.
            ctlLdapConnectTest.Enabled = True
            ctlLdapConnectTest.lblDomainName.Enabled = True
            ctlLdapConnectTest.lblLoginName.Enabled = False
            ctlLdapConnectTest.txtDomainName.Enabled = True
            ctlLdapConnectTest.txtLoginName.Enabled = False
            ctlLdapConnectTest.btnConnect_Acs.Enabled = True
        Else
            ctlLdapConnectTest.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Covers every auth type other than "Anonymous" and "Sasl", "Simple" included; with the
    ''' password box checked the connect button works but both name fields stay disabled.
    ''' </summary>
    Private Sub SetAuthTypeOther(ByVal IsChecked As Boolean)
        If IsChecked Then
            ctlLdapConnectTest.Enabled = True
            ctlLdapConnectTest.lblDomainName.Enabled = False
            ctlLdapConnectTest.lblLoginName.Enabled = False
            ctlLdapConnectTest.txtDomainName.Enabled = False
            ctlLdapConnectTest.txtLoginName.Enabled = False
            ctlLdapConnectTest.btnConnect_Acs.Enabled = True
        Else
            ctlLdapConnectTest.Enabled = False
        End If
    End Sub

#End Region


#Region "Control Visible Method"
    'AllOff
    'AllInitialize
    'AddHandler
    Private Sub AllOff()

        ' Hides all fifteen editors so that lstSetting_SelectedIndexChanged can then show exactly
        ' one.
        ctlLdapServerName.Visible = False
        ctlLdapServerAddress.Visible = False
        ctlLdapPortNo.Visible = False
        ctlLdapSslOn.Visible = False
        ctlLdapCheckCertificate.Visible = False
        ctlLdapSearchBase.Visible = False
        ctlLdapMaxResult.Visible = False
        ctlLdapAuthSetting.Visible = False
        ctlLdapServerAuthMethod.Visible = False
        ctlLdapSearchAttributeAuth.Visible = False
        ctlLdapReferral.Visible = False
        ctlLdapAutoLdapSearch.Visible = False
        ctlLdapSearch.Visible = False
        ctlLdapTimeOut.Visible = False
        ctlLdapConnectTest.Visible = False

    End Sub

    Private Sub AllInitialize()
        ctlLdapServerName.Dock = DockStyle.Fill
        ctlLdapServerAddress.Dock = DockStyle.Fill
        ctlLdapPortNo.Dock = DockStyle.Fill
        ctlLdapSslOn.Dock = DockStyle.Fill
        ctlLdapCheckCertificate.Dock = DockStyle.Fill
        ctlLdapSearchBase.Dock = DockStyle.Fill
        ctlLdapMaxResult.Dock = DockStyle.Fill
        ctlLdapAuthSetting.Dock = DockStyle.Fill
        ctlLdapServerAuthMethod.Dock = DockStyle.Fill
        ctlLdapSearchAttributeAuth.Dock = DockStyle.Fill
        ctlLdapReferral.Dock = DockStyle.Fill
        ctlLdapAutoLdapSearch.Dock = DockStyle.Fill
        ctlLdapSearch.Dock = DockStyle.Fill
        ctlLdapTimeOut.Dock = DockStyle.Fill
        ctlLdapConnectTest.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Called only at the end of ObjectToGUI; each of the fifteen editors gets one handler, and
    ''' each handler passes its own setting type to DataChengedProcess.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlLdapServerName.DataChanged, AddressOf ctlLdapServerName_DataChanged
        AddHandler ctlLdapServerAddress.DataChanged, AddressOf ctlLdapServerAddress_DataChanged
        AddHandler ctlLdapPortNo.DataChanged, AddressOf ctlLdapPortNo_DataChanged
        AddHandler ctlLdapSslOn.DataChanged, AddressOf ctlLdapSslOn_DataChanged
        AddHandler ctlLdapCheckCertificate.DataChanged, AddressOf ctlLdapCheckCertificate_DataChanged
        AddHandler ctlLdapSearchBase.DataChanged, AddressOf ctlLdapSearchBase_DataChanged
        AddHandler ctlLdapMaxResult.DataChanged, AddressOf ctlLdapMaxResult_DataChanged
        AddHandler ctlLdapAuthSetting.DataChanged, AddressOf ctlLdapAuthSetting_DataChanged
        AddHandler ctlLdapServerAuthMethod.DataChanged, AddressOf ctlLdapServerAuthMethod_DataChanged
        AddHandler ctlLdapSearchAttributeAuth.DataChanged, AddressOf ctlLdapSearchAttributeAuth_DataChanged
        AddHandler ctlLdapReferral.DataChanged, AddressOf ctlLdapReferral_DataChanged
        AddHandler ctlLdapSearch.DataChanged, AddressOf ctlLdapSearch_DataChanged
        AddHandler ctlLdapAutoLdapSearch.DataChanged, AddressOf ctlLdapAutoLdapSearch_DataChanged
        AddHandler ctlLdapTimeOut.DataChanged, AddressOf ctlLdapTimeOut_DataChanged
        AddHandler ctlLdapConnectTest.DataChanged, AddressOf ctlLdapConnectTest_DataChanged

    End Sub

#Region "AddHandler Definition"

    ''' <summary>
    ''' Typical handler: it only tells the helper which setting changed, passing the shared
    ''' parameter and device info.
    ''' </summary>
    Private Sub ctlLdapServerName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapServerName, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapServerAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Address edits re-run the connection-test enable rules with the live address and port
        ' from the editors before reporting the change, so clearing the address disables the test
        ' at once.
        SetTextBoxEnable(Convert.ToString(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), ctlLdapServerAddress.GetValue(), ctlLdapPortNo.GetValue())
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapServerAddress, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same as the address handler: a port emptied in the editor disables the connection test.
        SetTextBoxEnable(Convert.ToString(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), ctlLdapServerAddress.GetValue(), ctlLdapPortNo.GetValue())
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapPortNo, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub
    Private Sub ctlLdapSslOn_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapSslOn, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapCheckCertificate_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapCheckCertificate, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapSearchBase_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapSearchBase, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapMaxResult_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapMaxResult, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapAuthSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The auth type feeds both enable routines, so both run before the change is reported.
        SetControlEnable()
        SetTextBoxEnable(Convert.ToString(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), ctlLdapServerAddress.GetValue(), ctlLdapPortNo.GetValue())
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapAuthSetting, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapSearchAttributeAuth_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Re-runs SetControlEnable so the attribute text field follows its checkbox.
        SetControlEnable()
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapServerAuthMethod_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapServerAuthMethod, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapReferral_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapReferral, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapSearch_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapSearch, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapAutoLdapSearch_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapAutoLdapSerch, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapTimeOut_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapTimeOut, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

    Private Sub ctlLdapConnectTest_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapConnectTest, MyBase.m_ParameterInfo, MyBase.m_DeviceInfo)
    End Sub

#End Region
#End Region


#Region "Review SubItem"
    ''' <summary>
    ''' The only caller of ObjectToGUI.
    ''' </summary>
    Private Sub MfpServerSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ObjectToGUI()
    End Sub

#End Region


#End Region

#Region "Public Method"

    ''' <summary>
    ''' Passes myIndex, while ObjectToGUI passes -1 at load; the edit flag returned comes straight
    ''' from the helper.
    ''' </summary>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Return myControl.ReviewSubItem(myIndex)
    End Function

#End Region

#Region "Private Method"

    ''' <summary>
    ''' The search-attribute editor is enabled only when the auth combobox says "Simple" and the
    ''' stored entry's IsPermission is True; IsPermission is read from DeviceData, not from an
    ''' editor. The combobox needs a selected value first, since ToString is called on it directly.
    ''' For example, "Simple" with permission and the checkbox unchecked enables the panel but not
    ''' its label and text field, while "Anonymous" disables the whole panel whatever the checkbox
    ''' shows.
    ''' </summary>
    Private Sub SetControlEnable()
        If ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue.ToString = "Simple" And MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex).SearchAttributeAuth.IsPermission = True Then
            ctlLdapSearchAttributeAuth.Enabled = True
            ' Inside an enabled panel, the title label and text field follow the checkbox.
            If ctlLdapSearchAttributeAuth.chkData_Acs.Checked Then
                ctlLdapSearchAttributeAuth.lblTitleName_Acs.Enabled = True
                ctlLdapSearchAttributeAuth.txtItem.Enabled = True
            Else
                ctlLdapSearchAttributeAuth.lblTitleName_Acs.Enabled = False
                ctlLdapSearchAttributeAuth.txtItem.Enabled = False
            End If
        Else
            ctlLdapSearchAttributeAuth.Enabled = False
        End If
    End Sub

#End Region

End Class
End Namespace
