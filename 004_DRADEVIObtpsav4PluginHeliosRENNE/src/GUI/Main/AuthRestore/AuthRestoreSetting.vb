' Holds all the state that one restore run passes between the calling control, the wizard and its
' panels. All of them keep a reference to the same instance rather than a copy. Most inputs are
' plain public fields that callers set directly. The properties for the auth-device flags have a
' side effect: they lower CanRestoreAuthDevice when the auth device is disabled or conflicts. The
' progress panel later fills in results such as EndWithSuccess, LastErrorInfo and LogFilename.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence

Namespace GUI.Main.AuthRestore
Public Class AuthRestoreSetting

#Region "Member"
    Private m_ManagementInfo As CDeviceManagementInfo
    Private m_Device As CDevice
    Private m_SelectedIndex As Integer
    ''' <summary>
    ''' Written by the progress panel only when the run did not succeed and the executor reported an
    ''' error other than None; otherwise it keeps its earlier value.
    ''' </summary>
    Public LastErrorInfo As CSdkSequence.ESDKLIBERROR
    Public CryptoKey As String
    Public DataFolderPath As String
    ''' <summary>
    ''' Taken from the executor's ExecuteResult. When True, the progress panel writes the updated
    ''' data to the local cache file in DataFolderPath.
    ''' </summary>
    Public EndWithSuccess As Boolean
    Public LogFolderPath As String
    Public MessageBoxTitle As String
    Public CanUseAuthDevice As Boolean
    Public IsDeviceConflict As Boolean

    Public m_IsDeviceVendorKM As Boolean
    Public m_CanIpfilterNow As Boolean = False
    ''' <summary>
    ''' The three CanRestore flags start as True, so each restore part is enabled unless something
    ''' clears it.
    ''' </summary>
    Public CanRestoreAuthCounter As Boolean = True
    Public CanRestoreReferLicence As Boolean = True
    Public OpenApiErrorInfo As String = ""
    Private m_logFileName As String = ""
    ''' <summary>
    ''' Only DeviceConflict and EnableAuthDevice lower this flag; neither of them ever raises it
    ''' back.
    ''' </summary>
    Public CanRestoreAuthDevice As Boolean = True
    Public m_VLANAuthRestore As Boolean
#End Region

#Region "Constructor"

    Sub New()
        ' Gives LogFilename a name before any run; the progress panel replaces it with the
        ' executor's log file name when the task ends.
        m_logFileName = Global.DRADEVIO.bt.psa.v2.Library.AppSetting.CInterfaceUtility.GetLogFileName
    End Sub
#End Region

#Region "Property"
    Public Property IsVLANAuthRestore As Boolean
        Get
            Return m_VLANAuthRestore
        End Get
        Set(ByVal Value As Boolean)
            m_VLANAuthRestore = Value
        End Set
    End Property
    Public Property EnableAuthDevice As Boolean
        Get
            Return CanUseAuthDevice
        End Get
        Set(ByVal Value As Boolean)
            CanUseAuthDevice = Value
            ' Only False is passed on. For example, setting EnableAuthDevice to False clears
            ' CanRestoreAuthDevice, and setting it back to True does not restore it.
            If Value = False Then
                CanRestoreAuthDevice = Value
            End If
        End Set
    End Property

    Public Property DeviceConflict As Boolean
        Get
            Return IsDeviceConflict
        End Get
        Set(ByVal Value As Boolean)
            IsDeviceConflict = Value
            ' A conflict (Value True) stores Not True, that is False, into CanRestoreAuthDevice.
            ' Clearing the conflict leaves the flag unchanged.
            If Value = True Then
                CanRestoreAuthDevice = Not Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Get/ Set AuthRestoreSetting
    ''' </summary>
    ''' <value>CDevice type</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Device() As CDevice
        Get
            Return m_Device
        End Get
        Set(ByVal value As CDevice)
            m_Device = value
        End Set
    End Property

    ''' <summary>
    ''' Get/ Set LogFile name
    ''' </summary>
    ''' <value>String type</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property LogFilename() As String
        Get
            Return m_logFileName
        End Get
        Set(ByVal value As String)
            m_logFileName = value
        End Set
    End Property


    ''' <summary>
    ''' Get/ Set ManagementInfo plugin
    ''' </summary>
    ''' <value>CDeviceManagementInfo type</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ManagementInfo() As CDeviceManagementInfo
        Get
            Return m_ManagementInfo
        End Get
        Set(ByVal value As CDeviceManagementInfo)
            m_ManagementInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Get/ Set ManagementInfo value selected index
    ''' </summary>
    ''' <value>Integer type</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SelectedIndex() As Integer
        Get
            Return m_SelectedIndex
        End Get
        Set(ByVal value As Integer)
            m_SelectedIndex = value
        End Set
    End Property
    ''' <summary>
    ''' Get/ Set Vendor of Accounting device
    ''' </summary>
    ''' <value>Boolean type</value>
    ''' <returns>Boolean type</returns>
    ''' <remarks>IsDeviceVendorKM = True is own vendor</remarks>
    Public Property IsDeviceVendorKM() As Boolean
        Get
            Return m_IsDeviceVendorKM
        End Get
        Set(ByVal value As Boolean)
            m_IsDeviceVendorKM = value
        End Set
    End Property
    ''' <summary>
    ''' Flag to set ipfilter now
    ''' </summary>
    ''' <value>Boolean type</value>
    ''' <returns>Boolean type</returns>
    ''' <remarks></remarks>
    Public Property CanIpfilterNow() As Boolean
        Get
            Return m_CanIpfilterNow
        End Get
        Set(ByVal value As Boolean)
            m_CanIpfilterNow = value
        End Set
    End Property
#End Region

End Class
End Namespace
