' Builds one shared restore-settings object from the caller's device data and flags, and shows the
' restore wizard as a modal dialog over the parent form. The wizard gets that same object, and its
' panels write the run's outcome back into it. Execute reports only whether the dialog was
' cancelled. The caller should call Execute first and then read the Result properties, which
' return whatever the wizard left in the settings object.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl

Namespace GUI.Main.AuthRestore
Public Class AuthRestoreControl

#Region "Private Members"
    ''' <summary>
    ''' The wizard receives this same instance in Execute, so changes made by the wizard's panels
    ''' show up in the Result properties without any copying back.
    ''' </summary>
    Private m_AuthRestoreSetting As AuthRestoreSetting
    Private m_ParentForm As System.Windows.Forms.Form
    Private m_IsVendorKM As Boolean
    Private m_CanIpfilterNow As Boolean
#End Region

#Region "Constructor"

    ''' <summary>
    ''' Constructor draw Wizard
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_Device"></param>
    ''' <param name="_Parent"></param>
    ''' <param name="_LogFolderPath"></param>
    ''' <param name="_DataFolderPath"></param>
    ''' <param name="_CryptoKey"></param>
    ''' <param name="_MessageBoxTitle"></param>
    ''' <param name="_HelpFolderPath"></param>
    ''' <param name="_DeviceConflict"></param>
    ''' <param name="_CanUseAuthDevice"></param>
    ''' <remarks></remarks>
    Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _Device As CDevice, ByVal _Parent As Form, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _MessageBoxTitle As String, ByVal _HelpFolderPath As String, ByVal _DeviceConflict As Boolean, ByVal _CanUseAuthDevice As Boolean, ByVal _CanIpfilterNow As Boolean, ByVal _IsVendorKM As Boolean, ByVal _IsVLANAuthRestore As Boolean)
        m_ParentForm = _Parent
        m_HelpFolderPath = _HelpFolderPath
        m_IsVendorKM = _IsVendorKM
        m_CanIpfilterNow = _CanIpfilterNow

        ' Create AuthRestoreSetting
        m_AuthRestoreSetting = New AuthRestoreSetting
        ' Stores the object returned by Copy, not the caller's own instance, so the caller reads
        ' the post-run state through ResultManagementInfo.
        m_AuthRestoreSetting.ManagementInfo = _DeviceManagementInfo.Copy
        ' The device is not copied, so unless the wizard replaces it, ResultDevice returns the
        ' caller's own object, with the sub-settings that the run overwrote.
        m_AuthRestoreSetting.Device = _Device
        m_AuthRestoreSetting.LogFolderPath = _LogFolderPath
        m_AuthRestoreSetting.DataFolderPath = _DataFolderPath
        m_AuthRestoreSetting.CryptoKey = _CryptoKey
        m_AuthRestoreSetting.MessageBoxTitle = _MessageBoxTitle
        ' This setter and EnableAuthDevice below can only clear CanRestoreAuthDevice, never set
        ' it, so their order does not matter: a conflict or a disabled auth device each leaves it
        ' False.
        m_AuthRestoreSetting.DeviceConflict = _DeviceConflict
        m_AuthRestoreSetting.EnableAuthDevice = _CanUseAuthDevice
        m_AuthRestoreSetting.IsVLANAuthRestore = _IsVLANAuthRestore
    End Sub
#End Region

#Region "Public Methods"
    ''' <summary>
    ''' The empty initializer runs before the constructor body, which then replaces it with the
    ''' given help folder path.
    ''' </summary>
    Private m_HelpFolderPath As String = ""

    ''' <summary>
    ''' Call Plugin_Main show AuthRestoreWizard
    ''' </summary>
    ''' <returns>True: Execute Succes, False: Execute False</returns>
    ''' <remarks></remarks>
    Public Function Execute() As Boolean
        ' Using disposes the wizard when ShowDialog returns, after the return value has been
        ' decided.
        Using m_AuthRestoreWizard As New AuthRestoreWizard(m_HelpFolderPath)
        m_AuthRestoreWizard.IsVendorKM = m_IsVendorKM
        m_AuthRestoreWizard.AuthRestoreSetting = m_AuthRestoreSetting
        m_AuthRestoreWizard.StartPosition = FormStartPosition.CenterParent
        ' IsVendorKM and CanIpfilterNow go straight to the wizard rather than into the settings
        ' object.
        m_AuthRestoreWizard.CanIpfilterNow = m_CanIpfilterNow

        ' Only Cancel counts as failure; any other dialog result, such as OK, returns True.
        If m_AuthRestoreWizard.ShowDialog(m_ParentForm) = System.Windows.Forms.DialogResult.Cancel Then
            Return False
        Else
            Return True
        End If
        End Using
    End Function
#End Region

#Region "Public Properties"
    ''' <summary>
    ''' Get result Device after execute wizard
    ''' </summary>
    ''' <value></value>
    ''' <returns>CDevice type</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ResultDevice() As CDevice
        Get
            Return Me.m_AuthRestoreSetting.Device
        End Get
    End Property

    ''' <summary>
    ''' Get result CDeviceManagementInfo after execute wizard
    ''' </summary>
    ''' <value></value>
    ''' <returns>CDeviceManagementInfo type</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ResultManagementInfo() As CDeviceManagementInfo
        Get
            Return Me.m_AuthRestoreSetting.ManagementInfo
        End Get
    End Property

    ''' <summary>
    ''' Get result flag CanRestoreReferDevice after execute wizard
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean type</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ResultCanRestoreReferLicence() As Boolean
        Get
            ' Starts as True in AuthRestoreSetting, so it reads True unless the wizard cleared it.
            Return Me.m_AuthRestoreSetting.CanRestoreReferLicence
        End Get
    End Property
#End Region

End Class
End Namespace
