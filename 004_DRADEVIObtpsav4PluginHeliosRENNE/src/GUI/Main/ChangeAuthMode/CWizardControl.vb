' Runs the authentication-mode change wizard as a modal dialog and hands back what it edited. The
' constructor builds one CWizardSetting from the template's auth setting list and fills it with
' the management info and device (each passed through Copy()) plus the folder paths, key, title
' and VLAN flag. Execute passes that same object to FWizardMain, and ResultDevice and
' ResultManagementInfo read back from it, so they are meant to be read after Execute returns.
Imports DRADEVIO.bt.psa.v2.Plugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Namespace GUI.Main.ChangeAuthMode
	Public Class CWizardControl
		Private m_WizardSetting As CWizardSetting

		Private m_ParentForm As System.Windows.Forms.Form 'ポップアップの親フォーム
		Private m_HelpFolderPath As String

        Public Sub New(_DeviceManagementInfo As CDeviceManagementInfo, _Device As CDevice, _Template As Template.CTemplate, _Parent As System.Windows.Forms.Form, _LogFolderPath As String, _DataFolderPath As String, _CryptoKey As String, _MessageBoxTitle As String, _HelpFolderPath As String, _bIsVLAN_Detail As Boolean)
			m_ParentForm = _Parent

            Dim AuthTemplate As Template.CAuthSettingCollection = _Template.AuthSettingTemplateList
            m_WizardSetting = New CWizardSetting(AuthTemplate)
			' The setting holds what Copy() returns rather than the caller's own references, and
			' the wizard's edits are read back through the result properties.
			m_WizardSetting.ManagementInfo = _DeviceManagementInfo.Copy()
            m_WizardSetting.Device = _Device.Copy()
            m_WizardSetting.IsVLAN_Detail = _bIsVLAN_Detail
			m_WizardSetting.LogFolderPath = _LogFolderPath
			m_WizardSetting.DataFolderPath = _DataFolderPath
			m_WizardSetting.CryptoKey = _CryptoKey
			m_WizardSetting.MessageBoxTitle = _MessageBoxTitle
			m_HelpFolderPath = _HelpFolderPath
		End Sub

		Public Function Execute() As Boolean
			Dim WM = New FWizardMain(m_HelpFolderPath)
			WM.WizardSetting = m_WizardSetting
			WM.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
			'ViewerControl呼び出し元のFormをモーダルにする
			Dim result = WM.ShowDialog(m_ParentForm)
			WM.Dispose()
			' Only Cancel counts as failure; any other dialog result returns True.
			If result = System.Windows.Forms.DialogResult.Cancel Then
				Return False
			End If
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
