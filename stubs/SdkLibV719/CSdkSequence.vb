' Stand-in for DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence (maker's device SDK): the sequences that
' load, write and restart a device. They talk to the stand-in device (CDeviceStore), raise the
' progress events a window listens to, and report their result and error.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence

    ''' <summary>What the wizards' progress panels run on a worker thread.</summary>
    Public Interface IComExecutable
        Event NextProgress(ByVal percent As Double)
        Event PauseProgress(ByVal onOff As Boolean)
        Event TaskEnd()
        Property DeviceManagementInfo As CDeviceManagementInfo
        Property Device As CDevice
        ReadOnly Property ExecuteResult As Boolean
        ReadOnly Property LogFileName As String
        ReadOnly Property LastErrorInfo As CSdkSequence.ESDKLIBERROR
        ReadOnly Property LastOpenAPIErrorDetail As String
        ''' <summary>1: a wizard's write also removes the users' boxes.</summary>
        Property BoxDeleteOption As Integer
        Sub Execute()
    End Interface

    Public MustInherit Class CSdkSequence
        Implements IComExecutable

        ''' <summary>Error codes. The callers name the same code under two naming sets.</summary>
        Public Enum ESDKLIBERROR
            SDKLIBERROR_Success = 0
            SDKLIB_OK = SDKLIBERROR_Success
            SDKLIBERROR_NO_ERROR = SDKLIBERROR_Success
            NO_ERROR = SDKLIBERROR_Success
            None = SDKLIBERROR_Success
            SDKLIBERROR_Cancel = 1
            SDKLIB_ERR_CANCELED = SDKLIBERROR_Cancel
            ESDKCANCELED = SDKLIBERROR_Cancel
            SDKLIB_ERR_NOTCONNECTED = 2
            ESDKFILEFORMAT = 3
            ESDKDEVICELOCKED = 4
            ESDKDATAALREADYEXIST = 5
            AddCopy_SelectNothing = 6
            ''' <summary>The admin password was refused.</summary>
            ESDKLOGINFAILED = 7
            ''' <summary>The device's model is not one the plugin serves.</summary>
            ESDKNOTSUPPORTED = 8
        End Enum

        Public Event NextProgress(ByVal percent As Double) Implements IComExecutable.NextProgress
        Public Event PauseProgress(ByVal onOff As Boolean) Implements IComExecutable.PauseProgress
        Public Event NextDevice(ByVal sStatus As String)
        Public Event TaskEnd() Implements IComExecutable.TaskEnd

        Protected m_LogFolderPath As String
        Protected m_DataFolderPath As String
        Protected m_CryptoKey As String
        Protected m_Device As CDevice
        Protected m_DeviceManagementInfo As CDeviceManagementInfo
        Protected m_ExecuteResult As Boolean
        Protected m_LastError As ESDKLIBERROR = ESDKLIBERROR.SDKLIBERROR_Success
        Protected m_LastSdkError As Integer
        Protected m_LastOpenAPIErrorDetail As String = ""
        Protected m_LogFileName As String = ""

        Public Property Parent As Form
        Public Property BoxDeleteOption As Integer Implements IComExecutable.BoxDeleteOption
        Public Property SysOID_Collection As CDeviceKeyCollection

        Protected Sub New(ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
            m_LogFolderPath = _LogFolderPath
            m_DataFolderPath = _DataFolderPath
            m_CryptoKey = _CryptoKey
        End Sub

        Public Property DeviceManagementInfo As CDeviceManagementInfo Implements IComExecutable.DeviceManagementInfo
            Get
                Return m_DeviceManagementInfo
            End Get
            Set(ByVal value As CDeviceManagementInfo)
                m_DeviceManagementInfo = value
            End Set
        End Property

        ''' <summary>The data the sequence works on; a sequence made without it (super restore) is handed it here.</summary>
        Public Property Device As CDevice Implements IComExecutable.Device
            Get
                Return m_Device
            End Get
            Set(ByVal value As CDevice)
                m_Device = value
            End Set
        End Property

        Public ReadOnly Property ExecuteResult As Boolean Implements IComExecutable.ExecuteResult
            Get
                Return m_ExecuteResult
            End Get
        End Property

        Public ReadOnly Property LastError As ESDKLIBERROR
            Get
                Return m_LastError
            End Get
        End Property

        Public ReadOnly Property LastErrorInfo As ESDKLIBERROR Implements IComExecutable.LastErrorInfo
            Get
                Return m_LastError
            End Get
        End Property

        Public ReadOnly Property LastSdkError As Integer
            Get
                Return m_LastSdkError
            End Get
        End Property

        Public ReadOnly Property LastOpenAPIErrorDetail As String Implements IComExecutable.LastOpenAPIErrorDetail
            Get
                Return m_LastOpenAPIErrorDetail
            End Get
        End Property

        Public ReadOnly Property LogFileName As String Implements IComExecutable.LogFileName
            Get
                Return m_LogFileName
            End Get
        End Property

        ''' <summary>Runs the sequence; the result is in ExecuteResult and LastError.</summary>
        Public Sub Execute() Implements IComExecutable.Execute
            m_ExecuteResult = False
            m_LastError = ESDKLIBERROR.SDKLIBERROR_Success
            m_LastSdkError = 0
            m_LastOpenAPIErrorDetail = ""
            OpenLog()
            Try
                RaiseNextDevice(Host())
                RaiseNextProgress(0)
                m_ExecuteResult = ExecuteCore()
                If Not m_ExecuteResult AndAlso m_LastError = ESDKLIBERROR.SDKLIBERROR_Success Then m_LastError = ESDKLIBERROR.SDKLIB_ERR_NOTCONNECTED
                If m_ExecuteResult Then RaiseNextProgress(100)
            Catch ex As Exception
                m_ExecuteResult = False
                m_LastError = ESDKLIBERROR.SDKLIB_ERR_NOTCONNECTED
                m_LastSdkError = ex.HResult
                m_LastOpenAPIErrorDetail = ex.Message
                Log("error: " & ex.ToString())
            End Try
            m_LastSdkError = If(m_ExecuteResult, 0, If(m_LastSdkError <> 0, m_LastSdkError, CInt(m_LastError)))
            Log("result: " & m_ExecuteResult.ToString() & " " & m_LastError.ToString())
            RaiseEvent TaskEnd()
        End Sub

        Protected MustOverride Function ExecuteCore() As Boolean

        Protected Sub RaiseNextProgress(ByVal percent As Double)
            RaiseEvent NextProgress(percent)
        End Sub

        Protected Sub RaisePauseProgress(ByVal onOff As Boolean)
            RaiseEvent PauseProgress(onOff)
        End Sub

        Protected Sub RaiseNextDevice(ByVal status As String)
            RaiseEvent NextDevice(status)
        End Sub

        Protected Function Host() As String
            If m_DeviceManagementInfo Is Nothing Then Return "127.0.0.1"
            Return m_DeviceManagementInfo.HostAddress
        End Function

        Private Sub OpenLog()
            If String.IsNullOrEmpty(m_LogFolderPath) Then Return
            Try
                Directory.CreateDirectory(m_LogFolderPath)
                m_LogFileName = Path.Combine(m_LogFolderPath, Me.GetType().Name & "_" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & ".log")
                Log("start " & Me.GetType().Name & " " & Host())
            Catch
                m_LogFileName = ""
            End Try
        End Sub

        Protected Sub Log(ByVal text As String)
            If String.IsNullOrEmpty(m_LogFileName) Then Return
            Try
                File.AppendAllText(m_LogFileName, DateTime.Now.ToString("HH:mm:ss.fff") & " " & text & Environment.NewLine)
            Catch
            End Try
        End Sub

        ''' <summary>Logs in with the management info's admin password.</summary>
        Protected Function Login() As Boolean
            Dim given As String = If(m_DeviceManagementInfo Is Nothing, "", m_DeviceManagementInfo.AdminInfo.Password)
            If given <> CDeviceStore.AdminPassword(Host()) Then
                m_LastError = ESDKLIBERROR.ESDKLOGINFAILED
                Log("login refused")
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Reads the device: its data with the base copies B01/B02 the windows compare against, and
        ''' fills the management info with what identifies the device.
        ''' </summary>
        Protected Function ReadDevice() As Boolean
            Dim dev As CDevice = CDeviceStore.Load(Host())
            If String.IsNullOrEmpty(dev.SysObjectId) Then
                ' a new device takes the model it was registered as, else the plugin's first model
                If m_DeviceManagementInfo IsNot Nothing AndAlso m_DeviceManagementInfo.SysObjectId <> "" Then
                    dev.SysObjectId = m_DeviceManagementInfo.SysObjectId
                ElseIf SysOID_Collection IsNot Nothing AndAlso SysOID_Collection.Count > 0 Then
                    dev.SysObjectId = SysOID_Collection(0).SysObjectId
                End If
            End If
            ' a device with no name of its own (never written but by a wizard) goes by its model's name
            ' on the network (web service friendly name)
            Dim ws As DataObjectV719.Device.AdminSetting.Network.Parameter.CWebService = dev.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService
            If ws.FriendlyName = "" AndAlso SysOID_Collection IsNot Nothing Then
                For Each k As CDeviceKey In SysOID_Collection
                    If k.SysObjectId = dev.SysObjectId Then ws.FriendlyName = k.DeviceDisplayName
                Next
            End If
            If SysOID_Collection IsNot Nothing AndAlso SysOID_Collection.Count > 0 AndAlso Not SysOID_Collection.Contains(dev.SysObjectId) Then
                m_LastError = ESDKLIBERROR.ESDKNOTSUPPORTED
                Log("model not supported: " & dev.SysObjectId)
                Return False
            End If
            RaiseNextProgress(50)
            dev.DeviceDataB01 = dev.DeviceData.Copy()
            dev.DeviceDataB02 = dev.DeviceData.Copy()
            dev.DeviceDataB01VLAN = dev.DeviceDataVLAN.Copy()
            dev.DeviceDataB02VLAN = dev.DeviceDataVLAN.Copy()
            m_Device = dev
            If m_DeviceManagementInfo IsNot Nothing Then
                m_DeviceManagementInfo = m_DeviceManagementInfo.Copy()
                m_DeviceManagementInfo.SysObjectId = dev.SysObjectId
                If SysOID_Collection IsNot Nothing Then
                    For Each k As CDeviceKey In SysOID_Collection
                        If k.SysObjectId = dev.SysObjectId Then
                            If m_DeviceManagementInfo.ModelName = "" Then m_DeviceManagementInfo.ModelName = k.DeviceDisplayName
                            If m_DeviceManagementInfo.FWVersion = "" Then m_DeviceManagementInfo.FWVersion = k.FirmwareVersion
                        End If
                    Next
                End If
                If m_DeviceManagementInfo.MacAddress = "" Then m_DeviceManagementInfo.MacAddress = MacOf(Host())
                m_DeviceManagementInfo.OpenApiInfo.IsConnected = True
            End If
            Log("read " & Host() & " " & dev.SysObjectId)
            Return True
        End Function

        ''' <summary>A stable MAC address made from the device's address (the stand-in has no NIC).</summary>
        Protected Shared Function MacOf(ByVal host As String) As String
            Dim h As Byte() = System.Security.Cryptography.MD5.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(host))
            h(0) = CByte((h(0) And &HFE) Or &H2)
            Return String.Join(":", h.Take(6).Select(Function(b) b.ToString("X2")))
        End Function

        ''' <summary>Applies the written device's data to the stored device item by item by EditFlag.</summary>
        Protected Function WriteDevice(ByVal written As CDevice) As Boolean
            Dim stored As CDevice = CDeviceStore.Load(Host())
            RaiseNextProgress(30)
            Dim w As CDevice = written.Copy()
            stored.DeviceData = CDeviceStore.Merge(stored.DeviceData, w.DeviceData, w.DeviceDataB02)
            RaiseNextProgress(60)
            stored.DeviceDataVLAN = CDeviceStore.Merge(stored.DeviceDataVLAN, w.DeviceDataVLAN, w.DeviceDataB02VLAN)
            If String.IsNullOrEmpty(stored.SysObjectId) Then stored.SysObjectId = written.SysObjectId
            stored.IsMonoMachine = written.IsMonoMachine
            CDeviceStore.Save(Host(), stored)
            RaiseNextProgress(90)
            Log("written " & Host())
            Return ReadDevice()
        End Function
    End Class

    Public Class CDetailInfoLoadSequence
        Inherits CSdkSequence

        Private m_Extract As Boolean
        Private m_ExtractMode As Boolean
        Private m_Reload As Boolean

        Public Sub New(ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _ExtractforLoad As Boolean, ByVal _ExtractforLoadMode As Boolean, ByVal _Reload As Boolean)
            MyBase.New(_LogFolderPath, _DataFolderPath, _CryptoKey)
            m_Extract = _ExtractforLoad
            m_ExtractMode = _ExtractforLoadMode
            m_Reload = _Reload
        End Sub

        Protected Overrides Function ExecuteCore() As Boolean
            If Not Login() Then Return False
            If Not ReadDevice() Then Return False
            If m_Extract Then ExtractforLacal()
            Return True
        End Function

        ''' <summary>
        ''' Makes sure the definition (WSDL) folder the validator reads exists under the data
        ''' folder; definition files shipped with the SDK (a WSDL folder beside it) are copied there
        ''' when missing.
        ''' </summary>
        Public Sub ExtractforLacal()
            If String.IsNullOrEmpty(m_DataFolderPath) Then Return
            Dim target As String = Path.Combine(m_DataFolderPath, "Define", "HeliosRENNEVOPh21MRPlugin", "WSDL")
            Directory.CreateDirectory(target)
            Dim source As String = Path.Combine(Path.GetDirectoryName(GetType(CDetailInfoLoadSequence).Assembly.Location), "WSDL")
            If Directory.Exists(source) Then
                For Each f As String In Directory.GetFiles(source)
                    Dim t As String = Path.Combine(target, Path.GetFileName(f))
                    If Not File.Exists(t) Then File.Copy(f, t)
                Next
            End If
        End Sub
    End Class

    Public Class CDetailInfoWriteSequence
        Inherits CSdkSequence

        Private m_Written As CDevice
        Private m_CreateUserBoxAuto As Boolean
        Private m_BoxNameToUserName As Boolean

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _CreateUserBoxAuto As Boolean, ByVal _BoxNameToUserName As Boolean)
            MyBase.New(_LogFolderPath, _DataFolderPath, _CryptoKey)
            m_Written = _Device
            m_Device = _Device
            m_CreateUserBoxAuto = _CreateUserBoxAuto
            m_BoxNameToUserName = _BoxNameToUserName
        End Sub

        Protected Overrides Function ExecuteCore() As Boolean
            If Not Login() Then Return False
            Return WriteDevice(m_Written)
        End Function
    End Class

    Public Class CDeviceRestartSequence
        Inherits CSdkSequence

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
            MyBase.New(_LogFolderPath, _DataFolderPath, _CryptoKey)
            m_Device = _Device
        End Sub

        Protected Overrides Function ExecuteCore() As Boolean
            If Not Login() Then Return False
            RaisePauseProgress(True)
            CDeviceStore.Restart(Host())
            RaisePauseProgress(False)
            Log("restarted " & Host())
            Return True
        End Function
    End Class
End Namespace
