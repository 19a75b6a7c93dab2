' Holds the state that the change-auth-mode wizard carries between its pages and hands back to its
' caller. This includes the device and management info being edited, the template auth list and
' chosen index, the target mode, option strings and flags, plus log and data folders, crypto key
' and message title. Every property is a plain get/set over its field with no checks, so callers
' must keep values consistent themselves, such as keeping SelectedIndex within AuthTemplateList.
' The constants give fixed user counts in HDD-on/off and VLAN variants.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth

Namespace GUI.Main.ChangeAuthMode

    Public Class CWizardSetting

        Private m_ManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
        Private m_Device As v4.DataObjectV751.CDevice
        Private m_AuthTemplateList As v2.Plugin.InterfaceDefine.Template.CAuthSettingCollection
        ''' <summary>
        ''' Defaults to 0, the first entry, until a page sets it. Nothing here checks it against the
        ''' length of AuthTemplateList.
        ''' </summary>
        Private m_SelectedIndex As Integer
        Private m_CanSetBoxDeleteOpt As Boolean

        ''' <summary>
        ''' EndWithSuccess and IsSettinged start False, and no member of this class sets them.
        ''' </summary>
        Public EndWithSuccess As Boolean
        Public LogFolderPath As String
        Public DataFolderPath As String
        Public CryptoKey As String
        Public MessageBoxTitle As String

        Public IsSettinged As Boolean

        ''' <summary>
        ''' The VLAN variants are half the plain ones (800 to 400, 80 to 40, 1000 to 500, 100 to
        ''' 50). Each HDD-off value is a tenth of its HDD-on partner (800 to 80, 1000 to 100, 300 to
        ''' 30, 400 to 40, 500 to 50).
        ''' </summary>
        Public Const DEFAULTASSIGNEDAUTHUSER As Integer = 800
        Public Const DEFAULTASSIGNEDAUTHUSER_HDD_OFF As Integer = 80
        Public Const DEFAULT_TOTAL_COUNT_HDD_ON As Integer = 1000
        Public Const DEFAULT_TOTAL_COUNT_HDD_OFF As Integer = 100
        Public Const DEFAULT_EXTSVR_COUNT_HDD_ON As Integer = 300
        Public Const DEFAULT_EXTSVR_COUNT_HDD_OFF As Integer = 30
        Public Const DEFAULTASSIGNEDAUTHUSER_WITH_VLAN As Integer = 400
        Public Const DEFAULTASSIGNEDAUTHUSER_HDD_OFF_WITH_VLAN As Integer = 40
        Public Const DEFAULT_TOTAL_COUNT_HDD_ON_WITH_VLAN As Integer = 500
        Public Const DEFAULT_TOTAL_COUNT_HDD_OFF_WITH_VLAN As Integer = 50

        Private m_logFileName As String
        ''' <summary>
        ''' Starts at None, which has the value of Disable (no authentication), so the select page
        ''' marks "None" as the choice when the list offers it.
        ''' </summary>
        Private m_AffterSimpleAuthenticateMode As CAuthSetting.EAuthModeSimple_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.None
        Private m_BoxDeleteOption As String
        Private m_IsVLAN_Detail As Boolean
        ''' <summary>
        ''' Starts at 1, not 0, so a count read before any page assigns one is 1.
        ''' </summary>
        Private m_AssignedAuthUser As Integer = 1
        ''' <summary>
        ''' Starts empty, unlike m_BoxDeleteOption, which stays Nothing until set, so readers of the
        ''' two properties see different defaults.
        ''' </summary>
        Private m_AuthDataClear As String = String.Empty
        Private m_CanSetUserHandling As Boolean
        ''' <summary>
        ''' Starts as an empty string, so reading it before any error is recorded gives empty text,
        ''' not Nothing.
        ''' </summary>
        Public OpenApiErrorInfo As String = ""

        ''' <summary>
        ''' The log file name is fixed at construction from the interface utility and can be
        ''' replaced later through LogFilename. The template list is stored as passed.
        ''' </summary>
        Public Sub New(ByVal _AuthTemplateList As v2.Plugin.InterfaceDefine.Template.CAuthSettingCollection)
            m_logFileName = v2.Library.AppSetting.CInterfaceUtility.GetLogFileName
            m_AuthTemplateList = _AuthTemplateList
        End Sub

        Public Property ManagementInfo() As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
            Get
                Return m_ManagementInfo
            End Get
            Set(ByVal value As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo)
                m_ManagementInfo = value
            End Set
        End Property

        Public Property AuthTemplateList() As v2.Plugin.InterfaceDefine.Template.CAuthSettingCollection
            Get
                Return m_AuthTemplateList
            End Get
            Set(ByVal value As v2.Plugin.InterfaceDefine.Template.CAuthSettingCollection)
                m_AuthTemplateList = value
            End Set
        End Property

        Public Property SelectedIndex() As Integer
            Get
                Return m_SelectedIndex
            End Get
            Set(ByVal value As Integer)
                m_SelectedIndex = value
            End Set
        End Property

        Public Property LogFilename As String
            Get
                Return m_logFileName
            End Get
            Set(value As String)
                m_logFileName = value
            End Set
        End Property

        ''' <summary>
        ''' The wizard control sets this from a copy of the caller's device and reads this same
        ''' property back as its result.
        ''' </summary>
        Public Property Device As v4.DataObjectV751.CDevice
            Get
                Return m_Device
            End Get
            Set(value As v4.DataObjectV751.CDevice)
                m_Device = value
            End Set
        End Property

        Public Property CanSetBoxDeleteOption As Boolean
            Get
                Return m_CanSetBoxDeleteOpt
            End Get
            Set(value As Boolean)
                m_CanSetBoxDeleteOpt = value
            End Set
        End Property

        Public Property AffterSimpleAuthenticateMode() As v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK
            Get
                Return m_AffterSimpleAuthenticateMode
            End Get
            Set(ByVal value As v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK)
                m_AffterSimpleAuthenticateMode = value
            End Set
        End Property

        Public Property BoxDeleteOption As String
            Get
                Return m_BoxDeleteOption
            End Get
            Set(value As String)
                m_BoxDeleteOption = value
            End Set
        End Property

        Public Property IsVLAN_Detail As Boolean
            Get
                Return m_IsVLAN_Detail
            End Get
            Set(value As Boolean)
                m_IsVLAN_Detail = value
            End Set
        End Property

        Public Property AssignedAuthUser As Integer
            Get
                Return m_AssignedAuthUser
            End Get
            Set(value As Integer)
                m_AssignedAuthUser = value
            End Set
        End Property

        Public Property AuthDataClear As String
            Get
                Return m_AuthDataClear
            End Get
            Set(value As String)
                m_AuthDataClear = value
            End Set
        End Property

        Public Property CanSetUserHandling As Boolean
            Get
                Return m_CanSetUserHandling
            End Get
            Set(value As Boolean)
                m_CanSetUserHandling = value
            End Set
        End Property
    End Class
End Namespace
