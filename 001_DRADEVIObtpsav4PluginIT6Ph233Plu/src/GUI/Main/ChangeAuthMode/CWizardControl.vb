' Runs the authentication-mode change wizard as a modal dialog over a parent form. The constructor
' packs the device, management info, template auth list, VLAN flag, folders, key and message title
' into one CWizardSetting. Execute hands that instance to FWizardMain and shows it. ResultDevice
' and ResultManagementInfo then read back from the same setting object, so they reflect the
' wizard's work only after Execute returns.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Namespace GUI.Main.ChangeAuthMode

    Public Class CWizardControl

        Private m_WizardSetting As CWizardSetting
        Private m_ParentForm As Windows.Forms.Form
        Private m_HelpFolderPath As String

        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _Device As v4.DataObjectV751.CDevice, ByVal _Template As v2.Plugin.InterfaceDefine.Template.CTemplate _
                       , ByVal _Parent As Windows.Forms.Form, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _MessageBoxTitle As String _
                       , ByVal _HelpFolderPath As String, ByVal _bIsVLAN_Detail As Boolean)

            m_ParentForm = _Parent
            ' The setting keeps the template's auth list. The help folder is held apart because
            ' only the form's constructor needs it.
            m_WizardSetting = New CWizardSetting(_Template.AuthSettingTemplateList)
            ' The setting holds what Copy returns rather than the caller's argument, and the
            ' Result properties return that held object.
            m_WizardSetting.ManagementInfo = _DeviceManagementInfo.Copy
            m_WizardSetting.Device = _Device.Copy()
            m_WizardSetting.IsVLAN_Detail = _bIsVLAN_Detail
            m_WizardSetting.LogFolderPath = _LogFolderPath
            m_WizardSetting.DataFolderPath = _DataFolderPath
            m_WizardSetting.CryptoKey = _CryptoKey
            m_WizardSetting.MessageBoxTitle = _MessageBoxTitle
            m_HelpFolderPath = _HelpFolderPath
        End Sub

        Public Function Execute() As Boolean
            Using mainFrom As FWizardMain = New FWizardMain(m_HelpFolderPath)
            mainFrom.WizardSetting = m_WizardSetting
            mainFrom.StartPosition = FormStartPosition.CenterParent
            ' Only Cancel yields False, and every other DialogResult counts as success. The Using
            ' block disposes the form on either return.
            If mainFrom.ShowDialog(m_ParentForm) = DialogResult.Cancel Then
                Return False
            Else
                Return True
            End If
            End Using
        End Function

        Public ReadOnly Property ResultDevice() As v4.DataObjectV751.CDevice
            Get
                Return m_WizardSetting.Device
            End Get
        End Property

        Public ReadOnly Property ResultManagementInfo() As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
            Get
                Return m_WizardSetting.ManagementInfo
            End Get
        End Property

    End Class
End Namespace
