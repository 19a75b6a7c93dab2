' Serializable bag of inputs and results shared between AuthRestoreControl and the wizard pages
' for one authentication restore. Callers fill in paths, key, device and flags before the wizard
' runs, and the progress page writes back the device, management info, success flag, log name and
' last error. CanRestoreAuthDevice starts as True and is cleared by the EnableAuthDevice and
' DeviceConflict setters, so it ends up False when either blocks restoring the auth device.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence.CSdkSequence
Imports DRADEVIO.bt.psa.v2.Library
Namespace GUI.Main.AuthRestore
<Serializable()> _
Public Class AuthRestoreSetting
    Public Sub New()
        ' Gives LogFilename a default before any run; taskEnd replaces it with the writer's log
        ' file name.
        Me.m_logFileName = AppSetting.CInterfaceUtility.GetLogFileName()
    End Sub

    Private m_ManagementInfo As CDeviceManagementInfo
    Private m_Device As DataObjectV751.CDevice
    Private m_SelectedIndex As Integer
    Private m_logFileName As String = ""

    Public LastErrorInfo As ESDKLIBERROR
    ''' <summary>
    ''' The restore switches default to True and are passed unchanged to the writer the progress
    ''' page builds.
    ''' </summary>
    Public CanRestoreAuthCounter As Boolean = True
    Public CanRestoreReferLicence As Boolean = True
    Public CanUseAuthDevice As Boolean
    Public CanRestoreAuthDevice As Boolean = True

    Public CryptoKey As String
    Public DataFolderPath As String
    Public EndWithSuccess As Boolean
    Public LogFolderPath As String
    Public MessageBoxTitle As String
    Public IsDeviceConflict As Boolean
    Public m_IsDeviceVendorKM As Boolean
    Public m_CanIpfilterNow As Boolean
    Public OpenApiErrorInfo As String = ""

    Public m_VLANAuthRestore As Boolean

    Public Property IsVLANAuthRestore() As Boolean
        Get
            Return Me.m_VLANAuthRestore
        End Get
        Set(ByVal value As Boolean)
            Me.m_VLANAuthRestore = value
        End Set
    End Property

    ''' <summary>
    ''' Setting False also clears CanRestoreAuthDevice. Setting True leaves it alone, so a later
    ''' True does not re-enable an earlier cleared restore.
    ''' </summary>
    Public Property EnableAuthDevice() As Boolean
        Get
            Return Me.CanUseAuthDevice
        End Get
        Set(ByVal value As Boolean)
            Me.CanUseAuthDevice = value
            If value = False Then
                Me.CanRestoreAuthDevice = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' A conflict (True) clears CanRestoreAuthDevice, while False leaves it unchanged. With
    ''' EnableAuthDevice True and DeviceConflict True, the flag still ends False.
    ''' </summary>
    Public Property DeviceConflict() As Boolean
        Get
            Return Me.IsDeviceConflict
        End Get
        Set(ByVal value As Boolean)
            Me.IsDeviceConflict = value
            If True = value Then
                Me.CanRestoreAuthDevice = Not (value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Device holds the reference the caller passed in, so the field-by-field copies in taskEnd
    ''' modify that same device object.
    ''' </summary>
    Public Property Device() As DataObjectV751.CDevice
        Get
            Return Me.m_Device
        End Get
        Set(ByVal value As DataObjectV751.CDevice)
            Me.m_Device = value
        End Set
    End Property
    Public Property LogFilename() As String
        Get
            Return Me.m_logFileName
        End Get
        Set(ByVal value As String)
            Me.m_logFileName = value
        End Set
    End Property
    Public Property ManagementInfo() As CDeviceManagementInfo
        Get
            Return Me.m_ManagementInfo
        End Get
        Set(ByVal Value As CDeviceManagementInfo)
            Me.m_ManagementInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored only; no code in this document reads it.
    ''' </summary>
    Public Property SelectedIndex() As Integer
        Get
            Return Me.m_SelectedIndex
        End Get
        Set(ByVal Value As Integer)
            Me.m_SelectedIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' IsDeviceVendorKM and CanIpfilterNow wrap public fields that can also be set directly, so
    ''' both routes change the same value.
    ''' </summary>
    Public Property IsDeviceVendorKM As Boolean
        Get
            Return m_IsDeviceVendorKM
        End Get
        Set(value As Boolean)
            m_IsDeviceVendorKM = value
        End Set
    End Property

    Public Property CanIpfilterNow As Boolean
        Get
            Return m_CanIpfilterNow
        End Get
        Set(value As Boolean)
            m_CanIpfilterNow = value
        End Set
    End Property
End Class
End Namespace
