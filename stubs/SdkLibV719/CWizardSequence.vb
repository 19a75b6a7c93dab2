' Stand-in for DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence (maker's device SDK; the same as the V751
' stand-in's, on V719 data): the write sequences
' of the plugin's wizards. Each comes in two forms: *Sequence writes to the stand-in device
' (CDeviceStore) and reads it back; *WriteLocal applies the same change to the data of a device
' kept in a local file, as if the device had taken it, and the wizard then saves that data to its
' file. Either way the result device holds the data before the write in DeviceDataB01 and the data
' after it in DeviceDataB02 (the wizards' result pages show them as "before" and "after"). While a wizard writes to the device, the device's
' data before the write is kept as a super-restore backup (named by the management info's
' SuperRestoreInfo) until the write has ended.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence

    ''' <summary>A wizard's write: which part of the device data it carries.</summary>
    Public MustInherit Class CWizardWriteSequence
        Inherits CSdkSequence

        Private m_Local As Boolean

        Protected Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _Local As Boolean)
            MyBase.New(_LogFolderPath, _DataFolderPath, _CryptoKey)
            m_Device = _Device
            m_Local = _Local
        End Sub

        ''' <summary>Puts the wizard's part of source into target (the device's data).</summary>
        Protected MustOverride Sub Apply(ByVal source As CDevice, ByVal target As CDevice)

        Protected Overrides Function ExecuteCore() As Boolean
            If m_Device Is Nothing Then Return False
            If m_Local Then
                Dim dev As CDevice = m_Device.Copy()
                RaiseNextProgress(50)
                Apply(m_Device, dev)
                CDeviceStore.SetSimpleAuthMode(dev)
                dev.DeviceDataB01 = m_Device.DeviceDataB02.Copy()
                dev.DeviceDataB02 = dev.DeviceData.Copy()
                dev.DeviceDataB01VLAN = m_Device.DeviceDataB02VLAN.Copy()
                dev.DeviceDataB02VLAN = dev.DeviceDataVLAN.Copy()
                m_Device = dev
                Log("applied to the local data")
                Return True
            End If
            If Not Login() Then Return False
            Dim stored As CDevice = CDeviceStore.Load(Host())
            Dim backupFile As String = SaveBackup(stored)
            Dim before As CDevice = stored.Copy()
            RaiseNextProgress(30)
            Apply(m_Device, stored)
            If String.IsNullOrEmpty(stored.SysObjectId) Then stored.SysObjectId = m_Device.SysObjectId
            CDeviceStore.Save(Host(), stored)
            ClearBackup(backupFile)
            RaiseNextProgress(70)
            Log("written " & Host())
            If Not ReadDevice() Then Return False
            m_Device.DeviceDataB01 = before.DeviceData.Copy()
            m_Device.DeviceDataB01VLAN = before.DeviceDataVLAN.Copy()
            Return True
        End Function

        ''' <summary>The kind of backup the wizard leaves while it writes (Normal: none).</summary>
        Protected Overridable ReadOnly Property BackupKind As BackupV719.CBackupConst.EFunctionType
            Get
                Return BackupV719.CBackupConst.EFunctionType.Normal
            End Get
        End Property

        ''' <summary>
        ''' Before a wizard writes, the device's data is saved (encrypted with the crypto key) to
        ''' SuperRestore_&lt;address&gt;.bin in the data folder, and the management info's
        ''' SuperRestoreInfo names it: a write that does not end leaves it for the super restore
        ''' at the next first load. "" when the wizard leaves none.
        ''' </summary>
        Private Function SaveBackup(ByVal stored As CDevice) As String
            If BackupKind = BackupV719.CBackupConst.EFunctionType.Normal OrElse m_DeviceManagementInfo Is Nothing Then Return ""
            Dim file As String = IO.Path.Combine(If(m_DataFolderPath, ""), "SuperRestore_" & Host().Replace(":", "_") & ".bin")
            Dim container As BackupV719.CCommonBackupContainer = BackupV719.CBackupDataFactory.CreateBackupContainer(Nothing, stored)
            container.FileHeader.FunctionType = BackupKind
            If Not BackupV719.CBackupDataFactory.SaveWithCryptoTo(container, file, m_CryptoKey) Then Return ""
            m_DeviceManagementInfo.SuperRestoreInfo.Enable = True
            m_DeviceManagementInfo.SuperRestoreInfo.FileName = file
            Log("backup " & file)
            Return file
        End Function

        ''' <summary>The write has ended: the backup is no longer needed.</summary>
        Private Sub ClearBackup(ByVal file As String)
            If file = "" Then Return
            Try
                IO.File.Delete(file)
            Catch
            End Try
            m_DeviceManagementInfo.SuperRestoreInfo.Enable = False
            m_DeviceManagementInfo.SuperRestoreInfo.FileName = ""
        End Sub

        ''' <summary>The data set a wizard edits: the VLAN one when it works on the VLAN side.</summary>
        Protected Shared Function DataOf(ByVal dev As CDevice, ByVal vlan As Boolean) As CDeviceData
            If vlan Then Return dev.DeviceDataVLAN
            Return dev.DeviceData
        End Function

        ''' <summary>Each user's and department's counters as the target has them (matched by name / ID).</summary>
        Protected Shared Sub KeepCounters(ByVal before As CAuthentication, ByVal after As CAuthentication)
            For Each u As UserAuth.CUserInfo In after.UserCollection
                For Each o As UserAuth.CUserInfo In before.UserCollection
                    If o.AuthUserSetting.UserName = u.AuthUserSetting.UserName Then u.AuthCounter = o.AuthCounter.Copy()
                Next
            Next
            For Each t As UserAuth.CTrackInfo In after.TrackCollection
                For Each o As UserAuth.CTrackInfo In before.TrackCollection
                    If o.TrackCounter.TrackID = t.TrackCounter.TrackID Then t.TrackCounter = o.TrackCounter.Copy()
                Next
            Next
        End Sub
    End Class

    ''' <summary>Auth restore: the users, departments and authentication settings from a backup,
    ''' with or without their counters, reference licences and authentication-device data.</summary>
    Public Class CAuthRestoreWriteSequence
        Inherits CWizardWriteSequence

        Protected Overrides ReadOnly Property BackupKind As BackupV719.CBackupConst.EFunctionType
            Get
                Return BackupV719.CBackupConst.EFunctionType.AuthRestore
            End Get
        End Property

        Private m_RestoreCounter As Boolean
        Private m_RestoreReferLicence As Boolean
        Private m_RestoreAuthDevice As Boolean
        Private m_UseAuthDevice As Boolean
        Private m_VLAN As Boolean

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String,
                       ByVal _CanRestoreAuthCounter As Boolean, ByVal _CanRestoreReferLicence As Boolean, ByVal _CanRestoreAuthDevice As Boolean,
                       ByVal _CanUseAuthDevice As Boolean, ByVal _IsVLAN As Boolean)
            Me.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _CanRestoreAuthCounter, _CanRestoreReferLicence, _CanRestoreAuthDevice, _CanUseAuthDevice, _IsVLAN, False)
        End Sub

        Protected Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String,
                       ByVal _CanRestoreAuthCounter As Boolean, ByVal _CanRestoreReferLicence As Boolean, ByVal _CanRestoreAuthDevice As Boolean,
                       ByVal _CanUseAuthDevice As Boolean, ByVal _IsVLAN As Boolean, ByVal _Local As Boolean)
            MyBase.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _Local)
            m_RestoreCounter = _CanRestoreAuthCounter
            m_RestoreReferLicence = _CanRestoreReferLicence
            m_RestoreAuthDevice = _CanRestoreAuthDevice
            m_UseAuthDevice = _CanUseAuthDevice
            m_VLAN = _IsVLAN
        End Sub

        Protected Overrides Sub Apply(ByVal source As CDevice, ByVal target As CDevice)
            Dim before As CAuthentication = DataOf(target, m_VLAN).Authentication
            Dim after As CAuthentication = DataOf(source, m_VLAN).Authentication.Copy()
            If Not m_RestoreCounter Then KeepCounters(before, after)
            For Each u As UserAuth.CUserInfo In after.UserCollection
                Dim old As UserAuth.CUserInfo = Nothing
                For Each o As UserAuth.CUserInfo In before.UserCollection
                    If o.AuthUserSetting.UserName = u.AuthUserSetting.UserName Then old = o
                Next
                If Not m_RestoreReferLicence Then
                    u.AuthUserSetting.ReferLicence = If(old Is Nothing, New Address.CReferLicence(), old.AuthUserSetting.ReferLicence.Copy())
                End If
                If Not (m_RestoreAuthDevice AndAlso m_UseAuthDevice) Then
                    u.UserAuthData = If(old Is Nothing, New UserAuth.Parameter.CUserAuthData(), old.UserAuthData.Copy())
                End If
            Next
            DataOf(target, m_VLAN).Authentication = after
        End Sub
    End Class

    Public Class CAuthRestoreWriteLocal
        Inherits CAuthRestoreWriteSequence

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String,
                       ByVal _CanRestoreAuthCounter As Boolean, ByVal _CanRestoreReferLicence As Boolean, ByVal _CanRestoreAuthDevice As Boolean,
                       ByVal _CanUseAuthDevice As Boolean)
            MyBase.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _CanRestoreAuthCounter, _CanRestoreReferLicence, _CanRestoreAuthDevice, _CanUseAuthDevice, False, True)
        End Sub
    End Class

    ''' <summary>Change of authentication mode: the authentication settings with their users and
    ''' departments; with BoxDeleteOption 1 the users' boxes are removed.</summary>
    Public Class CChangeAuthModeWriteSequence
        Inherits CWizardWriteSequence

        Protected Overrides ReadOnly Property BackupKind As BackupV719.CBackupConst.EFunctionType
            Get
                Return BackupV719.CBackupConst.EFunctionType.ChangeMode
            End Get
        End Property

        Private m_VLAN As Boolean

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _IsVLAN As Boolean)
            Me.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _IsVLAN, False)
        End Sub

        Protected Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _IsVLAN As Boolean, ByVal _Local As Boolean)
            MyBase.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _Local)
            m_VLAN = _IsVLAN
        End Sub

        Protected Overrides Sub Apply(ByVal source As CDevice, ByVal target As CDevice)
            Dim data As CDeviceData = DataOf(target, m_VLAN)
            Dim auth As CAuthentication = DataOf(source, m_VLAN).Authentication.Copy()
            KeepCounters(data.Authentication, auth)
            ' the device keeps its authentication server and server group slots (a template holds none)
            If auth.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count = 0 Then auth.AuthSetting.ServerGroupSetting = data.Authentication.AuthSetting.ServerGroupSetting
            data.Authentication = auth
            If BoxDeleteOption = 1 Then
                Dim boxes As Box.CUserBoxList = data.DeviceBox.UserBoxList
                For i As Integer = boxes.Count - 1 To 0 Step -1
                    If Not String.Equals(boxes(i).CreateInf.UserName, "Public", StringComparison.OrdinalIgnoreCase) Then boxes.RemoveAt(i)
                Next
            End If
        End Sub
    End Class

    Public Class CChangeAuthModeWriteLocal
        Inherits CChangeAuthModeWriteSequence

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _IsVLAN As Boolean)
            MyBase.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _IsVLAN, True)
        End Sub
    End Class

    ''' <summary>Change of counter area: the users and departments with the counters the wizard set.</summary>
    Public Class CChangeCounterWriteSequence
        Inherits CWizardWriteSequence

        Protected Overrides ReadOnly Property BackupKind As BackupV719.CBackupConst.EFunctionType
            Get
                Return BackupV719.CBackupConst.EFunctionType.ChangeCounter
            End Get
        End Property

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
            Me.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, False)
        End Sub

        Protected Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _Local As Boolean)
            MyBase.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, _Local)
        End Sub

        Protected Overrides Sub Apply(ByVal source As CDevice, ByVal target As CDevice)
            target.DeviceData.Authentication.UserCollection = source.DeviceData.Authentication.UserCollection.Copy()
            target.DeviceData.Authentication.TrackCollection = source.DeviceData.Authentication.TrackCollection.Copy()
            target.DeviceData.Authentication.AuthSetting = source.DeviceData.Authentication.AuthSetting.Copy()
        End Sub
    End Class

    Public Class CChangeCounterWriteLocal
        Inherits CChangeCounterWriteSequence

        Public Sub New(ByVal _Device As CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String)
            MyBase.New(_Device, _LogFolderPath, _DataFolderPath, _CryptoKey, True)
        End Sub
    End Class

    ''' <summary>Super restore: the whole device (both data sets) from a backup, given as Device.</summary>
    Public Class CSuperRestoreSequence
        Inherits CWizardWriteSequence

        Public Sub New(ByVal _LogFolderPath As String, ByVal _LogFileName As String, ByVal _DataFolderPath As String)
            MyBase.New(Nothing, _LogFolderPath, _DataFolderPath, "", False)
            m_LogFileName = If(_LogFileName, "")
        End Sub

        Protected Overrides Sub Apply(ByVal source As CDevice, ByVal target As CDevice)
            target.DeviceData = source.DeviceData.Copy()
            target.DeviceDataVLAN = source.DeviceDataVLAN.Copy()
            target.IsVLANEnable = source.IsVLANEnable
        End Sub
    End Class
End Namespace
