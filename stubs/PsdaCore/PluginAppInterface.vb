' Stand-in for the host application's core library DRADEVIO.bt.psda.Core: PluginAppInterface, the
' interface through which the host drives a plugin's action window, and the events it raises back.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine

Namespace DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent

    Public Class DeviceAccessEventArgs
        Inherits EventArgs
        Public ReadOnly Property AccessInfo As Bean
        ''' <summary>False when the access starts, True when it has ended.</summary>
        Public Property IsEnd As Boolean
        Public Sub New(ByVal _AccessInfo As Bean)
            AccessInfo = _AccessInfo
        End Sub
    End Class

    Public Class EditLockEventArgs
        Inherits EventArgs
        Public ReadOnly Property DeviceKey As String
        Public ReadOnly Property PluginId As String
        Public ReadOnly Property ExtensionId As String
        Public ReadOnly Property ActionId As String
        Public ReadOnly Property IsLock As Boolean
        Public Sub New(ByVal _DeviceKey As String, ByVal _PluginId As String, ByVal _ExtensionId As String, ByVal _ActionId As String, ByVal _IsLock As Boolean)
            DeviceKey = _DeviceKey
            PluginId = _PluginId
            ExtensionId = _ExtensionId
            ActionId = _ActionId
            IsLock = _IsLock
        End Sub
    End Class

    Public Class DeviceInfoChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Device As Bean
        Public ReadOnly Property PropertyNames As Specialized.StringCollection
        Public Sub New(ByVal _Device As Bean, ByVal _PropertyNames As Specialized.StringCollection)
            Device = _Device
            PropertyNames = _PropertyNames
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface

    Public Interface IAction
        ReadOnly Property TargetDeviceList As Specialized.StringCollection
        ReadOnly Property ActionId As String
        ReadOnly Property ExtensionId As String
        ReadOnly Property PluginId As String
        Property CanClose As Boolean
        Function Init(ByVal AppContext As Bean, ByVal accessInfoBean As Bean) As Boolean
        Sub SetTargetDevice(ByVal device As Bean)
        Sub ChangeAppContext(ByVal AppContext As Bean)
        Sub ChangeWindowState(ByVal WindowState As String)
        Function ConfirmQuit() As Boolean
        Sub DoQuit()
        Function Execute(ByVal parent As Form) As Boolean
        Function GetLastErrorLevel() As String
        Function GetLastErrorMessage() As String
        Function IsAlive() As Boolean
        Function FileImportExecute(ByVal objRequest As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest) As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CResult
        Sub OnNextProgress(ByVal percent As Double)
        Sub OnPauseProgress(ByVal onOff As Boolean)
        Sub OnNextDevice(ByVal sStatus As String)
        Sub TaskEnd()
        Event OnAccess As EventHandler(Of pluginEvent.DeviceAccessEventArgs)
        Event OnExit As EventHandler(Of pluginEvent.DeviceAccessEventArgs)
        Event OnDeviceInfoEditLock As EventHandler(Of pluginEvent.EditLockEventArgs)
        Event OnDeviceInfoChanged As EventHandler(Of pluginEvent.DeviceInfoChangedEventArgs)
    End Interface
End Namespace
