' Holds the state the authentication-mode wizard shares between its caller and its pages: the
' device and management info being edited, the auth template list, the chosen template index and
' target mode, the box-delete and user-handling options, the user counts, and the folder, key and
' title settings. CWizardControl fills it before the wizard opens and reads Device and
' ManagementInfo back after it closes. In between, FWizardMain receives the same instance, so
' whatever it writes is what the caller sees. Every property is a plain get and set with no
' checks.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Library.AppSetting
Namespace GUI.Main.ChangeAuthMode
	''' <summary>
	''' ウイザード用設定クラス
	''' </summary>
	''' <remarks></remarks>
	Public Class CWizardSetting
		Private m_ManagementInfo As CDeviceManagementInfo '申請者情報
		Private m_Device As CDevice '選択デバイス
		Private m_AuthTemplateList As CAuthSettingCollection '認証テンプレートリスト
        Private m_SelectedIndex As Integer 'インデックス
        Private m_CanSetBoxDeleteOpt As Boolean 'BOX削除处理选项可否设定
        Private m_logFileName As String '所有开发的申请，更新日志文件
        Private m_BoxDeleteOption As String 'BOX削除处理选项

		''' <summary>
		''' A public field with no initializer, so it reads False until something sets it.
		''' </summary>
		Public EndWithSuccess As Boolean 'ウイザードが正常終了したかどうかを返す
		Public LogFolderPath As String
		Public DataFolderPath As String
		Public CryptoKey As String
		Public MessageBoxTitle As String
		Public IsSettinged As Boolean
        ''' <summary>
        ''' The HDD_OFF figures are one tenth of the HDD_ON ones (800 and 80, 1000 and 100, 300 and
        ''' 30), and the _WITH_VLAN figures are half of the plain ones (800 to 400, 80 to 40, 1000
        ''' to 500, 100 to 50).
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
        Private m_IsVLAN_Detail As Boolean 'VLAN対応かどうか
        ''' <summary>
        ''' Only the log file name and the template list are set here. The log file name comes from
        ''' CInterfaceUtility.GetLogFileName at construction and can later be replaced through
        ''' LogFilename, while Device and ManagementInfo stay Nothing until they are assigned.
        ''' </summary>
        Public Sub New(ByVal _AuthTemplateList As CAuthSettingCollection)
            m_logFileName = CInterfaceUtility.GetLogFileName()
            m_AuthTemplateList = _AuthTemplateList
        End Sub

        ''' <summary>
        ''' Stores the reference it is given without copying; CWizardControl assigns it the result
        ''' of Copy().
        ''' </summary>
        Public Property ManagementInfo() As CDeviceManagementInfo
            Get
                Return m_ManagementInfo
            End Get
            Set(ByVal _Info As CDeviceManagementInfo)
                m_ManagementInfo = _Info
            End Set
        End Property

        Public Property AuthTemplateList() As CAuthSettingCollection
            Get
                Return m_AuthTemplateList
            End Get
            Set(ByVal _ATL As CAuthSettingCollection)
                m_AuthTemplateList = _ATL
            End Set
        End Property

        ''' <summary>
        ''' Starts at 0 and is not checked against the number of items in AuthTemplateList here.
        ''' </summary>
        Public Property SelectedIndex() As Integer
            Get
                Return m_SelectedIndex
            End Get
            Set(ByVal value As Integer)
                m_SelectedIndex = value
            End Set
        End Property
        Public Property LogFilename() As String
            Get
                Return m_logFileName
            End Get
            Set(ByVal _logfilename As String)
                m_logFileName = _logfilename
            End Set
        End Property


        Public Property Device() As CDevice
            Get
                Return m_Device
            End Get
            Set(ByVal _D As CDevice)
                m_Device = _D
            End Set
        End Property


        Public Property CanSetBoxDeleteOption() As Boolean
            Get
                Return m_CanSetBoxDeleteOpt
            End Get
            Set(ByVal _Can As Boolean)
                m_CanSetBoxDeleteOpt = _Can
            End Set
        End Property
        '@@@ZUSへのIF変更に伴う変数修正
        Private m_AffterSimpleAuthenticateMode As CAuthSetting.EAuthModeSimple_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.MFP
        Public Property AffterSimpleAuthenticateMode() As CAuthSetting.EAuthModeSimple_ZusBK
            Get
                Return m_AffterSimpleAuthenticateMode
            End Get
            Set(ByVal _Mode As CAuthSetting.EAuthModeSimple_ZusBK)
                m_AffterSimpleAuthenticateMode = _Mode
            End Set
        End Property
        Public Property BoxDeleteOption() As String
            Get
                Return m_BoxDeleteOption
            End Get
            Set(ByVal _BoxDeleteOption As String)
                m_BoxDeleteOption = _BoxDeleteOption
            End Set
        End Property
        Public Property IsVLAN_Detail() As Boolean
            Get
                Return m_IsVLAN_Detail
            End Get
            Set(ByVal _IsVLAN_Detail As Boolean)
                m_IsVLAN_Detail = _IsVLAN_Detail
            End Set
        End Property
        ''' <summary>
        ''' Starts at 1 rather than at any of the default constants declared above.
        ''' </summary>
        Private m_AssignedAuthUser As Integer = 1
        Public Property AssignedAuthUser() As Integer
            Get
                Return m_AssignedAuthUser
            End Get
            Set(ByVal _AssignedAuthUser As Integer)
                m_AssignedAuthUser = _AssignedAuthUser
            End Set
        End Property
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so it can be compared or concatenated
        ''' before the wizard sets it.
        ''' </summary>
        Private m_AuthDataClear As String = String.Empty
        Public Property AuthDataClear() As String
            Get
                Return m_AuthDataClear
            End Get
            Set(ByVal _AuthDataClear As String)
                m_AuthDataClear = _AuthDataClear
            End Set
        End Property

        Private m_CanSetUserHandling As Boolean
        Public Property CanSetUserHandling() As Boolean
            Get
                Return m_CanSetUserHandling
            End Get
            Set(ByVal _CanSetUserHandling As Boolean)
                m_CanSetUserHandling = _CanSetUserHandling
            End Set
        End Property

        ''' <summary>
        ''' Starts as an empty string rather than Nothing.
        ''' </summary>
        Public OpenApiErrorInfo As String = ""
    End Class
End Namespace
