' Stand-in for DRADEVIO.bt.psa.v4.SdkLibV751.ExecutableTask (maker's device SDK): the tasks the host
' runs for the plugin without its window.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence

Namespace DRADEVIO.bt.psa.v4.SdkLibV751.ExecutableTask

    ''' <summary>
    ''' Loads the source device of a bulk copy (login with the management info's admin password,
    ''' then a read; in local-file mode the local file under the data folder, read with the crypto key)
    ''' and keeps what it read as the bulk-copy source under the data folder
    ''' (BulkCopySource\&lt;address&gt;.dat, its values by member name), where the copy to the other devices takes it from.
    ''' The address entries, groups and program keys it holds, its users and its tracks go to the copy flagged
    ''' Overwrite (the items the library's V751 conversion takes).
    ''' </summary>
    Public Class CBulkCopySourceDeviceLoadTask
        Implements IExecutableTask

        Public Event NextProgress(ByVal percent As Double) Implements IExecutableTask.NextProgress

        Private ReadOnly m_DataFolderPath As String
        Private ReadOnly m_CryptoKey As String
        Private WithEvents m_Sequence As CDetailInfoLoadSequence
        Private m_Device As CDevice

        Public Sub New(ByVal _LogFolderPath As String, ByVal _LogFileName As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
            m_DataFolderPath = _DataFolderPath
            m_CryptoKey = _CryptoKey
            m_Sequence = New CDetailInfoLoadSequence(_LogFolderPath, _DataFolderPath, _CryptoKey, False, False, False)
            m_Sequence.LogFileNameGiven = _LogFileName
        End Sub

        Public Property DeviceManagementInfo As CDeviceManagementInfo Implements IExecutableTask.DeviceManagementInfo
            Get
                Return m_Sequence.DeviceManagementInfo
            End Get
            Set(ByVal value As CDeviceManagementInfo)
                m_Sequence.DeviceManagementInfo = value
            End Set
        End Property

        Public ReadOnly Property ExecuteResult As Boolean
            Get
                Return m_Device IsNot Nothing
            End Get
        End Property

        ''' <summary>The loaded device in the v2 format (its data converted by same-named members).</summary>
        Public ReadOnly Property Device As DRADEVIO.bt.psa.v2.DataObject.CDevice Implements IExecutableTask.Device
            Get
                If m_Device Is Nothing Then Return Nothing
                Dim v20 As DRADEVIO.bt.psa.v2.DataObject.CDevice = DataConvertV751.UnityToUnity.V751toV20.CConvertDevice.DeviceToV20(m_Device)
                v20.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV20.CConvertDevice.DataDataToV20(m_Device.DeviceDataB02, Nothing)
                Return v20
            End Get
        End Property

        ''' <summary>The loaded device in the formats a copy takes it from: the V751 device itself.</summary>
        Public ReadOnly Property DeviceDataList As DRADEVIO.bt.psa.v2.DataObject.IDevice() Implements IExecutableTask.DeviceDataList
            Get
                If m_Device Is Nothing Then Return New DRADEVIO.bt.psa.v2.DataObject.IDevice() {}
                Return New DRADEVIO.bt.psa.v2.DataObject.IDevice() {m_Device}
            End Get
        End Property

        Public ReadOnly Property LastError As CSdkSequence.ESDKLIBERROR
            Get
                Return m_Sequence.LastError
            End Get
        End Property

        ''' <summary>Where the loaded source device is kept.</summary>
        Public ReadOnly Property SourceFileName As String
            Get
                Dim host As String = If(DeviceManagementInfo Is Nothing, "127.0.0.1", DeviceManagementInfo.HostAddress)
                Return Path.Combine(If(m_DataFolderPath, ""), "BulkCopySource", Path.GetFileName(CDeviceStore.DeviceFolder(host)) & ".dat")
            End Get
        End Property

        Public Sub Execute() Implements IExecutableTask.Execute
            m_Device = Nothing
            If DeviceManagementInfo IsNot Nothing AndAlso DeviceManagementInfo.IsLocalFileManagement Then
                Dim container As BackupV751.CCommonBackupContainer = BackupV751.CBackupDataFactory.LoadFromFileWithCrypto(Path.Combine(If(m_DataFolderPath, ""), DeviceManagementInfo.LocalFileName), m_CryptoKey)
                If container Is Nothing OrElse container.MfpDataList Is Nothing OrElse container.MfpDataList.Count = 0 Then Return
                m_Device = container.MfpDataList(0).IntegratedMfpData.Device
            Else
                m_Sequence.Execute()
                If Not m_Sequence.ExecuteResult Then Return
                m_Device = m_Sequence.Device
            End If
            Dim overwrite As DataObjectV751.Device.Common.CEnumDefine.EEditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Overwrite
            With m_Device.DeviceDataB02
                For Each a As DataObjectV751.Device.Address.CAbbr In .Address.AbbrCollection
                    If a.IsEntry Then a.EditFlag = overwrite
                Next
                For Each g As DataObjectV751.Device.Address.CGroupAbbr In .Address.GroupAbbrCollection
                    If g.IsEntry Then g.EditFlag = overwrite
                Next
                For Each k As DataObjectV751.Device.Address.CProgramKey In .Address.ProgramKeyCollection
                    If k.IsEntry Then k.EditFlag = overwrite
                Next
                For Each u As DataObjectV751.Device.UserAuth.CUserInfo In .Authentication.UserCollection
                    If Not u.IsDeleted Then u.EditFlag = overwrite
                Next
                For Each t As DataObjectV751.Device.UserAuth.CTrackInfo In .Authentication.TrackCollection
                    If t.IsEntry Then t.EditFlag = overwrite
                Next
            End With
            Directory.CreateDirectory(Path.GetDirectoryName(SourceFileName))
            Using fs As New FileStream(SourceFileName, FileMode.Create, FileAccess.Write)
                Call New BinaryFormatter().Serialize(fs, CDataObjectUtil.ToValues(m_Device))
            End Using
        End Sub

        Private Sub OnNextProgress(ByVal percent As Double) Handles m_Sequence.NextProgress
            RaiseEvent NextProgress(percent)
        End Sub
    End Class
End Namespace
