' Runs the authentication-restore wizard as a modal dialog over a parent form and hands back what
' it produced. The constructor packs the inputs into one AuthRestoreSetting, which Execute gives
' to the wizard and which the wizard's pages may update. The Result properties read from that same
' object, so they reflect a run only after Execute has returned. IsVendorKM and CanIpfilterNow go
' to the wizard directly rather than through the setting.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.Main.AuthRestore
    Public Class AuthRestoreControl
        Private m_AuthRestoreSetting As AuthRestoreSetting
        Private m_ParentForm As Form
        Private m_IsVendorKM As Boolean
        Private m_CanIpfilterNow As Boolean
        Private m_HelpFolderPath As String = ""

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _Device As DataObjectV751.CDevice, ByVal _Parent As Form, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, _
                       ByVal _MessageBoxTitle As String, ByVal _HelpFolderPath As String, _DeviceConflict As Boolean, _CanUseAuthDevice As Boolean, _CanIpfilterNow As Boolean, _IsVendorKM As Boolean, _
                       ByVal _IsVLANAuthRestore As Boolean)
            m_ParentForm = _Parent
            m_HelpFolderPath = _HelpFolderPath
            m_IsVendorKM = _IsVendorKM
            m_CanIpfilterNow = _CanIpfilterNow
            m_AuthRestoreSetting = New AuthRestoreSetting
            ' Management info is taken through Copy(), while the device object is handed over as
            ' is. Callers should read results back through ResultDevice and ResultManagementInfo.
            m_AuthRestoreSetting.ManagementInfo = _DeviceManagementInfo.Copy()
            m_AuthRestoreSetting.Device = _Device
            m_AuthRestoreSetting.LogFolderPath = _LogFolderPath
            m_AuthRestoreSetting.DataFolderPath = _DataFolderPath
            m_AuthRestoreSetting.CryptoKey = _CryptoKey
            m_AuthRestoreSetting.MessageBoxTitle = _MessageBoxTitle
            ' DeviceConflict and EnableAuthDevice are assigned through properties, and those
            ' setters can also clear CanRestoreAuthDevice in the setting.
            m_AuthRestoreSetting.DeviceConflict = _DeviceConflict
            m_AuthRestoreSetting.EnableAuthDevice = _CanUseAuthDevice
            m_AuthRestoreSetting.IsVLANAuthRestore = _IsVLANAuthRestore
        End Sub

        Public Function Execute() As Boolean
            Using wizard As New AuthRestoreWizard(m_HelpFolderPath)
            wizard.IsVendorKM = m_IsVendorKM
            wizard.AuthRestoreSetting = m_AuthRestoreSetting
            wizard.StartPosition = FormStartPosition.CenterParent
            wizard.CanIpfilterNow = m_CanIpfilterNow

            ' Only Cancel counts as failure. Any other dialog result returns True, whether or not
            ' the restore itself succeeded; that outcome is kept in the setting.
            If wizard.ShowDialog(m_ParentForm) = DialogResult.Cancel Then
                Return False
            Else
                Return True
            End If
            End Using
        End Function

        Public ReadOnly Property ResultDevice() As DataObjectV751.CDevice
            Get
                Return m_AuthRestoreSetting.Device
            End Get
        End Property

        Public ReadOnly Property ResultManagementInfo() As CDeviceManagementInfo
            Get
                Return m_AuthRestoreSetting.ManagementInfo
            End Get
        End Property
        ''' <summary>
        ''' Returns the setting's flag, which the setting defaults to True; the progress panel uses
        ''' it to decide whether to copy licence settings back.
        ''' </summary>
        Public ReadOnly Property ResultCanRestoreReferLicence() As Boolean
            Get
                Return m_AuthRestoreSetting.CanRestoreReferLicence
            End Get
        End Property

    End Class
End Namespace
