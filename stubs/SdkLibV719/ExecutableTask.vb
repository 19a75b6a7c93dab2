' Stand-in for DRADEVIO.bt.psa.v4.SdkLibV719.ExecutableTask (maker's device SDK): the task the host
' runs without a window to read the source device of a bulk copy. It reads the device (the stand-in
' device, or the local backup file in local-file mode) and hands it over in the v2 format and in the
' formats it has (V719 and v2), its address entries, groups, program keys, users and tracks flagged as
' entries to add (ADD, the items the library's V719 conversion takes).
Imports System.IO
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence

Namespace DRADEVIO.bt.psa.v4.SdkLibV719.ExecutableTask

    ''' <summary>
    ''' Reads the source device of a bulk copy and hands it over in the V719 and v2 forms. Execute
    ''' first clears all three results, then takes the first device of the encrypted local file in
    ''' local-file mode, or otherwise runs a detail-info load, reporting its progress scaled to 80
    ''' percent. It converts that device and its DeviceDataB02 to v2 before flagging the listed
    ''' entries as ADD. ExecuteResult is true once that conversion is reached, and an empty file or
    ''' failed load leaves it false.
    ''' </summary>
    Public Class CBulkCopySourceDeviceLoadTask
        Implements IExecutableTask

        Public Event NextProgress(ByVal percent As Double) Implements IExecutableTask.NextProgress

        Private ReadOnly m_LogFolderPath As String
        Private ReadOnly m_LogFileName As String
        Private ReadOnly m_DataFolderPath As String
        Private ReadOnly m_CryptoKey As String
        Private m_V719Device As CDevice
        Private m_Device As DRADEVIO.bt.psa.v2.DataObject.CDevice
        Private m_DeviceDataList As DRADEVIO.bt.psa.v2.DataObject.IDevice()

        Public Sub New(ByVal _LogFolderPath As String, ByVal _LogFileName As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
            m_LogFolderPath = _LogFolderPath
            m_LogFileName = _LogFileName
            m_DataFolderPath = _DataFolderPath
            m_CryptoKey = _CryptoKey
        End Sub

        Public Property DeviceManagementInfo As CDeviceManagementInfo Implements IExecutableTask.DeviceManagementInfo

        Public ReadOnly Property ExecuteResult As Boolean
            Get
                Return m_Device IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property V719Device As CDevice
            Get
                Return m_V719Device
            End Get
        End Property

        Public ReadOnly Property Device As DRADEVIO.bt.psa.v2.DataObject.CDevice Implements IExecutableTask.Device
            Get
                Return m_Device
            End Get
        End Property

        Public ReadOnly Property DeviceDataList As DRADEVIO.bt.psa.v2.DataObject.IDevice() Implements IExecutableTask.DeviceDataList
            Get
                Return m_DeviceDataList
            End Get
        End Property

        Public Sub Execute() Implements IExecutableTask.Execute
            m_V719Device = Nothing
            m_Device = Nothing
            m_DeviceDataList = Nothing
            RaiseEvent NextProgress(0)
            If DeviceManagementInfo IsNot Nothing AndAlso DeviceManagementInfo.IsLocalFileManagement Then
                Dim file As String = Path.Combine(If(m_DataFolderPath, ""), DeviceManagementInfo.LocalFileName)
                Dim container As BackupV719.CCommonBackupContainer = BackupV719.CBackupDataFactory.LoadFromFileWithCrypto(file, m_CryptoKey)
                If container Is Nothing OrElse container.MfpDataList Is Nothing OrElse container.MfpDataList.Count = 0 Then Return
                m_V719Device = container.MfpDataList(0).IntegratedMfpData.Device
            Else
                Dim load As New CDetailInfoLoadSequence(m_LogFolderPath, m_DataFolderPath, m_CryptoKey, False, False, True)
                load.DeviceManagementInfo = DeviceManagementInfo
                AddHandler load.NextProgress, Sub(p As Double) RaiseEvent NextProgress(p * 0.8)
                load.Execute()
                If Not load.ExecuteResult Then Return
                m_V719Device = load.Device
                DeviceManagementInfo = load.DeviceManagementInfo
            End If
            m_Device = CType(DataConvertV719.UnityToUnity.V719toV20.CConvertDevice.DeviceToV20(m_V719Device), DRADEVIO.bt.psa.v2.DataObject.CDevice)
            m_Device.DeviceDataB02 = CType(DataConvertV719.UnityToUnity.V719toV20.CConvertDevice.DataDataToV20(m_V719Device.DeviceDataB02), DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData)
            ' The source's address entries, groups, program keys, users and tracks go to the bulk copy as entries to add (ADD).
            Dim address As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAddress = m_V719Device.DeviceDataB02.Address
            For Each a As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr In address.AbbrCollection
                If a.IsEntry Then a.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD
            Next
            For Each g As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr In address.GroupAbbrCollection
                If g.IsEntry Then g.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD
            Next
            For Each k As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey In address.ProgramKeyCollection
                If k.IsEntry Then k.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD
            Next
            For Each u As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo In m_V719Device.DeviceDataB02.Authentication.UserCollection
                If u.IsEntry Then u.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD
            Next
            For Each t As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo In m_V719Device.DeviceDataB02.Authentication.TrackCollection
                If t.IsEntry Then t.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD
            Next
            m_DeviceDataList = New DRADEVIO.bt.psa.v2.DataObject.IDevice() {m_V719Device}
            RaiseEvent NextProgress(100)
        End Sub
    End Class
End Namespace
