' Declares part of a Windows Forms window that doubles as a plugin action, implementing both
' pluginAction and IAction through the events it declares. The constructor takes the plugin object
' and runs three steps in order: InitializeComponent, JoinHandlers, then myInit with that object.
' Besides the menu, tree, panel, button and status-bar controls, the class keeps device and
' parameter data, the target device and action identifiers, two kinds of timers, a worker thread
' reference and several flags. Since the class is Partial, these fields can be used by the other
' parts of the same class.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DRADEVIO.bt.psda.Core.PluginAppInterface
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl.AccessEnum.AccessType
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl.AccessEnum.AccessStatus


Namespace GUI.Main

    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form
        Implements Global.DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction, pluginInterface.IAction

        'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' components stays Nothing if no component was ever added to it, so the check avoids a
            ' NullReferenceException; it is also skipped when disposing is False, because managed
            ' objects must not be touched during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' The base call runs on every path, whether disposing is True or False, so the Form
            ' always releases its own resources after the container is handled.
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナーで必要です。
        Private components As System.ComponentModel.IContainer

        ''' <summary>
        ''' The controls are declared without initializers, so each stays Nothing until assigned;
        ''' Friend lets other classes in the same assembly reach them directly.
        ''' </summary>
        Friend StatusBar1 As System.Windows.Forms.StatusStrip
        Friend StatusBarPanel1 As System.Windows.Forms.ToolStripStatusLabel
        Friend pnlButton As System.Windows.Forms.Panel
        Friend btnLoad_AcsD As System.Windows.Forms.Button
        Friend btnWrite_AcsD As System.Windows.Forms.Button
        Friend pnlMain As System.Windows.Forms.Panel
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend mnuMain As System.Windows.Forms.MenuStrip
        Friend mnuFile As System.Windows.Forms.ToolStripMenuItem
        Friend mnuLoadFromDevice As System.Windows.Forms.ToolStripMenuItem
        Friend mnuWriteToDevice As System.Windows.Forms.ToolStripMenuItem
        Friend mnuLineReadWrite As System.Windows.Forms.ToolStripSeparator
        Friend mnuFileImport As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileImportFromFile As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileImportFromLDAP As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileImportFromDevice As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileImportFromFileAll As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileExport As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileExportUser As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileExportTrack As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileExportAddress As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileExportAll As System.Windows.Forms.ToolStripMenuItem
        Friend mnuLineClose As System.Windows.Forms.ToolStripSeparator
        Friend mnuFileClose As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEdit As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEditCopy As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEditPaste As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEditRemove As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEditSearch As System.Windows.Forms.ToolStripMenuItem
        Friend mnuListColumnSetting As System.Windows.Forms.ToolStripMenuItem
        Friend mnuAddressSettingClear As System.Windows.Forms.ToolStripMenuItem
        Friend imgForTree As System.Windows.Forms.ImageList
        Friend pnlLeft As System.Windows.Forms.Panel
        Friend Splitter1 As System.Windows.Forms.Splitter
        Friend pnlView As System.Windows.Forms.Panel
        Friend treFunc As System.Windows.Forms.TreeView
        Friend lblSelectFunction_Acs As System.Windows.Forms.Label
        Friend mnuClearCounter As System.Windows.Forms.ToolStripMenuItem
        Friend mnuSettingLimit As System.Windows.Forms.ToolStripMenuItem
        Friend mnuAuthSetting As System.Windows.Forms.ToolStripMenuItem
        Friend mnuAuthModeChange As System.Windows.Forms.ToolStripMenuItem
        Friend mnuAuthCounterDivisionChange As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEditAdd As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEditModify As System.Windows.Forms.ToolStripMenuItem
        Friend mnuLineEdit1 As System.Windows.Forms.ToolStripSeparator
        Friend mnuLineEdit3 As System.Windows.Forms.ToolStripSeparator
        Friend mnuLineEdit4 As System.Windows.Forms.ToolStripSeparator
        Friend mnuLineEdit2 As System.Windows.Forms.ToolStripSeparator
        Friend mnuAbbrSetting As System.Windows.Forms.ToolStripMenuItem
        Friend mnuEditSetDefault As System.Windows.Forms.ToolStripMenuItem
        Friend mnuSettingLimitTrack As System.Windows.Forms.ToolStripMenuItem
        Friend mnuSettingLimitUser As System.Windows.Forms.ToolStripMenuItem
        Friend mnuClearCounterTrack As System.Windows.Forms.ToolStripMenuItem
        Friend mnuClearCounterUser As System.Windows.Forms.ToolStripMenuItem
        ''' <summary>
        ''' HelpProvider1 is Public, unlike the Friend controls around it, so code outside this
        ''' assembly can also read or replace it.
        ''' </summary>
        Public HelpProvider1 As System.Windows.Forms.HelpProvider
        Friend lnkHelp As System.Windows.Forms.LinkLabel
        Friend mnuFileImportFromICCardFile As System.Windows.Forms.ToolStripMenuItem
        Friend mnuAuthRestore As System.Windows.Forms.ToolStripMenuItem
        Friend mnuFileImportFromOldDeviceFile As System.Windows.Forms.ToolStripMenuItem
        Friend btnCancel_AcsD As System.Windows.Forms.Button
        ''' <summary>
        ''' A Forms Timer raises Tick on the UI thread, unlike the System.Threading timers below,
        ''' whose callbacks run on thread-pool threads.
        ''' </summary>
        Friend Timer1 As System.Windows.Forms.Timer
        Friend prgSequence As ToolStripProgressBar
        Friend mnuFileImportFromHidICCardFile As System.Windows.Forms.ToolStripMenuItem
        Friend mnuLineCloseS As ToolStripSeparator
        Friend mnuFileExportRtua As ToolStripMenuItem
        Friend mnuFileImportRtua As ToolStripMenuItem
        Friend lblDeviceStatus As ToolStripStatusLabel
        Friend mnuFileImportFromH10301File As ToolStripMenuItem
        Friend mnuFileImportFromH10302File As ToolStripMenuItem
        Friend mnuFileImportFromH10304File As ToolStripMenuItem
        Friend mnuFileImportFromICCardFileSerial As ToolStripMenuItem

#Region "publicConstantField"
        ''' <summary>
        ''' Public Const string keys: any code can refer to the same key text, and each use is
        ''' compiled as the literal itself, so changing a value needs every referencing assembly
        ''' rebuilt.
        ''' </summary>
        Public Const DEF_PLUGINID As String = "pluginid"
        Public Const DEF_EXTENSIONID As String = "extensionid"
        Public Const DEF_ACTIONID As String = "actionid"
        Public Const DEF_WINDOW_STYLE As String = "WindowStyle"
        Public Const DEF_APPLICATION_FOLDER As String = "ApplicationFolder"
        Public Const DEF_APPSYSTEM_FOLDER As String = "AppSystemFolder"
        Public Const DEF_DOCUMENT_FOLDER As String = "DocumentFolder"
        Public Const DEF_PLUGIN_FOLDER As String = "PluginFolder"
        Public Const DEF_IS_GENERIC As String = "IsGeneric"
        Public Const DEF_LANGUAGE As String = "Language"
        Public Const DEF_SMB_HOST_NAME As String = "SmbHostName"
        Public Const DEF_HOST_MAC_ADDRESS As String = "HostMacAddress"
        Public Const DEF_LOGIN_USER_NAME As String = "LoginUserName"
        Public Const DEF_AUTOPROTECT_ENABLE As String = "AutoprotectEnable"
        Public Const DEF_AUTOPROTECT_PASSWORD As String = "AutoprotectPassword"
        Public Const DEF_AUTOPROTECT_TIMEOUT As String = "AutoprotectTimeout"
        Public Const DEF_LDAPSERVER_LIST As String = "LdapServerList"
        Public Const DEF_SNMPSEARCHSETTING_LIST As String = "SnmpSearchSettingList"
#End Region

#Region "member"
        ''' <summary>
        ''' A single event declaration satisfies the matching event in both interfaces at once, so
        ''' one RaiseEvent reaches handlers attached through either interface.
        ''' </summary>
        Public Event OnDeviceInfoEditLock As EventHandler(Of EditLockEventArgs) Implements IAction.OnDeviceInfoEditLock, bt.psda.pluginAction.PluginImpl.pluginAction.OnDeviceInfoEditLock
        Public Event OnAccess As EventHandler(Of DeviceAccessEventArgs) Implements IAction.OnAccess, bt.psda.pluginAction.PluginImpl.pluginAction.OnAccess
        Public Event OnExit As EventHandler(Of DeviceAccessEventArgs) Implements IAction.OnExit, bt.psda.pluginAction.PluginImpl.pluginAction.OnExit
        ''' <summary>
        ''' Unlike the three events above, this one implements only the IAction member.
        ''' </summary>
        Public Event OnDeviceInfoChanged As EventHandler(Of DeviceInfoChangedEventArgs) Implements IAction.OnDeviceInfoChanged

        ''' <summary>
        ''' Starts as Nothing; the constructor receives the plugin object and passes it on to
        ''' myInit.
        ''' </summary>
        Private m_HeliosRENNEVOPh21MRPlugin As CHeliosRENNEVOPh21MRPlugin

        Private myAccessStatus As Integer
        Private myThread As Threading.Thread
        ''' <summary>
        ''' Field initializers run before the constructor body, so this controller already exists
        ''' when InitializeComponent, JoinHandlers and myInit run.
        ''' </summary>
        Private m_AuthDeviceController As Global.DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl.CAuthDeviceController = Global.DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl.CAuthDeviceController.CreateDefaultInstance(False)
        Private m_ParameterInfo As CParameterInfo
        Private m_DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
        Private m_DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevice

#Region "Action member"
        Private m_TargetDevice As Bean
        ''' <summary>
        ''' A StringCollection accepts duplicate and Nothing entries, and it stays Nothing until a
        ''' collection is assigned.
        ''' </summary>
        Private m_TargetDeviceKeyList As Specialized.StringCollection
        Private m_PluginID As String
        Private m_ExtensionID As String
        Private m_ActionID As String
        Private m_AccessInfoBean As Bean
#End Region

        ''' <summary>
        ''' As an enum-typed field it starts at the enum's zero value, not Nothing.
        ''' </summary>
        Private myTargetFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
        Private m_StepValue As Integer   'プログレスバーのステップ値

        ''' <summary>
        ''' System.Threading timer callbacks run off the UI thread, so any callback that touches
        ''' controls such as prgSequence must marshal the call to the form's thread with Invoke or
        ''' BeginInvoke.
        ''' </summary>
        Private m_ProgressTimer As System.Threading.Timer
        Private m_StartTimer As System.Threading.Timer
        ''' <summary>
        ''' Both flags start as False.
        ''' </summary>
        Private myTaskEnd As Boolean
        Private myCancelEnd As Boolean
        ''' <summary>
        ''' Being Const, these two values are fixed at compile time, whereas m_TimerInterVal below
        ''' also starts at 100 but can be changed at run time.
        ''' </summary>
        Private Const TIMER_INTERVAL As Integer = 100
        Private Const PROGRESS_VALUE As Integer = 10

        ''' <summary>
        ''' The array reference is Nothing until one is allocated, so its length cannot be read
        ''' before then.
        ''' </summary>
        Private m_MfpView() As AbstractMfpView

        Private m_LogFolderPath As String

        Private m_MessageBox As Library.CMessageBox

        Private m_IsTypeAPluginMode As Boolean

        Private m_AppOption As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption

#Region "未登録ノード保存・表示フラグ"
        ''' <summary>
        ''' A TreeNode can hold only one position in one tree at a time, so keeping separate
        ''' references lets a node exist even while it is outside treFunc's Nodes collection.
        ''' </summary>
        Private AuthLdapCardInformationWriteSettingNode As System.Windows.Forms.TreeNode
        Private m_bExistAuthLdapCardInformationWriteSettingNode As Boolean
        Private AuthServerNode As System.Windows.Forms.TreeNode
        Private AuthLadSetNode As System.Windows.Forms.TreeNode
        Private AuthServerListNode As System.Windows.Forms.TreeNode
        Private PrintEasyAuthNode As System.Windows.Forms.TreeNode

        ''' <summary>
        ''' Both flags start as False.
        ''' </summary>
        Private m_ExsitAuthLadSetNode As Boolean
        Private m_ExsitPrintEasySetNode As Boolean
#End Region

#Region "PKIモード実行中フラグ"
        ''' <summary>
        ''' Starts as False.
        ''' </summary>
        Private m_PKIModeRuning As Boolean
#End Region

#Region "キーインデックス"
        ''' <summary>
        ''' Starts as 0.
        ''' </summary>
        Private m_KeyIndex As Integer
#End Region

#Region "2017/07/24 タスクトレイ優化(識別用フラグ)"
        ''' <summary>
        ''' Starts as False.
        ''' </summary>
        Private m_CloseCancel As Boolean
#End Region

#End Region

#Region "property"
        ''' <summary>
        ''' Starts as False.
        ''' </summary>
        Private m_EnableCancelBtn As Boolean                     'キャンセルボタンの可/不可を格納するプロパティ

        Private m_autoCreate As Boolean
        Private m_boxNameToUserName As Boolean

#Region "Action property"
        Private myCulture As Globalization.CultureInfo 'Pluginセットアップから受取る情報
        ''' <summary>
        ''' Because a Boolean field defaults to False, closing is disallowed from construction until
        ''' code sets this to True.
        ''' </summary>
        Private myCanClose As Boolean             'Close可/不可フラグTrue=可、False=不可
        ''' <summary>
        ''' Starts as 0.
        ''' </summary>
        Private m_NextProgressValue As Integer
        Private m_MfpAccessIsErrorEnd As Boolean
#End Region

        ''' <summary>
        ''' Holds a second CDeviceManagementInfo reference next to m_DeviceManagementInfo; if both
        ''' point to the same object, a change through one shows through the other.
        ''' </summary>
        Private bkDeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
        Private myStatus As String
        ''' <summary>
        ''' These fields start with explicit values instead of Nothing, so string operations on them
        ''' cannot throw a NullReferenceException before first assignment.
        ''' </summary>
        Private m_TypeAPluginMode As String = "_None"
        Private m_ErrorMessage As String = ""
        Private m_Discription1 As String = ""
        ''' <summary>
        ''' Starts with the same text as DEF_LASTERRORLEVEL_INFOMATION, the "I" level, rather than
        ''' the "E" level.
        ''' </summary>
        Private m_ErrorLevel As String = "I"
        Private m_ProcessingTime As Integer = 30
        Private m_TimerInterVal As Integer = 100
        ''' <summary>
        ''' These two are instance fields, not Const, so every form instance holds its own copy of
        ''' "E" and "I".
        ''' </summary>
        Private DEF_LASTERRORLEVEL_ERROR As String = "E"
        Private DEF_LASTERRORLEVEL_INFOMATION As String = "I"
#End Region

        ''' <summary>
        ''' The order matters: the control fields are Nothing until InitializeComponent assigns
        ''' them, so JoinHandlers and myInit must come after it if they use any control.
        ''' </summary>
        Public Sub New(ByVal _Phase3Plugin As CHeliosRENNEVOPh21MRPlugin)
            InitializeComponent()
            ' Runs after every control exists and before myInit.
            JoinHandlers()
            ' Runs last, with the plugin object passed in, after the controls and handlers are set
            ' up.
            myInit(_Phase3Plugin)
        End Sub

    End Class

End Namespace
