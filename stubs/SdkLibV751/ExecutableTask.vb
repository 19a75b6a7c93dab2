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
    ''' then a read) and keeps what it read as the bulk-copy source under the data folder
    ''' (BulkCopySource\&lt;address&gt;.dat, its values by member name), where the copy to the other devices takes it from.
    ''' </summary>
    Public Class CBulkCopySourceDeviceLoadTask
        Implements IExecutableTask

        Public Event NextProgress(ByVal percent As Double) Implements IExecutableTask.NextProgress

        Private ReadOnly m_DataFolderPath As String
        Private WithEvents m_Sequence As CDetailInfoLoadSequence

        Public Sub New(ByVal _LogFolderPath As String, ByVal _LogFileName As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
            m_DataFolderPath = _DataFolderPath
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
                Return m_Sequence.ExecuteResult
            End Get
        End Property

        ''' <summary>The loaded device in the v2 format (its data converted by same-named members).</summary>
        Public ReadOnly Property Device As DRADEVIO.bt.psa.v2.DataObject.CDevice Implements IExecutableTask.Device
            Get
                If m_Sequence.Device Is Nothing Then Return Nothing
                Dim v20 As DRADEVIO.bt.psa.v2.DataObject.CDevice = DataConvertV751.UnityToUnity.V751toV20.CConvertDevice.DeviceToV20(m_Sequence.Device)
                v20.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV20.CConvertDevice.DataDataToV20(m_Sequence.Device.DeviceDataB02, Nothing)
                Return v20
            End Get
        End Property

        ''' <summary>The loaded device in the formats a copy takes it from: the V751 device itself.</summary>
        Public ReadOnly Property DeviceDataList As DRADEVIO.bt.psa.v2.DataObject.IDevice() Implements IExecutableTask.DeviceDataList
            Get
                If m_Sequence.Device Is Nothing Then Return New DRADEVIO.bt.psa.v2.DataObject.IDevice() {}
                Return New DRADEVIO.bt.psa.v2.DataObject.IDevice() {m_Sequence.Device}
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
            m_Sequence.Execute()
            If m_Sequence.ExecuteResult Then
                Directory.CreateDirectory(Path.GetDirectoryName(SourceFileName))
                Using fs As New FileStream(SourceFileName, FileMode.Create, FileAccess.Write)
                    Call New BinaryFormatter().Serialize(fs, CDataObjectUtil.ToValues(m_Sequence.Device))
                End Using
            End If
        End Sub

        Private Sub OnNextProgress(ByVal percent As Double) Handles m_Sequence.NextProgress
            RaiseEvent NextProgress(percent)
        End Sub
    End Class
End Namespace
