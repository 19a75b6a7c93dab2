' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AbstractDevicePlugin (host interface library):
' the base class of a device plugin. The host fills the folders, crypto key, options and the target
' device's management info, then calls GetDeviceInfoForm and the other host calls.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

    Public MustInherit Class AbstractDevicePlugin

        Protected m_TargetDeviceManagementInfo As CDeviceManagementInfo

        Public Property DataFolderPath As String = ""
        Public Property LogFolderPath As String = ""
        Public Property HelpFolderPath As String = ""
        Public Property CryptoKey As String = ""
        Public Property MessageBoxTitle As String = ""
        Public Property AppOptionInfo As AppOption.CAppOption = New AppOption.CAppOption
        Public Property Template As Template.CTemplate = New Template.CTemplate

        ''' <summary>Raised when the plugin asks the host to keep changed management info.</summary>
        Public Event DeviceManagementChanged(ByVal sender As Object, ByVal info As CDeviceManagementInfo)
        ''' <summary>Raised when the plugin's window closes for a device.</summary>
        Public Event PluginClosed(ByVal sender As Object, ByVal macAddress As String, ByVal hostAddress As String)

        ''' <summary>What the host does with a file-import request of the plugin's window.</summary>
        Public Property FileImportHandler As Func(Of Object, Object)

        Public Property TargetDeviceManagementInfo As CDeviceManagementInfo
            Get
                Return m_TargetDeviceManagementInfo
            End Get
            Set(ByVal value As CDeviceManagementInfo)
                m_TargetDeviceManagementInfo = value
            End Set
        End Property

        ''' <summary>The models this plugin serves (read once from the plugin's model list).</summary>
        Public ReadOnly Property TargetDeviceKeyCollection As CDeviceKeyCollection
            Get
                Return GetTargetKeyCollection()
            End Get
        End Property

        Public Function GetDeviceInfoForm() As Form
            Return GetDeviceInfoFormImpl()
        End Function

        Public Function GetTargetKeyCollection() As CDeviceKeyCollection
            Return GetTargetKeyCollectionImpl()
        End Function

        Protected MustOverride Function GetDeviceInfoFormImpl() As Form
        Protected MustOverride Function GetTargetKeyCollectionImpl() As CDeviceKeyCollection

        Public MustOverride Function SaveLocalFile(ByVal loadFilename As String, ByVal loadCryptoKey As String, ByVal saveFileName As String, ByVal saveCryptoKey As String) As Boolean
        Public MustOverride Function SetMarketAreaDataSource(ByVal _targetCombobox As ComboBox) As ArrayList
        Public MustOverride Function ConfirmAdmin(ByVal password As String, ByVal parentForm As Form) As Boolean
        Public MustOverride Function ChangeAdminPassword(ByVal oldPassword As String, ByVal newPassword As String, ByVal parentForm As Form) As Boolean
        Public MustOverride Function GetDeviceDateTime(ByVal password As String, ByVal parentForm As Form, ByRef outDateTime As Date, ByRef outTimeZone As String) As Boolean
        Public MustOverride Function ChangeDeviceDateTime(ByVal password As String, ByVal parentForm As Form, ByVal _SetToLocalPc As Boolean, ByVal _DateTime As DateTime, ByVal _TimeZone As String) As Boolean
        Public MustOverride Function GetConfirmAdminWithoutGuiTask() As IExecutableTask
        Public MustOverride Function GetBulkCopySourceDeviceLoadTask(ByVal LogFileName As String) As IExecutableTask
        Public MustOverride Function GetBulkCopyDestinationConfirm(ByVal LogFileName As String) As IExecutableTask
        Public MustOverride Function GetBulkCopyWriteTask(ByVal _device As DRADEVIO.bt.psa.v2.DataObject.CDevice, ByVal LogFileName As String) As IExecutableTask
        Public MustOverride Function ConvertToV2DataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.CDevice
        Public MustOverride Function ConvertToAllDataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.IDevice()

        ''' <summary>Which host functions the plugin offers; none unless the plugin says so.</summary>
        Public Overridable Function CanOperateFunctionEx(ByVal _func As CEnumDefine.EFunction, ByVal sysOid As String) As Boolean
            Return False
        End Function

        Public Overridable Function CanOperateFunction(ByVal _func As CEnumDefine.EFunction) As Boolean
            Return CanOperateFunctionEx(_func, "")
        End Function

        ''' <summary>Hands changed management info to the host.</summary>
        Protected Sub NotifyChangeDeviceManagement(ByVal info As CDeviceManagementInfo)
            m_TargetDeviceManagementInfo = info
            RaiseEvent DeviceManagementChanged(Me, info)
        End Sub

        Public Sub ClosePlugin(ByVal macAddress As String, ByVal hostAddress As String)
            RaiseEvent PluginClosed(Me, macAddress, hostAddress)
        End Sub

        ''' <summary>The host's clipboard, shared by the plugin windows of every host run with this data folder (file Clipboard.bin there).</summary>
        Public Sub AddToClipboard(ByVal data As Transfer.CDragData)
            data.SaveTo(IO.Path.Combine(DataFolderPath, "Clipboard.bin"))
        End Sub

        Public Function GetFromClipboard() As Transfer.CDragData
            Return Transfer.CDragData.LoadFrom(IO.Path.Combine(DataFolderPath, "Clipboard.bin"))
        End Function

        Public Function FileImportExecute(ByVal objRequest As Object) As Object
            If FileImportHandler Is Nothing Then Return Nothing
            Return FileImportHandler(objRequest)
        End Function
    End Class
End Namespace
