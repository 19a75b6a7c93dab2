' Stand-in for DRADEVIO.bt.psa.v4.SdkLibV751.PublicInterface (maker's device SDK): the controllers a
' plugin calls to load, write and log in to a device without handling the sequences itself.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence

Namespace DRADEVIO.bt.psa.v4.SdkLibV751.PublicInterface

    Public MustInherit Class CControllerBase
        Protected m_Sequence As CSdkSequence

        Public ReadOnly Property LoadResult As Boolean
            Get
                Return m_Sequence.ExecuteResult
            End Get
        End Property

        Public ReadOnly Property Device As CDevice
            Get
                Return m_Sequence.Device
            End Get
        End Property

        Public ReadOnly Property DeviceManagementInfo As CDeviceManagementInfo
            Get
                Return m_Sequence.DeviceManagementInfo
            End Get
        End Property

        Public ReadOnly Property LastError As CSdkSequence.ESDKLIBERROR
            Get
                Return m_Sequence.LastError
            End Get
        End Property

        Public ReadOnly Property LastSdkError As Integer
            Get
                Return m_Sequence.LastSdkError
            End Get
        End Property

        Public ReadOnly Property LastOpenApiError As String
            Get
                Return m_Sequence.LastOpenAPIErrorDetail
            End Get
        End Property

        Public Sub Execute()
            m_Sequence.Execute()
        End Sub
    End Class

    Public Class CLoadController
        Inherits CControllerBase

        Public Sub New(ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _Parent As Form, ByVal _ParameterExtract As Boolean, ByVal _ParameterExtract_bCopy As Boolean, ByVal _Reload As Boolean)
            m_Sequence = New CDetailInfoLoadSequence(_LogFolderPath, _DataFolderPath, _CryptoKey, _ParameterExtract, _ParameterExtract_bCopy, _Reload)
            m_Sequence.DeviceManagementInfo = _DeviceManagementInfo
            m_Sequence.Parent = _Parent
        End Sub

        Public Property SysOID_Collection As CDeviceKeyCollection
            Get
                Return m_Sequence.SysOID_Collection
            End Get
            Set(ByVal value As CDeviceKeyCollection)
                m_Sequence.SysOID_Collection = value
            End Set
        End Property
    End Class

    Public Class CWriteController
        Inherits CControllerBase

        Public Sub New(ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _Device As CDevice, ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _CreateUserBoxAuto As Boolean, ByVal _BoxNameToUserName As Boolean, ByVal _Parent As Form)
            m_Sequence = New CDetailInfoWriteSequence(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _CreateUserBoxAuto, _BoxNameToUserName)
            m_Sequence.DeviceManagementInfo = _DeviceManagementInfo
            m_Sequence.Parent = _Parent
        End Sub
    End Class

    ''' <summary>Logs in with the management info's admin password and reads the device.</summary>
    Public Class CConfirmAdminController
        Inherits CControllerBase

        Public Sub New(ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _DeviceManagementInfo As CDeviceManagementInfo)
            m_Sequence = New CConfirmAdminSequence(_LogFolderPath, _DataFolderPath, _CryptoKey)
            m_Sequence.DeviceManagementInfo = _DeviceManagementInfo
        End Sub

        Private Class CConfirmAdminSequence
            Inherits CSdkSequence
            Public Sub New(ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
                MyBase.New(_LogFolderPath, _DataFolderPath, _CryptoKey)
            End Sub
            Protected Overrides Function ExecuteCore() As Boolean
                Return Login() AndAlso ReadDevice()
            End Function
        End Class
    End Class
End Namespace
