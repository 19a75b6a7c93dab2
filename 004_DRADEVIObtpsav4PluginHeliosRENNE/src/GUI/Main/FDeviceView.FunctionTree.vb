' Builds and manages the function tree of a device-settings form. It connects the plugin, the
' parameter object and the device data, fills treFunc with nodes whose presence depends on device
' capabilities and authentication mode, and swaps a settings view into pnlView when a node is
' selected. Each node's Tag is the function value at its item index in
' m_ParameterInfo.FunctionValueArray, and m_MfpView caches one view per item index, so the tree,
' the value table and the view array must stay aligned. CreateParameter reads fields that myInit
' and the TargetDevice and TargetDeviceManagementInfo setters fill, and FormRefrash needs the
' m_ParameterInfo that CreateParameter builds. Public Add and Remove methods later insert or
' detach the LDAP server, print-easy and card-write nodes under remembered parent nodes, and
' existence flags track which of these nodes are present.
#Region "Imports"

Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Security.Principal
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Auth
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectInterface
Imports DRADEVIO.bt.psa.v4.DataObjectV31
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

#End Region

Namespace GUI.Main
    Partial Public Class FDeviceView
        Inherits Form

#Region "Method"

        ''' <summary>
        ''' 独自初期化処理
        ''' </summary>
        Private Sub myInit(ByVal _HeliosRENNEVOPh21MRPlugin As HeliosRENNEVOPh21MRPlugin.CHeliosRENNEVOPh21MRPlugin)
            ' The plugin is stored first because CreateParameter and the tree builders read its
            ' MessageBoxTitle, DataFolderPath, HelpFolderPath and NotifyLastAccessDate through
            ' this field.
            m_HeliosRENNEVOPh21MRPlugin = _HeliosRENNEVOPh21MRPlugin
            m_MessageBox = New HeliosRENNEVOPh21MRPlugin.Library.CMessageBox(_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)

            ' Applies the shared form styling with the fixed size preset, this form's tooltip and
            ' help provider, and the plugin's help folder. SetResourceMenuV4 then loads the menu
            ' resources into mnuMain.
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_760_550,
                                      Nothing, Nothing, Nothing, Me.ToolTip1, Me.HelpProvider1, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath,
                                      True, False, False)
            CFormUtility.SetResourceMenuV4(Me, Me.mnuMain)

        End Sub


        Private Sub CreateParameter()

            ' m_DeviceManagementInfo and m_DeviceInfo must already be assigned through
            ' TargetDeviceManagementInfo and TargetDevice. The resulting object's
            ' FunctionStringArray, FunctionValueArray and FunctionNodeArray are the per-item
            ' tables that every AddNode call indexes.
            m_ParameterInfo = New CParameterInfo(m_DeviceManagementInfo,
                                                m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle,
                                                m_HeliosRENNEVOPh21MRPlugin.DataFolderPath,
                                                m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath,
                                                m_DeviceInfo)
            ' The parameter object gets a back-reference to this form before initDefines and the
            ' admin validator run, so those steps can reach the form through it.
            m_ParameterInfo.FDeviceView = Me
            '名称定義設定
            initDefines()

            '' フォームのタイトルに設定する
            DispFormTitle(-1)

            '管理者設定を行う場合
            If (DoAdminSetting()) Then
                '管理者設定可能かチェック
                CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)
            End If

            ' UseReaderForTypeACard returns the sentinel "_None" when no type-A mode applies, and
            ' any other value turns the mode flag on. CreateParameter only ever sets the flag to
            ' True, so a previous True set through IsTypeAPluginMode stays in place.
            m_TypeAPluginMode = UseReaderForTypeACard()
            If Not m_TypeAPluginMode.Equals("_None") Then
                m_IsTypeAPluginMode = True
            End If

        End Sub

        Public Property LogFolderPath() As String
            Get
                Return m_LogFolderPath
            End Get
            Set(ByVal value As String)
                m_LogFolderPath = value
            End Set
        End Property

        ''' <summary>
        ''' The property is write-only, so the device object can only be pushed into the form. The
        ''' tree builders then read m_DeviceInfo for capability, VLAN and PKI checks.
        ''' </summary>
        Public WriteOnly Property TargetDevice As CDevice
            Set(value As CDevice)
                m_DeviceInfo = value
            End Set
        End Property

        Public Property TargetDeviceManagementInfo() As CDeviceManagementInfo
            Get
                ' The getter hands callers the result of Copy() rather than the held instance. The
                ' setter stores the passed object directly.
                Return m_DeviceManagementInfo.Copy()
            End Get
            Set(ByVal value As CDeviceManagementInfo)
                m_DeviceManagementInfo = value
            End Set
        End Property

        Public Property IsTypeAPluginMode() As Boolean
            Get
                Return m_IsTypeAPluginMode
            End Get
            Set(ByVal value As Boolean)
                m_IsTypeAPluginMode = value
            End Set
        End Property

        ''' <summary>
        ''' フォームのタイトル表示
        ''' </summary>
        ''' <param name="intViewIndex">表示中の項目インデックス（-1：なし）</param>
        Private Sub DispFormTitle(ByVal intViewIndex As Integer)
            Dim strTitle As String = ""
            strTitle = ""

            Dim __LoadConfig As CLoadConfig
            Dim intLoop As Integer
            ' Walks the load configs in list order and appends the resource label of each Address,
            ' Admin or Auth entry whose DoLoad is set, joined by "/". Other function kinds and
            ' entries that are not loaded add nothing. Example: an enabled Address entry followed
            ' by an enabled Auth entry gives "<address label>/<auth label>".
            For intLoop = 0 To m_DeviceManagementInfo.LoadConfigList.Count - 1
                __LoadConfig = m_DeviceManagementInfo.LoadConfigList(intLoop)

                If __LoadConfig.FunctionKind = CEnumDefine.EFunction.Address Then
                    If Not __LoadConfig.DoLoad Then
                        Continue For
                    End If

                    If strTitle <> "" Then
                        strTitle = strTitle & "/"
                    End If
                    strTitle = strTitle & CResource.GetResource("Message_LastAccess_AddressSetting", "", "")
                ElseIf __LoadConfig.FunctionKind = CEnumDefine.EFunction.Admin Then
                    If Not __LoadConfig.DoLoad Then
                        Continue For
                    End If

                    If strTitle <> "" Then
                        strTitle = strTitle & "/"
                    End If
                    strTitle = strTitle & CResource.GetResource("Message_LastAccess_AdminSetting", "", "")
                ElseIf __LoadConfig.FunctionKind = CEnumDefine.EFunction.Auth Then
                    If Not __LoadConfig.DoLoad Then
                        Continue For
                    End If

                    If strTitle <> "" Then
                        strTitle = strTitle & "/"
                    End If
                    strTitle = strTitle & CResource.GetResource("Message_LastAccess_AuthSetting", "", "")

                End If
            Next

            ' Group, register name and host address are always appended, so when no config is
            ' loaded the title starts with " - ". Example: group G, register R and host H give
            ' "<labels> - G:R:H".
            strTitle = strTitle & " - " & m_DeviceManagementInfo.GroupName & ":" & m_DeviceManagementInfo.RegisterName & ":"
            strTitle = strTitle & m_DeviceManagementInfo.HostAddress

            ' An index of -1 means no view is shown. Otherwise the index is the item index of the
            ' selected node, as passed by treFunc_AfterSelect, and its display string is appended
            ' after another " - ".
            If intViewIndex > -1 Then
                strTitle = strTitle & " - " & m_ParameterInfo.FunctionStringArray(intViewIndex)
            End If

            Me.Text = strTitle

        End Sub

        Private Sub FDeviceView_Load(sender As Object, e As EventArgs)
        End Sub

        ''' <summary>
        ''' フォームの更新
        ''' </summary>
        ''' <param name="objSelectedFunction">選択された項目</param>
        Public Sub FormRefrash(ByVal objSelectedFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)

            ' Disposes each cached view from the previous tree so its controls are released before
            ' the array is replaced. Slots that are still Nothing are skipped.
            If m_MfpView IsNot Nothing Then
                For i = 0 To m_MfpView.Length - 1
                    If m_MfpView(i) IsNot Nothing Then
                        m_MfpView(i).Dispose()
                        m_MfpView(i) = Nothing
                    End If
                Next
            End If

            ' ReDim without Preserve gives a fresh array of Nothing with one slot per function
            ' string, so slot numbers match the item numbers used by AddNode. The builders write
            ' fixed slots such as 30, 69 and 70, so this array must exist before InitFunctionTree
            ' runs.
            ReDim m_MfpView(m_ParameterInfo.FunctionStringArray.Length - 1)
            InitFunctionTree(objSelectedFunction)

        End Sub

        ''' <summary>
        ''' TreeViewにノードを作成
        ''' </summary>
        Private Sub InitFunctionTree(ByVal objSelectedFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
            treFunc.Nodes.Clear()
            ' Setting HideSelection to False keeps the selected node highlighted while focus is
            ' inside the view panel.
            treFunc.HideSelection = False

            ' Empties the item-to-node table so nodes from a previous build do not stay
            ' referenced. SetNodeParameter refills one entry for each node created below.
            If m_ParameterInfo IsNot Nothing AndAlso
                m_ParameterInfo.FunctionNodeArray IsNot Nothing Then

                For i = 0 To m_ParameterInfo.FunctionNodeArray.Length - 1
                    m_ParameterInfo.FunctionNodeArray(i) = Nothing
                Next

            End If


            ' Device information is built first because it sets m_PKIModeRuning, and
            ' CreateNode_AuthInformation reads that value.
            CreateNode_DeviceInformation(treFunc)

            ' Top-level sections are appended in this fixed order. The VLAN auth and VLAN
            ' abbreviation sections follow their normal sections only when the device reports VLAN
            ' as enabled.
            If DoAdminSetting() Then
                CreateNode_AdminInformation(treFunc)
            End If

            If DoAuthSetting() Then
                CreateNode_AuthInformation(treFunc)
                '「VLAN設定」が有効の場合
                If m_DeviceInfo.IsVLANEnable Then
                    CreateNode_AuthInformationVLAN()
                End If
            End If

            If DoAbbrSetting() Then
                CreateNode_AbbrInformation(treFunc)
                '「VLAN設定」が有効の場合
                If m_DeviceInfo.IsVLANEnable Then
                    CreateNode_AbbrInformationVLAN(treFunc)
                End If
            End If

            ' Installed is a string, and comparing the upper-cased forms against
            ' Boolean.TrueString accepts "True" in any letter case. Any other value leaves out the
            ' box section.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
                CreateNode_BoxInformation(treFunc)
            End If

            '最終アクセス日時を通知
            m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate(m_DeviceManagementInfo)

            ' Finds the node whose Tag matches the requested function. In WinForms, assigning
            ' SelectedNode raises AfterSelect when the selection changes, and that handler creates
            ' or refreshes the matching view.
            treFunc.SelectedNode = SelectedNode(objSelectedFunction)
            treFunc.Focus()

        End Sub

        ''' <summary>
        ''' Nodeの作成（[DeviceInformation]）
        ''' </summary>
        Private Function CreateNode_DeviceInformation(ByRef objTreeView As TreeView) As TreeNode

            Dim objTreeNode_DeviceInformation As TreeNode
            ' The value is cached here because this builder runs before the auth builders, which
            ' leave out LDAP, print-easy and cache nodes while PKI mode is on. PKIModeRuning
            ' exposes the same value.
            m_PKIModeRuning = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode

            ' Uses the text overload. The root label is item 0's string followed by the register
            ' name in parentheses, while the node's Tag still comes from item 0.
            objTreeNode_DeviceInformation = AddNode(treFunc, m_ParameterInfo.FunctionStringArray(0) & "(" & m_DeviceManagementInfo.RegisterName & ")", 0, 0)
            Dim objTreeChildNode As TreeNode
            ' In each AddNode call the first number is the item index into the parameter tables
            ' and the second is the image index. Here item 2 is placed as a child of item 1.
            objTreeChildNode = AddNode(objTreeNode_DeviceInformation, 1, 1)    '[DeviceInformation]  -  [Manufacture]  - [Detail]
            AddNode(objTreeChildNode, 2, 59)
            If m_DeviceManagementInfo.IsLocalFileManagement = False Then
                objTreeChildNode = AddNode(objTreeNode_DeviceInformation, 3, 2)    '[DeviceInformation]  -  [File]
            Else
                objTreeChildNode = AddNode(objTreeNode_DeviceInformation, 3, 2)    '[DeviceInformation]  -  [File]
            End If

            Return objTreeNode_DeviceInformation

        End Function

        ''' <summary>
        ''' Nodeの作成（[AdminInformation]）
        ''' </summary>
        Private Function CreateNode_AdminInformation(ByRef objTreeView As TreeView) As TreeNode

            Dim objTreeNode_AdminInformation As TreeNode
            Dim objTreeChildNode As TreeNode
            Dim objTreeChildNode2 As TreeNode

            ' Children are appended in call order, so the order of calls is the displayed order.
            ' Nesting is decided by the parent argument, and the node variables are reused, so
            ' read the parent variable rather than the trailing comment.
            objTreeNode_AdminInformation = AddNode(treFunc, 15, 3) '[AdminInformation]
            objTreeChildNode = AddNode(objTreeNode_AdminInformation, 16, 39)  '[AdminInformation]  - [Installation]
            '[AdminInformation] - [Box Setting]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan AndAlso
               m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction Then
                ' The box-setting node needs both scan support and HDD-function support.
                objTreeChildNode = AddNode(objTreeNode_AdminInformation, 17, 6) '[AdminInformation]  - [Box Setting]
            End If
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax AndAlso
               Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix Then
                ' The fax group node (item 18) needs fax support and no prefix/suffix connection.
                ' Item 78 is always added under it, and items 19, 87 and 88 are added under it
                ' only for each additional fax line the device supports.
                objTreeChildNode = AddNode(objTreeNode_AdminInformation, 18, 7) '[AdminInformation]  - [Group Box Setting]
                objTreeChildNode2 = AddNode(objTreeChildNode, 78, 82) '[AdminInformation]  - [Group6 Box Setting]
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd Then AddNode(objTreeChildNode, 19, 7) '[Fax] - [Line 2]
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd Then AddNode(objTreeChildNode, 87, 7) '[Fax] - [Line 3]
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th Then AddNode(objTreeChildNode, 88, 7) '[Fax] - [Line 4]
            End If
            '[AdminInformation]  - [Secure Setting]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                ' This node depends on Hdd.IsInstalled, which is a different flag from the
                ' IsSupportHddFunction checks used elsewhere.
                objTreeChildNode = AddNode(objTreeNode_AdminInformation, 50, 52)
            End If
            objTreeChildNode = AddNode(objTreeNode_AdminInformation, 20, 9)  '[AdminInformation]  - [Reset above]
            objTreeChildNode = AddNode(objTreeNode_AdminInformation, 21, 12) '[AdminInformation]  - [System Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 22, 13)            '[AdminInformation]  - [System Setting]  - [External Memory Area Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 23, 14)            '[AdminInformation]  - [System Setting]  - [Pin Setting]
            Dim objTreeChildNodeP As TreeNode
            ' At this point objTreeChildNode2 is the item 23 node, so item 24 becomes its child
            ' instead of a sibling under the system-setting node.
            objTreeChildNodeP = AddNode(objTreeChildNode2, 24, 77)         '[AdminInformation]  - [System Setting]  - [Job Login Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 25, 15)            '[AdminInformation]  - [System Setting]  - [Duplicate Registration Prohibit Setting]
            objTreeChildNode = AddNode(objTreeNode_AdminInformation, 26, 16) '[AdminInformation]  - [Network Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 27, 42)            '[AdminInformation]  - [Network Setting]  - [Network]
            objTreeChildNode2 = AddNode(objTreeChildNode, 54, 56)            '[AdminInformation]  - [Network Setting]  - [DNS Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 55, 57)            '[AdminInformation]  - [Network Setting]  – [Proxy Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 28, 43)            '[AdminInformation]  - [Network Setting]  - [SNMP]
            objTreeChildNode2 = AddNode(objTreeChildNode, 103, 99)          '[AdminInformation]  - [Network Setting]  - [DHCP Option]
            ' The parent is the item 103 node just added, so items 29, 92 and 104, together with
            ' their port and filter children, nest under it.
            objTreeChildNodeP = AddNode(objTreeChildNode2, 29, 50)          '[AdminInformation]  - [Network Setting]  - [TCP/IP]
            AddNode(objTreeChildNodeP, 30, 44)                              '[AdminInformation]  - [Network Setting]  - [TCP/IP]  - [Port Setting]
            AddNode(objTreeChildNodeP, 31, 45)                              '[AdminInformation]  - [Network Setting]  - [TCP/IP]  - [IP Filter Setting]
            objTreeChildNodeP = AddNode(objTreeChildNode2, 92, 50)          '[AdminInformation]  - [Network Setting]  - [TCP/IP(Ipv6)]
            AddNode(objTreeChildNodeP, 93, 44)                              '[AdminInformation]  - [Network Setting]  - [TCP/IP(Ipv6)]  - [Port Setting]
            AddNode(objTreeChildNodeP, 94, 45)                              '[AdminInformation]  - [Network Setting]  - [TCP/IP(Ipv6)]  - [IP Filter Setting]
            objTreeChildNodeP = AddNode(objTreeChildNode2, 104, 100)        '[AdminInformation]  - [Network Setting]  - [SMB]
            objTreeChildNode2 = AddNode(objTreeChildNode, 33, 20)            '[AdminInformation]  - [Network Setting]  - [Device Collaboration]
            ' Items 34, 36, 39 with its children 40 to 44, 51, 60 and 53 are added only when
            ' IsSupportHddFunction is true. Without it they have no node and no FunctionNodeArray
            ' entry.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction Then
                objTreeChildNode2 = AddNode(objTreeChildNode, 34, 21)        '[AdminInformation]  - [Network Setting]  - [External Application Integration]
            End If
            objTreeChildNode2 = AddNode(objTreeChildNode, 35, 22)            '[AdminInformation]  - [Network Setting]  - [Print Driver]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction Then
                objTreeChildNode2 = AddNode(objTreeChildNode, 36, 23)        '[AdminInformation]  - [Network Setting]  - [NetworkFile]
            End If
            objTreeChildNode2 = AddNode(objTreeChildNode, 38, 46)            '[AdminInformation]  - [Network Setting]  - [Web Service]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction Then
                ' Items 40 to 44 hang under item 39 and all share image index 25.
                objTreeChildNode2 = AddNode(objTreeChildNode, 39, 47) '[AdminInformation]  - [Network Setting]  - [Box TX Trust Setting] → FTP Trust
                '下記項目は全て同じイメージにする
                objTreeChildNodeP = AddNode(objTreeChildNode2, 40, 25) '[AdminInformation]  - [Network Setting]  - [Box TX Trust Setting]  - [SMB/WebDAV Trust]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 41, 25) '[AdminInformation]  - [Network Setting]  - [Box TX Trust Setting]  - [Mail Trust]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 42, 25) '[AdminInformation]  - [Network Setting]  - [Box TX Trust Setting]  - [User Trust]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 43, 25) '[AdminInformation]  - [Network Setting]  - [Box TX Trust Setting]  - [Device Trust]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 44, 25) '[AdminInformation]  - [Network Setting]  - [Box TX Trust Setting]  - [Personal Trust]
            End If
            objTreeChildNode2 = AddNode(objTreeChildNode, 45, 48)            '[AdminInformation]  - [Network Setting]  - [SSDP Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 46, 49)            '[AdminInformation]  - [Network Setting]  - [LLTD Setting]
            ' Item 52 reuses the image index 49 that item 46 uses.
            objTreeChildNode2 = AddNode(objTreeChildNode, 52, 49)            '[AdminInformation]  - [Network Setting]  - [Mail Receive SMTP]
            objTreeChildNode2 = AddNode(objTreeChildNode, 47, 17)            '[AdminInformation]  - [Network Setting]  - [Widows Domain]
            objTreeChildNode2 = AddNode(objTreeChildNode, 48, 5)             '[AdminInformation]  - [Network Setting]  - [Device Information Distribution Setting]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction Then
                objTreeChildNode2 = AddNode(objTreeChildNode, 51, 53)        '[AdminInformation]  - [Network Setting]  - [WebDAV]
            End If
            objTreeChildNode2 = AddNode(objTreeChildNode, 56, 63)            '[AdminInformation]  - [Network Setting]  - [TCP Socket]
            objTreeChildNode2 = AddNode(objTreeChildNode, 57, 58)            '[AdminInformation]  - [Network Setting]  - [FTP Server]
            objTreeChildNode2 = AddNode(objTreeChildNode, 58, 60)            '[AdminInformation]  - [Network Setting]  - [Mail Service]
            objTreeChildNodeP = AddNode(objTreeChildNode2, 59, 61)          '[AdminInformation]  - [Network Setting]  - [Mail Service]  - [Common Setting]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction Then
                objTreeChildNodeP = AddNode(objTreeChildNode2, 60, 62)      '[AdminInformation]  - [Network Setting]  - [Mail Service]  - [Mail Box Setting]
            End If
            objTreeChildNodeP = AddNode(objTreeChildNode2, 61, 68)          '[AdminInformation]  - [Network Setting]  - [Mail Service]  - [Extension Mail Setting]
            ' Reassigning objTreeChildNode2 to the item 62 node makes items 63 to 65 its children.
            ' The following network items go back to objTreeChildNode as their parent.
            objTreeChildNode2 = AddNode(objTreeChildNode2, 62, 69)           '[AdminInformation]  - [Network Setting]  - [Mail Service]  - [Mail Decomposition Setting]
            '下記３つの設定項目に関する階層を同じイメージにする
            objTreeChildNodeP = AddNode(objTreeChildNode2, 63, 71)          ' [AdminInformation]  - [Network Setting]  - [Notification]
            objTreeChildNodeP = AddNode(objTreeChildNode2, 64, 71)          ' [AdminInformation]  - [Network Setting]  - [Scan to FTP]
            objTreeChildNodeP = AddNode(objTreeChildNode2, 65, 71)          ' [AdminInformation]  - [Network Setting]  - [Scan to SMB]
            ' The single sign-on node appears only when the device reports at least one security
            ' context.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.SingleSignOnService.SecurityContextList.Count > 0 Then
                objTreeChildNode2 = AddNode(objTreeChildNode, 66, 72)        '[AdminInformation]  - [Network Setting]  - [Single Sign On Setting]
            End If
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsSupportBizhubRA Then
                '[AdminInformation]  - [Network Setting]  - [Remote App Setting]
                objTreeChildNode2 = AddNode(objTreeChildNode, 77, 81)
            End If
            '[AdminInformation] - [Address Setting]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction Then
                objTreeChildNode = AddNode(objTreeNode_AdminInformation, 53, 55)
            End If
            objTreeChildNode = AddNode(objTreeNode_AdminInformation, 73, 67) '[AdminInformation]  - [StandBy/Energy Save Setting]
            objTreeChildNode = AddNode(objTreeNode_AdminInformation, 74, 78) '[AdminInformation]  - [Panel Setting]
            objTreeChildNode2 = AddNode(objTreeChildNode, 95, 94)         '[AdminInformation]  - [Panel Setting]  - [Panel Setting]
            '[AdminInformation] - [Panel Setting]  - [Openapi]
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiApplicationEntryList.Count > 0 Then
                ' The Openapi node and its seven children (items 80 to 86) exist only when at
                ' least one Openapi application entry is present.
                objTreeChildNode2 = AddNode(objTreeChildNode, 79, 83)
                objTreeChildNodeP = AddNode(objTreeChildNode2, 80, 84) '[Openapi Acquire code]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 81, 85) '[Openapi Status Notification Service]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 82, 86) '[Openapi Web Browser]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 83, 87) '[Openapi Scan to Cloud]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 84, 88) '[Openapi Print Service]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 85, 89) '[Openapi MyPrint]
                objTreeChildNodeP = AddNode(objTreeChildNode2, 86, 90) '[Openapi Job Manager]
            End If
            '[Maintenance]
            objTreeChildNode = AddNode(objTreeNode_AdminInformation, 101, 98)
            ' Views for slots 30, 31, 93 and 94 are created now instead of on selection, each for
            ' the function type named in its call. When one of these slots is selected,
            ' treFunc_AfterSelect finds it filled and calls ReView instead of CreateView.
            m_MfpView(30) = AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
            m_MfpView(31) = AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
            m_MfpView(93) = AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterAdmissionType, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
            m_MfpView(94) = AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRejectionType, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
            Return objTreeNode_AdminInformation
        End Function

        ''' <summary>
        ''' Nodeの作成（[AuthInformation]）
        ''' </summary>
        Private Function CreateNode_AuthInformation(ByRef objTreeView As TreeView) As TreeNode

            Dim objTreeNode_AuthInformation As TreeNode
            Dim objTreeChildNode As TreeNode
            Dim objTreeChildNode2 As TreeNode

            objTreeNode_AuthInformation = AddNode(treFunc, 4, 28) '[AuthInformation]

            ' The parameter object decides from the auth settings whether the track node and the
            ' user-account node appear, each independently.
            If m_ParameterInfo.DoTrackSetting_ZusBK(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                objTreeChildNode = AddNode(objTreeNode_AuthInformation, 5, 29)     '[AuthInformation]  - [Track Authentication Setting]
            End If
            If m_ParameterInfo.DoUserSetting_ZusBK(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                objTreeChildNode = AddNode(objTreeNode_AuthInformation, 6, 30)     '[AuthInformation]  - [User Account Setting]
            End If
            ' AuthServerNode is assigned only in this branch. The public Add methods use it later
            ' as the parent for nodes inserted after the tree is built.
            If m_ParameterInfo.DoAuthServerSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode) Then
                '[AuthInformation]  - [Server Setting]
                objTreeChildNode = AddNode(objTreeNode_AuthInformation, 72, 74)
                AuthServerNode = objTreeChildNode
                '[Server List]
                objTreeChildNode2 = AddNode(objTreeChildNode, 105, 75)
                ' Item 49 is added after item 105, and only the item 49 node is remembered as
                ' AuthServerListNode.
                objTreeChildNode2 = AddNode(objTreeChildNode, 49, 75)
                AuthServerListNode = objTreeChildNode2
                'Server Group Setting
                '[AuthInformation]  - [Server Group Setting]
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IsEnable Then
                    objTreeChildNode2 = AddNode(objTreeChildNode, 106, 75)
                    objTreeChildNode2 = AddNode(objTreeChildNode, 107, 75)
                End If
                'Print Easy Authentication Setting
                '[AuthInformation]  - [PrintEasy]
                If Not m_PKIModeRuning AndAlso
                   m_ParameterInfo.DoPrintEasyAuthentication(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    ' Items 108 and 109 use the same condition as the print-easy node below: PKI
                    ' mode off and DoPrintEasyAuthentication true.
                    objTreeChildNode2 = AddNode(objTreeChildNode, 108, 75)
                    objTreeChildNode2 = AddNode(objTreeChildNode, 109, 75)
                End If
                'AuthLdapServerSetting
                '[AuthInformation]  - [Authentication LDAP Server Setting]
                objTreeChildNode2 = AddNode(objTreeChildNode, 100, 74)
                'Follow： Get node information for import ldap server setting
                If Not m_PKIModeRuning AndAlso
                   m_ParameterInfo.DoAuthLdapServerSetting(
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting,
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then

                    ' With PKI mode off and LDAP settings allowed, item 70 gets a node, an eagerly
                    ' built view and a child card-write node (item 102). Both nodes are remembered
                    ' and both flags are set, so the public Add methods refuse to insert them a
                    ' second time.
                    objTreeChildNode2 = AddNode(objTreeChildNode, 70, 70)

                    m_MfpView(70) = AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapServerSetting, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
                    AuthLadSetNode = objTreeChildNode2
                    m_ExsitAuthLadSetNode = True
                    Dim tempOpeDefaultNode As TreeNode
                    tempOpeDefaultNode = AddNode(objTreeChildNode2, 102, 97)
                    AuthLdapCardInformationWriteSettingNode = tempOpeDefaultNode
                    m_bExistAuthLdapCardInformationWriteSettingNode = True


                Else
                    ' Only the LDAP flag is cleared in this branch, and the card-write flag keeps
                    ' its value.
                    m_ExsitAuthLadSetNode = False
                End If
                'PrintEasyAuthentication ( view-(Auth-PrintEasy))
                If Not m_PKIModeRuning AndAlso
                   m_ParameterInfo.DoPrintEasyAuthentication(
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    ' Builds the print-easy node (item 71) with its view and remembers the node.
                    ' The flag lets AddPrintEasySettingNode and RemovePrintEasySettingNode tell
                    ' whether the node is present.
                    objTreeChildNode2 = AddNode(objTreeChildNode, 71, 76)
                    m_MfpView(71) = AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.PrintEasyAuthentication, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
                    PrintEasyAuthNode = objTreeChildNode2
                    m_ExsitPrintEasySetNode = True
                Else
                    m_ExsitPrintEasySetNode = False
                End If
            End If
            'AuthInformation - External Server Setting
            '[AuthInformation]  - [External Server Setting]
            If m_ParameterInfo.DoAuthExtServerSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode) Then
                ' The external-server node needs DoAuthExtServerSetting to be true, and its
                ' children are chosen one by one below.
                objTreeChildNode = AddNode(objTreeNode_AuthInformation, 89, 91)
                If Not m_PKIModeRuning AndAlso
                   m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthCasheFunction.ToUpper = "Enable".ToUpper Then

                    objTreeChildNode2 = AddNode(objTreeChildNode, 90, 92)
                End If
                If m_ParameterInfo.DoExServerDownSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode) Then
                    objTreeChildNode2 = AddNode(objTreeChildNode, 91, 93)
                End If
                ' An exact, case-sensitive string comparison decides whether item 96 is added.
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
                    objTreeChildNode2 = AddNode(objTreeChildNode, 96, 91)
                End If
            End If
            'AuthInformation - Card Permission
            '[AuthInformation]  - [Card permission settings]
            If Not m_ParameterInfo.DoAuthMiddleServerSetting(
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode) Then

                If m_ParameterInfo.ShowAuthDeviceInfo(
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then

                    objTreeChildNode = AddNode(objTreeNode_AuthInformation, 67, 66)
                End If

                objTreeChildNode = AddNode(objTreeNode_AuthInformation, 69, 65)
            End If
            ' The view for slot 69 is built whether or not its node was added above.
            m_MfpView(69) =
                AbstractMfpView.CreateView(
                    CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthProhibitionSetting,
                    m_DeviceManagementInfo,
                    m_DeviceInfo,
                    m_ParameterInfo)

            Return objTreeNode_AuthInformation

        End Function
        Public Function AddAuthLdapServerSettingNode() As Boolean
            Dim ret As Boolean = False
            Try
                ' Returns early when there is no server node or the LDAP node is already
                ' flagged present. Otherwise the node goes under AuthServerNode.
                If AuthServerNode Is Nothing OrElse
                    m_ExsitAuthLadSetNode Then
                    Return False

                End If
                ' Nodes.Add appends, so a re-added LDAP node ends up after the existing server
                ' children rather than at its first position. Its card-write child is not
                ' recreated here.
                AddAuthLdapServerSetting(treFunc)
                ret = True
                ' The flag is set only after the insert returns. An exception during the insert is
                ' swallowed, and the method then returns False.
                m_ExsitAuthLadSetNode = True
            Catch ex As Exception

            End Try
            Return ret

        End Function


        Public Function RemoveAuthLdapServerSettingNode() As Boolean
            Dim ret As Boolean = False
            Try
                ' Returns False only when there is neither a remembered node nor a raised flag.
                ' Otherwise it calls Remove on AuthLadSetNode.
                If AuthLadSetNode Is Nothing AndAlso
                    Not m_ExsitAuthLadSetNode Then
                    Return False

                End If
                ' TreeNode.Remove detaches the node together with its children, which includes the
                ' card-write node when it is present. This method does not change the card-write
                ' flag.
                RemoveAuthLdapServerSetting(treFunc)
                ret = True
                m_ExsitAuthLadSetNode = False
            Catch ex As Exception

            End Try
            Return ret

        End Function
        Public Function AddPrintEasySettingNode() As Boolean
            Dim ret As Boolean = False
            Try
                ' Works like AddAuthLdapServerSettingNode: it needs the remembered server node and
                ' refuses to add a second print-easy node.
                If AuthServerNode Is Nothing OrElse
                    m_ExsitPrintEasySetNode Then
                    Return False

                End If
                AddPrintEasySetting(treFunc)
                ret = True
                m_ExsitPrintEasySetNode = True
            Catch ex As Exception

            End Try
            Return ret

        End Function


        Public Function RemovePrintEasySettingNode() As Boolean
            Dim ret As Boolean = False
            Try
                ' Returns False only when there is neither a remembered print-easy node nor a
                ' raised flag. Otherwise it detaches PrintEasyAuthNode.
                If PrintEasyAuthNode Is Nothing AndAlso
                    Not m_ExsitPrintEasySetNode Then
                    Return False

                End If
                RemovePrintEasySetting(treFunc)
                ret = True
                m_ExsitPrintEasySetNode = False
            Catch ex As Exception

            End Try
            Return ret

        End Function

        Public Function AddAuthLdapCardInformationWriteSettingNode() As Boolean
            Dim ret As Boolean = False
            Try
                ' The card-write node can only go under a remembered LDAP node. When the LDAP node
                ' was absent, AddAuthLdapServerSettingNode has to run first.
                If AuthLadSetNode IsNot Nothing AndAlso
                    Not m_bExistAuthLdapCardInformationWriteSettingNode Then

                    AddAuthLdapCardInformationWriteSetting(treFunc)
                    ret = True
                    m_bExistAuthLdapCardInformationWriteSettingNode = True
                Else
                    Return False
                End If
            Catch ex As Exception

            End Try
            Return ret

        End Function

        Public Function RemoveAuthLdapCardInformationWriteSettingNode() As Boolean
            Dim ret As Boolean = False
            Try
                ' Only the flag is checked here, and the node that gets detached is the one stored
                ' in AuthLdapCardInformationWriteSettingNode.
                If Not m_bExistAuthLdapCardInformationWriteSettingNode Then
                    Return False
                End If
                RemoveAuthLdapCardInformationWriteSetting(treFunc)
                ret = True
                m_bExistAuthLdapCardInformationWriteSettingNode = False
            Catch ex As Exception

            End Try
            Return ret

        End Function

        Private Function AddAuthLdapCardInformationWriteSetting(ByRef objTreeView As TreeView) As TreeNode
            ' Returns the parent LDAP node, not the new child, and keeps the child in
            ' AuthLdapCardInformationWriteSettingNode for later removal.
            Dim returnNode As TreeNode = AuthLadSetNode
            AuthLdapCardInformationWriteSettingNode = Me.AddNode(returnNode, 102, 97)
            Return returnNode

        End Function

        Private Function RemoveAuthLdapCardInformationWriteSetting(ByRef objTreeView As TreeView) As TreeNode
            AuthLdapCardInformationWriteSettingNode.Remove()
            Return Nothing
        End Function
        Public Property IsAuthLdapCardInformationWriteSettingExist() As Boolean
            Get
                Return m_bExistAuthLdapCardInformationWriteSettingNode
            End Get
            Set(ByVal bIsExist As Boolean)
                ' Setting the flag directly changes what the card-write Add and Remove methods
                ' will accept, without touching the tree.
                m_bExistAuthLdapCardInformationWriteSettingNode = bIsExist
            End Set
        End Property

        Public ReadOnly Property PKIModeRuning() As Boolean
            Get
                Return m_PKIModeRuning
            End Get
        End Property

        Public ReadOnly Property ExistsAuthLdapSetingNode() As Boolean
            Get
                Return m_ExsitAuthLadSetNode
            End Get
        End Property

        Private Function AddAuthLdapServerSetting(ByRef objTreeView As TreeView) As TreeNode
            ' Returns the server node that was used as the parent, and stores the new item 70 node
            ' in AuthLadSetNode.
            Dim returnNode As TreeNode = AuthServerNode
            AuthLadSetNode = Me.AddNode(returnNode, 70, 70)
            Return returnNode

        End Function

        Private Function RemoveAuthLdapServerSetting(ByRef objTreeView As TreeView) As TreeNode
            AuthLadSetNode.Remove()
            Return Nothing
        End Function

        Public ReadOnly Property ExsitPrintEasySettingNode() As Boolean
            Get
                Return m_ExsitPrintEasySetNode
            End Get
        End Property

        Private Function AddPrintEasySetting(ByRef objTreeView As TreeView) As TreeNode
            ' Returns the server node that was used as the parent, and stores the new item 71 node
            ' in PrintEasyAuthNode.
            Dim returnNode As TreeNode = AuthServerNode
            PrintEasyAuthNode = Me.AddNode(returnNode, 71, 76)
            Return returnNode

        End Function

        Private Function RemovePrintEasySetting(ByRef objTreeView As TreeView) As TreeNode
            PrintEasyAuthNode.Remove()
            Return Nothing
        End Function

        Private Function CreateNode_AuthInformationVLAN() As TreeNode

            Dim objTreeNode_AuthInformationVLAN As TreeNode

            ' The VLAN sections use items 110 to 116 and read DeviceDataVLAN instead of
            ' DeviceData, so their nodes have their own slots in the parameter tables.
            objTreeNode_AuthInformationVLAN = AddNode(treFunc, 110, 28) '[AuthInformation]
            'AuthInformation - User Account Setting
            If m_ParameterInfo.DoUserSetting_ZusBK(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) Then
                AddNode(objTreeNode_AuthInformationVLAN, 111, 30) '[AuthInformation]  - [User Account Setting]
            End If
            'AuthInformation - Card Permission
            If Not m_ParameterInfo.DoAuthMiddleServerSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode) Then
                If m_ParameterInfo.ShowAuthDeviceInfo(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
                    AddNode(objTreeNode_AuthInformationVLAN, 116, 66) '[AuthInformation]  - [Card permission settings]
                End If
            End If

            Return objTreeNode_AuthInformationVLAN

        End Function

        ''' <summary>
        ''' Nodeの作成（[AbbrInformation]） ※VLAN対策
        ''' </summary>
        Private Function CreateNode_AbbrInformationVLAN(ByRef objTreeView As TreeView) As TreeNode

            Dim objTreeNode_AbbrInformation As TreeNode
            Dim objTreeChildNode As TreeNode

            ' The VLAN abbreviation section always has its three children, items 113 to 115.
            objTreeNode_AbbrInformation = AddNode(treFunc, 112, 31) '[AbbrInformation]
            objTreeChildNode = AddNode(objTreeNode_AbbrInformation, 113, 32) '[AbbrInformation]  - [Press]
            objTreeChildNode = AddNode(objTreeNode_AbbrInformation, 114, 33) '[AbbrInformation]  - [LDAP]
            objTreeChildNode = AddNode(objTreeNode_AbbrInformation, 115, 34) '[AbbrInformation]  - [Registered application]

            Return objTreeNode_AbbrInformation

        End Function

        ''' <summary>
        ''' Nodeの作成（[AbbrInformation]）
        ''' </summary>
        Private Function CreateNode_AbbrInformation(ByRef objTreeView As TreeView) As TreeNode

            Dim objTreeNode_AbbrInformation As TreeNode

            ' Children are listed in display order, so item 68 appears between items 10 and 11.
            objTreeNode_AbbrInformation = AddNode(treFunc, 7, 31) '[AbbrInformation]
            AddNode(objTreeNode_AbbrInformation, 8, 32)
            AddNode(objTreeNode_AbbrInformation, 9, 33)
            AddNode(objTreeNode_AbbrInformation, 10, 34)
            AddNode(objTreeNode_AbbrInformation, 68, 64)
            AddNode(objTreeNode_AbbrInformation, 11, 35)
            AddNode(objTreeNode_AbbrInformation, 12, 36)
            AddNode(objTreeNode_AbbrInformation, 13, 37)

            Return objTreeNode_AbbrInformation

        End Function

        ''' <summary>
        ''' Nodeの作成（[BoxInformation]）
        ''' </summary>
        Private Function CreateNode_BoxInformation(ByRef objTreeView As TreeView) As TreeNode

            Dim objTreeNode_BoxInformation As TreeNode

            ' The box section has a single child, item 76.
            objTreeNode_BoxInformation = AddNode(treFunc, 14, 38) '[BoxInformation]
            AddNode(objTreeNode_BoxInformation, 76, 80)

            Return objTreeNode_BoxInformation

        End Function

        ''' <summary>
        ''' TreeViewにノードを追加（表示文字列指定）
        ''' </summary>
        Private Function AddNode(ByVal objTreeView As TreeView, ByVal strText As String, ByVal intItem As Integer, ByVal intImageIndex As Integer) As TreeNode
            ' The overloads differ only in where the text comes from and whether the node is a
            ' root or a child. Each of them trims the text and passes the new node to
            ' SetNodeParameter.
            Return SetNodeParameter(objTreeView.Nodes.Add(GetNodeTitle(strText)), intItem, intImageIndex)
        End Function

        ''' <summary>
        ''' TreeViewにノードを追加
        ''' </summary>
        Private Function AddNode(ByVal objTreeView As TreeView, ByVal intItem As Integer, ByVal intImageIndex As Integer) As TreeNode
            Return SetNodeParameter(objTreeView.Nodes.Add(GetNodeTitle(m_ParameterInfo.FunctionStringArray(intItem))), intItem, intImageIndex)
        End Function

        ''' <summary>
        ''' 親ノードに子ノードを追加
        ''' </summary>
        Private Function AddNode(ByVal objTreeNode As TreeNode, ByVal intItem As Integer, ByVal intImageIndex As Integer) As TreeNode
            Return SetNodeParameter(objTreeNode.Nodes.Add(GetNodeTitle(m_ParameterInfo.FunctionStringArray(intItem))), intItem, intImageIndex)
        End Function

        ''' <summary>
        ''' ノードの表示文字列を取得
        ''' </summary>
        Private Function GetNodeTitle(ByVal strTitle As String) As String
            Return strTitle.Trim()
        End Function

        ''' <summary>
        ''' ノードのフォント、イメージ、項目値を設定
        ''' </summary>
        Private Function SetNodeParameter(ByVal objTreeNode As TreeNode, ByVal intItem As Integer, ByVal intImageIndex As Integer) As TreeNode
            ' Gives each node its own Font object built from the tree's font and style.
            objTreeNode.NodeFont = New Font(treFunc.Font, treFunc.Font.Style)
            objTreeNode.SelectedImageIndex = intImageIndex
            objTreeNode.ImageIndex = intImageIndex
            ' Tag carries the item's function value. SelectedFunction reads it back, and
            ' treFunc_AfterSelect maps it to a slot with Array.IndexOf, which returns the first
            ' matching index when a value occurs more than once.
            objTreeNode.Tag = m_ParameterInfo.FunctionValueArray(intItem)
            ' Records the node for its item index. A later node with the same index replaces the
            ' earlier entry.
            m_ParameterInfo.FunctionNodeArray(intItem) = objTreeNode
            Return objTreeNode
        End Function

        ''' <summary>
        ''' フォームを閉じる前の確認
        ''' </summary>
        Private Sub FDeviceView_Closing(ByVal sender As Object, ByVal e As CancelEventArgs)
            '処理中のスレッドがある場合は閉じない
            If myThread IsNot Nothing AndAlso myThread.IsAlive Then
                ' Closing is refused while the worker thread is still running.
                e.Cancel = True
                Return
            End If

            ' Closing also needs myCanClose or myCancelEnd to be set. Otherwise it is cancelled
            ' without a prompt.
            If Not myCanClose AndAlso Not myCancelEnd Then
                e.Cancel = True
                Return
            End If

            ' AskEditedOrError fills the result with errors and edits, and either kind triggers
            ' the confirmation below.
            Dim objCheckResult As New CCheckResult
            m_CloseCancel = False
            AskEditedOrError(objCheckResult)
            Dim blnExistsChange As Boolean = objCheckResult.Errors.IsExistsErrorData Or objCheckResult.Edited.IsExistsEditedData
            ' m_CloseCancel was reset to False above and becomes True only when the user answers
            ' No, in which case the close is cancelled.
            Me.Tag = False

            '編集中またはエラーの項目がある場合は確認する
            If blnExistsChange AndAlso
               MessageBox.Show(CResource.GetResource("Message_WindowClose", "", "") & Environment.NewLine &
                               "- " & m_DeviceManagementInfo.RegisterName & "(" & m_DeviceManagementInfo.HostAddress & ")",
                               m_ParameterInfo.MessageBoxTitle,
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Exclamation) = DialogResult.No Then
                e.Cancel = True
                m_CloseCancel = True
            End If
        End Sub

        ''' <summary>
        ''' ノード選択時に対応する画面を表示
        ''' </summary>
        Private Sub treFunc_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs)
            Try
                ' Layout is suspended while the panel content is swapped and resumed in Finally,
                ' so it is also resumed after an error.
                Me.SuspendLayout()
                ' Clear removes the previous view from the panel without disposing it. The view
                ' stays cached in m_MfpView until FormRefrash disposes it.
                pnlView.Controls.Clear()
                Me.Cursor = Cursors.WaitCursor

                Dim objSelectedFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType = SelectedFunction()
                ' The slot index equals the item index because node Tags come from
                ' FunctionValueArray. A value missing from the array gives -1, the indexing then
                ' fails, and the Catch shows the message.
                Dim intIndex As Integer = Array.IndexOf(m_ParameterInfo.FunctionValueArray, objSelectedFunction)

                ' The first selection of an item creates its view. Later selections reuse the
                ' cached view and call ReView on it.
                If m_MfpView(intIndex) Is Nothing Then
                    m_MfpView(intIndex) = AbstractMfpView.CreateView(objSelectedFunction, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
                Else
                    m_MfpView(intIndex).ReView(objSelectedFunction, m_MfpView(intIndex))
                End If

                pnlView.Controls.Add(m_MfpView(intIndex))
                SetViewStyle(m_MfpView(intIndex))
                m_ParameterInfo.SelectedFunction = objSelectedFunction
                ' The selection and the whole view array are handed to the parameter object before
                ' the menus and the title are refreshed.
                m_ParameterInfo.AbstractMfpView = m_MfpView
                SetMenuEnabled()
                DispFormTitle(intIndex)
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, m_ParameterInfo.MessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.ResumeLayout()
            End Try
        End Sub

        ''' <summary>
        ''' 表示画面のスタイル設定
        ''' </summary>
        Private Sub SetViewStyle(ByVal ctrl As Control)
            Try
                ' Any failure to dock the view is ignored.
                ctrl.Dock = DockStyle.Fill
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' 選択中の項目を取得
        ''' </summary>
        Private Function SelectedFunction() As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
            ' DirectCast needs a selected node whose Tag holds a FunctionTreeNodeType. With no
            ' selected node, reading Tag throws.
            Return DirectCast(SelectedNode().Tag, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        End Function

        ''' <summary>
        ''' 選択中のノードを取得
        ''' </summary>
        Private Function SelectedNode() As TreeNode
            Return treFunc.SelectedNode
        End Function

        ''' <summary>
        ''' 指定項目のノードを取得
        ''' </summary>
        Private Function SelectedNode(ByVal objSelectedFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As TreeNode
            ' Delegates to SearchNode over the whole tree. InitFunctionTree uses this overload to
            ' restore the requested selection after a rebuild.
            Return SearchNode(treFunc.Nodes, objSelectedFunction)
        End Function


#End Region

    End Class
End Namespace
