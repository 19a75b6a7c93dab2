' Stand-in for DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence (maker's device SDK): the write sequences
' of the plugin's wizards. Each comes in two forms: *Sequence writes to the stand-in device
' (CDeviceStore) and reads it back; *WriteLocal applies the same change to the data of a device
' kept in a local file, as if the device had taken it (the base copies B01/B02 take the new values),
' and the wizard then saves that data to its file.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device

Namespace DRADEVIO.bt.psa.v4.SdkLibV751.ComSequence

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
                ' the device in the file is the data as read (B02); the wizard's change is applied to it
                If m_Device.DeviceDataB02 IsNot Nothing Then dev.DeviceData = m_Device.DeviceDataB02.Copy()
                If m_Device.DeviceDataB02VLAN IsNot Nothing Then dev.DeviceDataVLAN = m_Device.DeviceDataB02VLAN.Copy()
                RaiseNextProgress(50)
                Apply(m_Device, dev)
                CDeviceStore.SetSimpleAuthMode(dev)
                CDeviceStore.KeepShares(dev)
                ' B01 keeps the data from before the wizard (its last page shows before and after).
                dev.DeviceDataB01 = If(m_Device.DeviceDataB02, m_Device.DeviceData).Copy()
                dev.DeviceDataB02 = dev.DeviceData.Copy()
                dev.DeviceDataB01VLAN = If(m_Device.DeviceDataB02VLAN, m_Device.DeviceDataVLAN).Copy()
                dev.DeviceDataB02VLAN = dev.DeviceDataVLAN.Copy()
                m_Device = dev
                Log("applied to the local data")
                Return True
            End If
            If Not Login() Then Return False
            Dim stored As CDevice = CDeviceStore.Load(Host())
            Dim before As CDevice = stored.Copy()
            RaiseNextProgress(30)
            Apply(m_Device, stored)
            If String.IsNullOrEmpty(stored.SysObjectId) Then stored.SysObjectId = m_Device.SysObjectId
            CDeviceStore.Save(Host(), stored)
            RaiseNextProgress(70)
            Log("written " & Host())
            If Not ReadDevice() Then Return False
            m_Device.DeviceDataB01 = before.DeviceData.Copy()
            m_Device.DeviceDataB01VLAN = before.DeviceDataVLAN.Copy()
            Return True
        End Function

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
                    u.AuthUserSetting.ReferLicence = If(old Is Nothing, New Address.Parameter.CReferLicence(), old.AuthUserSetting.ReferLicence.Copy())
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
            ' and the users' share of its entries (the counter area, which the counter-area wizard changes),
            ' unless the new mode splits the entries with an extension server by its allocation
            If auth.AuthSetting.AuthMode.AuthType <> "DeviceAndExtServer" Then auth.AuthSetting.AuthMode.AssignedAuthUser = data.Authentication.AuthSetting.AuthMode.AssignedAuthUser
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
            ' a backup file holds only the device's data as read (B02)
            target.DeviceData = If(source.DeviceData, source.DeviceDataB02).Copy()
            target.DeviceDataVLAN = If(source.DeviceDataVLAN, source.DeviceDataB02VLAN).Copy()
            target.IsVLANEnable = source.IsVLANEnable
        End Sub
    End Class
End Namespace
