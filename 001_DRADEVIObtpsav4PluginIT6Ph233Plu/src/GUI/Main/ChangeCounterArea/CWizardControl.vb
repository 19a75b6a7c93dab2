Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.Main.ChangeCounterArea

    ''' <summary>
    ''' Owns one run of the counter-area change wizard: builds its setting (ChangeAuthMode's
    ''' CWizardSetting) from copies of the caller's device and management info, shows the wizard over
    ''' the parent form, and exposes the resulting device and management info (read them after
    ''' Execute).
    ''' </summary>
    Public Class CWizardControl

        Private m_WizardSetting As ChangeAuthMode.CWizardSetting
        Private m_ParentForm As Windows.Forms.Form
        Private m_HelpFolderPath As String

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _Device As DataObjectV751.CDevice, ByVal _Parent As Windows.Forms.Form, _
                       ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _MessageBoxTitle As String, ByVal _HelpFolderPath As String)
            m_ParentForm = _Parent
            m_WizardSetting = New ChangeAuthMode.CWizardSetting(Nothing)
            m_WizardSetting.ManagementInfo = _DeviceManagementInfo.Copy
            m_WizardSetting.Device = _Device.Copy()
            m_WizardSetting.LogFolderPath = _LogFolderPath
            m_WizardSetting.DataFolderPath = _DataFolderPath
            m_WizardSetting.CryptoKey = _CryptoKey
            m_WizardSetting.MessageBoxTitle = _MessageBoxTitle
            m_HelpFolderPath = _HelpFolderPath
        End Sub

        ''' <summary>False only when the wizard was cancelled.</summary>
        Public Function Execute() As Boolean
            Dim objWizard As New FWizardMain(m_HelpFolderPath)
            objWizard.WizardSetting = m_WizardSetting
            objWizard.StartPosition = FormStartPosition.CenterParent
            Return objWizard.ShowDialog(m_ParentForm) <> DialogResult.Cancel
        End Function

        Public ReadOnly Property ResultDevice() As DataObjectV751.CDevice
            Get
                Return m_WizardSetting.Device
            End Get
        End Property

        Public ReadOnly Property ResultManagementInfo() As CDeviceManagementInfo
            Get
                Return m_WizardSetting.ManagementInfo
            End Get
        End Property

    End Class
End Namespace
