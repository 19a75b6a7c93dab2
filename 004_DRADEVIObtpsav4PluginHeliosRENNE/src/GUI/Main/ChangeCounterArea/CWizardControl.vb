Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Namespace GUI.Main.ChangeCounterArea
    ''' <summary>
    ''' Runs the counter area change wizard for one device. Like the authentication mode change
    ''' wizard it works on copies of the device and the management info; read them back through
    ''' ResultDevice and ResultManagementInfo after Execute returned True.
    ''' </summary>
    Public Class CWizardControl
        Private m_WizardSetting As ChangeAuthMode.CWizardSetting

        Private m_ParentForm As System.Windows.Forms.Form 'ポップアップの親フォーム
        Private m_HelpFolderPath As String

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _Device As CDevice, ByVal _Parent As System.Windows.Forms.Form, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _MessageBoxTitle As String, ByVal _HelpFolderPath As String)
            m_ParentForm = _Parent
            ' This wizard uses no authentication templates.
            m_WizardSetting = New ChangeAuthMode.CWizardSetting(Nothing)
            m_WizardSetting.ManagementInfo = _DeviceManagementInfo.Copy()
            m_WizardSetting.Device = _Device.Copy()
            m_WizardSetting.LogFolderPath = _LogFolderPath
            m_WizardSetting.DataFolderPath = _DataFolderPath
            m_WizardSetting.CryptoKey = _CryptoKey
            m_WizardSetting.MessageBoxTitle = _MessageBoxTitle
            m_HelpFolderPath = _HelpFolderPath
        End Sub

        ''' <summary>
        ''' Only Cancel counts as failure, as with the authentication mode change wizard: the results
        ''' (the device's data and the management info, with its super-restore state) are taken over
        ''' whenever the wizard reached its end; whether the write succeeded is in the setting's
        ''' EndWithSuccess.
        ''' </summary>
        Public Function Execute() As Boolean
            Dim WM As New FWizardMain(m_HelpFolderPath)
            WM.WizardSetting = m_WizardSetting
            WM.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Dim result As System.Windows.Forms.DialogResult = WM.ShowDialog(m_ParentForm)
            WM.Dispose()
            If result = System.Windows.Forms.DialogResult.Cancel Then
                Return False
            End If
            m_WizardSetting = WM.WizardSetting
            Return True
        End Function

        Public ReadOnly Property ResultDevice As CDevice
            Get
                Return m_WizardSetting.Device
            End Get
        End Property

        Public ReadOnly Property ResultManagementInfo As CDeviceManagementInfo
            Get
                Return m_WizardSetting.ManagementInfo
            End Get
        End Property
    End Class
End Namespace
