' Imports a device configuration from a user-chosen encrypted local file and merges it into the
' caller's device object, either as address-book data or as authentication settings. Each public
' import shows a file dialog and then a key dialog owned by the parent form, loads the file
' through CLocalFileConctol.ImportLocalFile, and rejects it unless its SysObjectId and MacAddress
' match the managed device. The address import scrubs per-entry send settings, runs validators and
' rebuilds the edit flags of the working and baseline data sets. The auth import compares the file
' against the current device and reports each kind of mismatch through public Boolean fields.
' Callers read those fields after the call, and only a True return replaces the ByRef device.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth

Namespace GUI.Main.FileIO
''' <summary>
''' Keeps no device data between calls: its state is the owner form and the result fields that each
''' import sets and the caller reads back afterward.
''' </summary>
Public Class CFileImport

    ''' <summary>
    ''' Owner window for every ShowDialog call, so the file and key dialogs open modally over the
    ''' caller's form.
    ''' </summary>
    Private m_ParentForm As Windows.Forms.Form

    ''' <summary>
    ''' True when the user cancels the file dialog or closes the key dialog with anything other than
    ''' OK. Both imports clear it first, so a False return with UserCancel False means a file was
    ''' chosen and then rejected.
    ''' </summary>
    Public UserCancel As Boolean
    ''' <summary>
    ''' Set only by ExecuteImportAuthSetting, when the file's SecurityLevel or PasswordAgreement in
    ''' its B02 set differs from the current device's. ExecuteImportAddress never touches it.
    ''' </summary>
    Public OnSecurity As Boolean
    ''' <summary>
    ''' Raised when the file's SysObjectId or MacAddress differs from the managed device, or when
    ''' the card or biometric check finds that the current device cannot honor the file's auth
    ''' device setting. The address import rejects an identity mismatch without raising it.
    ''' </summary>
    Public bDeviceConflict As Boolean
    ''' <summary>
    ''' Raised when the file has HDD installed but the current device does not, when the file uses
    ''' the YsAtestaService mode or a middle server, or when the PKI mode flags differ.
    ''' </summary>
    Public bOptionConflict As Boolean
    ''' <summary>
    ''' Raised when the simple authenticate modes of the file and the current device differ while
    ''' either side uses one of the two unlock-service modes tested in ExecuteImportAuthSetting.
    ''' </summary>
    Public bAuthType As Boolean
    ''' <summary>
    ''' Starts True and is only ever set to False in this class, never back to True. Once one auth
    ''' import sees "None" as the device auth method on either side, later calls on the same
    ''' instance also skip the card and biometric checks.
    ''' </summary>
    Public CanUseAuthDevice As Boolean = True

    Public Sub New(ByVal _parent As Windows.Forms.Form)
        m_ParentForm = _parent
    End Sub

    ''' <summary>
    ''' Loads address data (abbreviations, program keys, page names and scan settings) from a file
    ''' and, on success, stores the loaded device in _Device. Returns False on cancel, on a file
    ''' ImportLocalFile cannot read (Nothing), or on a file from another device. _devDate and the
    ''' HDD/prefix-suffix flag go to the validators, and _PKIModeRuning decides whether SMB
    ''' credentials are cleared.
    ''' </summary>
    Public Function ExecuteImportAddress(ByRef _Device As CDevice, ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                    ByVal _HelpFolderPath As String, ByVal _devDate As String, ByVal _PKIModeRuning As Boolean) As Boolean

        ' Only UserCancel is reset here; the conflict flags keep whatever the last auth import
        ' left in them.
        Me.UserCancel = False

        Dim sFile As String, sKey As String

        ' The dialog is built for each call with the MFP extension and filter constants. Only a
        ' Cancel result aborts, and the chosen path is handed to ImportLocalFile as is.
        Dim OpenFileDialog1 As New System.Windows.Forms.OpenFileDialog
        OpenFileDialog1.DefaultExt = CConst.MFP_FILE_EXT
        OpenFileDialog1.Filter = CConst.MFP_FILE_FILTER
        If OpenFileDialog1.ShowDialog(m_ParentForm) = Windows.Forms.DialogResult.Cancel Then
            Me.UserCancel = True
            Return False
        End If
        sFile = OpenFileDialog1.FileName

        ' DoRestore mode with EnableConfirm off asks for the key once, with no confirmation entry.
        ' The key is passed to ImportLocalFile exactly as typed.
        Dim frm As New FInputCryptoKey(_HelpFolderPath, FInputCryptoKey.OpenMode.DoRestore)
        frm.EnableConfirm = False
        If frm.ShowDialog(m_ParentForm) <> Windows.Forms.DialogResult.OK Then
            Me.UserCancel = True
            Return False
        End If
        sKey = frm.Key

        Dim myDevice As CDevice

        '装置情報読込
        myDevice = CLocalFileConctol.ImportLocalFile(sFile, sKey)

        ' A Nothing result means the file could not be loaded with that key. An identity mismatch
        ' is treated the same way, so the caller gets a bare False with no flag that tells the two
        ' cases apart.
        Dim bRet As Boolean = True
        If myDevice Is Nothing Then
            bRet = False
        Else
            If myDevice.SysObjectId <> _DeviceManagementInfo.SysObjectId Then
                bRet = False
            End If
            If myDevice.MacAddress <> _DeviceManagementInfo.MacAddress Then
                bRet = False
            End If
        End If

        If Not bRet Then Return False

        'コピー抜け対策
        myDevice.DeviceData = myDevice.DeviceDataB02.Copy
        ' DeviceData and DeviceDataB01 start from B02 here, and the VLAN pair starts from B02VLAN
        ' just below. setAddressDataEditFlag later replaces every B02 entry with a blank one, so
        ' these copies must come first or the working data would receive blank entries.
        myDevice.DeviceDataB01 = myDevice.DeviceDataB02.Copy

        myDevice.DeviceDataVLAN = myDevice.DeviceDataB02VLAN.Copy
        myDevice.DeviceDataB01VLAN = myDevice.DeviceDataB02VLAN.Copy


        ' Each abbreviation whose send mode is BoxFolder gets a new CBoxMode with an empty BoxID,
        ' whatever the file held, so no box reference from the file reaches the device. Samba
        ' entries lose their user and password only when _PKIModeRuning is True. Other send modes
        ' are left alone.
        Dim item As DataObjectV719.Device.Address.CAbbr
        For Each item In myDevice.DeviceData.Address.AbbrCollection
            If item.WhatIsMySendMode() = CEnumDefine.SendModeType.BoxFolder Then
                item.SendConfiguration.AddressInfo.BoxMode = New CBoxMode
                item.SendConfiguration.AddressInfo.BoxMode.BoxID = ""
            ElseIf item.WhatIsMySendMode() = CEnumDefine.SendModeType.Samba Then
                If _PKIModeRuning = True Then
                    item.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                    item.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
                End If
            End If
        Next

        ' Same scrubbing rule applied to the working set's program keys.
        Dim keyItem As DataObjectV719.Device.Address.CProgramKey
        For Each keyItem In myDevice.DeviceData.Address.ProgramKeyCollection
            If keyItem.WhatIsMySendMode() = CEnumDefine.SendModeType.BoxFolder Then
                keyItem.SendConfiguration.AddressInfo.BoxMode = New CBoxMode
                keyItem.SendConfiguration.AddressInfo.BoxMode.BoxID = ""
            ElseIf keyItem.WhatIsMySendMode() = CEnumDefine.SendModeType.Samba Then
                If _PKIModeRuning = True Then
                    keyItem.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                    keyItem.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
                End If
            End If
        Next

        ' Same scrubbing for the VLAN working set, first its abbreviations and then its program
        ' keys; its contents were filled from DeviceDataB02VLAN a few lines above.
        Dim itemVLAN As DataObjectV719.Device.Address.CAbbr
        For Each itemVLAN In myDevice.DeviceDataVLAN.Address.AbbrCollection
            If itemVLAN.WhatIsMySendMode() = CEnumDefine.SendModeType.BoxFolder Then
                itemVLAN.SendConfiguration.AddressInfo.BoxMode = New CBoxMode
                itemVLAN.SendConfiguration.AddressInfo.BoxMode.BoxID = ""
            ElseIf itemVLAN.WhatIsMySendMode() = CEnumDefine.SendModeType.Samba Then
                If _PKIModeRuning = True Then
                    itemVLAN.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                    itemVLAN.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
                End If
            End If
        Next

        Dim keyItemVLAN As DataObjectV719.Device.Address.CProgramKey
        For Each keyItemVLAN In myDevice.DeviceDataVLAN.Address.ProgramKeyCollection
            If keyItemVLAN.WhatIsMySendMode() = CEnumDefine.SendModeType.BoxFolder Then
                keyItemVLAN.SendConfiguration.AddressInfo.BoxMode = New CBoxMode
                keyItemVLAN.SendConfiguration.AddressInfo.BoxMode.BoxID = ""
            ElseIf keyItemVLAN.WhatIsMySendMode() = CEnumDefine.SendModeType.Samba Then
                If _PKIModeRuning = True Then
                    keyItemVLAN.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                    keyItemVLAN.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
                End If
            End If
        Next

        ' The validators run on the VLAN set first and then on the working set, each with
        ' Boolean.TrueString, _devDate and a flag that is True only when the working set reports
        ' both HDD installed and prefix/suffix support. Both operands come from DeviceData even
        ' for the VLAN calls, and And evaluates both of them.
        Utility.CAbbr.ImportDataValidator(myDevice.DeviceDataVLAN.Address.AbbrCollection, Boolean.TrueString, _devDate, _
                                  myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
        Utility.CProgramKey.ImportDataValidator(myDevice.DeviceDataVLAN.Address.ProgramKeyCollection, Boolean.TrueString, _devDate, _
                                  myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)

        ' Page names are validated for each set after that set's abbreviation and program-key
        ' validators.
        CSubjectContent.ImportDataValidator(myDevice.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList)

        Utility.CAbbr.ImportDataValidator(myDevice.DeviceData.Address.AbbrCollection, Boolean.TrueString, _devDate, _
                                  myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
        Utility.CProgramKey.ImportDataValidator(myDevice.DeviceData.Address.ProgramKeyCollection, Boolean.TrueString, _devDate, _
                                  myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)

        CSubjectContent.ImportDataValidator(myDevice.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList)

        'ここでスキャンデフォルト設定のサブジェクトの１つを選択状態として更新する。（制約があるため選択不可を避ける）
        Dim msg As String = ""
        ' Only the working set's Scan settings pass through this validator; the VLAN set's scan
        ' settings are not adjusted.
        CSubjectContent.Validator(myDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan, msg)

        ' bRet is always True at this point, because every False case has already returned. The
        ' edit flags are rebuilt before the device is handed back.
        If bRet Then
            setAddressDataEditFlag(myDevice)
            _Device = myDevice
        End If

        Return bRet
    End Function

    ''' <summary>
    ''' Loads authentication settings from a file and decides whether they fit _CurrentDevice.
    ''' _VLANAuthSelected chooses whether the file's B02VLAN auth data are checked against the
    ''' current VLAN set, or its B02 auth data against the current working set. Every failed rule
    ''' sets bRet False and raises one public flag but does not stop the checks, so one call can
    ''' raise several flags. The caller reads them to choose a message.
    ''' </summary>
    Public Function ExecuteImportAuthSetting(ByRef _Device As CDevice, ByVal _CurrentDevice As CDevice, ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                                    ByVal _HelpFolderPath As String, ByVal _VLANAuthSelected As Boolean) As Boolean

        ' Clears every result flag except CanUseAuthDevice before any dialog appears, so a
        ' cancelled call leaves them all False.
        Me.UserCancel = False
        Me.OnSecurity = False
        Me.bAuthType = False
        Me.bDeviceConflict = False
        Me.bOptionConflict = False

        Dim sFile As String, sKey As String

        Dim OpenFileDialog1 As New System.Windows.Forms.OpenFileDialog
        OpenFileDialog1.DefaultExt = CConst.MFP_FILE_EXT
        OpenFileDialog1.Filter = CConst.MFP_FILE_FILTER
        If OpenFileDialog1.ShowDialog(m_ParentForm) = Windows.Forms.DialogResult.Cancel Then
            Me.UserCancel = True
            Return False
        End If
        sFile = OpenFileDialog1.FileName

        ' Opens the key dialog in DoAuthRestore mode, not the DoRestore mode used by the address
        ' import.
        Dim frm As New FInputCryptoKey(_HelpFolderPath, FInputCryptoKey.OpenMode.DoAuthRestore)
        frm.EnableConfirm = False
        If frm.ShowDialog(m_ParentForm) <> Windows.Forms.DialogResult.OK Then
            Me.UserCancel = True
            Return False
        End If
        sKey = frm.Key

        Dim myDevice As CDevice

        '装置情報読込
        myDevice = CLocalFileConctol.ImportLocalFile(sFile, sKey)

        ' Unlike the address import, an identity mismatch here raises bDeviceConflict, and the
        ' remaining checks still run after it.
        Dim bRet As Boolean = True
        If myDevice Is Nothing Then
            bRet = False
        Else
            If myDevice.SysObjectId <> _DeviceManagementInfo.SysObjectId Then
                bRet = False
                Me.bDeviceConflict = True
            End If

            If myDevice.MacAddress <> _DeviceManagementInfo.MacAddress Then
                bRet = False
                Me.bDeviceConflict = True
            End If

            ' VLAN branch. Security level, password agreement and PKI mode are still compared on
            ' the B02 sets. Only the auth modes, the device auth method and the card/biometric
            ' data come from B02VLAN and the current VLAN set.
            If _VLANAuthSelected = True Then
                'HDDオプションが付かない場合、B02版のカード認証とバイオ認証を擬似的にVLAN外で表現する
                If (Not (myDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed))) Then
                    If (myDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled) AndAlso (Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled) Then
                        bRet = False
                        Me.bOptionConflict = True
                    Else
                        myDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True
                        Dim intAuthUser As Integer = 0
                        Dim intMaxEntry As Integer = 0
                        ' intMaxEntry receives AssignedAuthUser and intAuthUser receives MaxEntry.
                        ' Each product is written back to the field it was read from, so the two
                        ' values are scaled independently.
                        If (Integer.TryParse(myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser, intMaxEntry) AndAlso Integer.TryParse(myDevice.DeviceDataB02VLAN.Authentication.AuthCapability.MaxEntry, intAuthUser)) Then
                            myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToString(intMaxEntry * 10)
                            myDevice.DeviceDataB02VLAN.Authentication.AuthCapability.MaxEntry = Convert.ToString(intAuthUser * 10)
                        End If
                    End If
                End If

                ' A file using the YsAtestaService authenticate mode or a middle server is never
                ' accepted, whatever the current device uses.
                If (myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.YsAtestaService) OrElse (myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsMiddleServerUse) Then
                    bRet = False
                    Me.bOptionConflict = True
                End If
                ' Taken together, these two checks mean that if either side uses one of the two
                ' unlock-service simple modes, the modes must match exactly; when neither side
                ' does, any difference is allowed. The current side is read from DeviceDataVLAN,
                ' not from its B02 copy. Example: a file on the ID-card unlock mode against a
                ' current device on a plain mode raises bAuthType.
                If myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExRICOHSmartCardUnlockService OrElse _
                   myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.IDCardUnlockService Then
                    If (myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK) Then
                        bRet = False
                        Me.bAuthType = True
                    End If
                End If
                If _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExRICOHSmartCardUnlockService OrElse _
                  _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.IDCardUnlockService Then
                    If (myDevice.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK) Then
                        bRet = False
                        Me.bAuthType = True
                    End If
                End If

                ' Equals on the B02 sets of both devices, so any difference in the security level
                ' or the password rule blocks the import.
                If Not myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel) Then
                    bRet = False
                    Me.OnSecurity = True
                End If

                If Not myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement) Then
                    bRet = False
                    Me.OnSecurity = True
                End If

                ' A PKI mismatch is an option conflict. IsConflictCardAuthVLAN would also detect
                ' it, but its result only feeds bDeviceConflict.
                If Not myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode) Then
                    bRet = False
                    Me.bOptionConflict = True
                End If

                ' "None" on either side turns off the device checks below; see the note on
                ' CanUseAuthDevice.
                If myDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                    Me.CanUseAuthDevice = False
                End If
                If _CurrentDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                    Me.CanUseAuthDevice = False
                End If

                ' Card and biometric conflicts only raise bDeviceConflict and leave bRet alone, so
                ' the method can return True with bDeviceConflict set; callers must check the flag
                ' as well as the return value. The method tested is the file's, and any value
                ' other than the two strings below runs no check.
                If CanUseAuthDevice = True Then

                    'デバイス未接続時はチェックしないため、ここへ入ってきても未接続ダイアログを出さないこと
                    Dim bResult As Boolean

                    If myDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth") Then
                        'カード情報チェック
                        bResult = Me.IsConflictCardAuthVLAN(myDevice, _CurrentDevice)
                        If bResult Then
                            bDeviceConflict = True
                        End If

                    ElseIf myDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth") Then
                        'バイオ情報チェック
                        bResult = Me.IsConflictBioAuthVLAN(myDevice, _CurrentDevice)
                        If bResult Then
                            bDeviceConflict = True
                        End If
                    End If
                End If
            Else

                'HDDオプションが付かない場合、B02版のカード認証とバイオ認証を擬似的にVLAN外で表現する

                If (Not (myDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed))) Then

                    ' Non-VLAN branch with the same rules: the file's B02 auth data are checked
                    ' against the current device's B02 and working sets, and the HDD scaling
                    ' applies to the file's B02 auth counts.
                    If (myDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled) AndAlso (Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled) Then
                        bRet = False
                        Me.bOptionConflict = True
                    Else
                        myDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True
                        Dim intAuthUser As Integer = 0
                        Dim intMaxEntry As Integer = 0
                        If (Integer.TryParse(myDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.AssignedAuthUser, intMaxEntry) AndAlso Integer.TryParse(myDevice.DeviceDataB02.Authentication.AuthCapability.MaxEntry, intAuthUser)) Then
                            myDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToString(intMaxEntry * 10)
                            myDevice.DeviceDataB02.Authentication.AuthCapability.MaxEntry = Convert.ToString(intAuthUser * 10)
                        End If

                    End If

                End If

                ' The same exclusion of YsAtestaService and middle-server use, read this time from
                ' the file's B02 set.
                If (myDevice.DeviceDataB02.Authentication.AuthSetting.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.YsAtestaService) OrElse (myDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsMiddleServerUse) Then
                    bRet = False
                    Me.bOptionConflict = True
                End If


                ' Same mutual rule for the unlock-service modes, with the current side read from
                ' DeviceData, the working set.
                If myDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExRICOHSmartCardUnlockService OrElse _
                   myDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.IDCardUnlockService Then
                    If (myDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK) Then
                        bRet = False
                        Me.bAuthType = True
                    End If
                End If
                If _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExRICOHSmartCardUnlockService OrElse _
                  _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.IDCardUnlockService Then
                    If (myDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK) Then
                        bRet = False
                        Me.bAuthType = True
                    End If
                End If

                If Not myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel) Then
                    bRet = False
                    Me.OnSecurity = True
                End If

                If Not myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement) Then
                    bRet = False
                    Me.OnSecurity = True
                End If

                If Not myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode) Then
                    bRet = False
                    Me.bOptionConflict = True
                End If


                If myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                    Me.CanUseAuthDevice = False
                End If
                If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                    Me.CanUseAuthDevice = False
                End If

                ' The non-VLAN card and biometric functions run here; as above, they only raise
                ' bDeviceConflict.
                If CanUseAuthDevice = True Then

                    Dim bResult As Boolean
                    If myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth") Then
                        'カード情報チェック
                        bResult = Me.IsConflictCardAuth(myDevice, _CurrentDevice)
                        If bResult Then
                            bDeviceConflict = True
                        End If

                    ElseIf myDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth") Then
                        'バイオ情報チェック
                        bResult = Me.IsConflictBioAuth(myDevice, _CurrentDevice)
                        If bResult Then
                            bDeviceConflict = True
                        End If
                    End If
                End If

            End If

        End If

        ' Any rule that cleared bRet stops here before any data set is copied, so _Device stays as
        ' the caller passed it while the raised flags remain for the caller.
        If Not bRet = True Then
            Return False
        End If

        'コピー
        If _VLANAuthSelected = True Then


            ' With VLAN selected, all four working and B01 sets are refreshed from the B02 pair.
            ' Without it, only the non-VLAN pair is refreshed and the VLAN sets keep the values
            ' read from the file. Unlike the address import, no edit flags are rebuilt and no
            ' validators run.
            myDevice.DeviceDataVLAN = myDevice.DeviceDataB02VLAN.Copy
            myDevice.DeviceDataB01VLAN = myDevice.DeviceDataB02VLAN.Copy
            myDevice.DeviceData = myDevice.DeviceDataB02.Copy
            myDevice.DeviceDataB01 = myDevice.DeviceDataB02.Copy


        ElseIf _VLANAuthSelected = False Then
            myDevice.DeviceData = myDevice.DeviceDataB02.Copy()
            myDevice.DeviceDataB01 = myDevice.DeviceDataB02.Copy()

        End If

        ' Reached only when every rule passed, although bDeviceConflict may still be True from the
        ' card or biometric check.
        _Device = myDevice

        Return True

    End Function


    ''' <summary>
    ''' Rebuilds edit flags after an address import. In the working sets, any entry flagged DELETE
    ''' goes back to NORMAL and other entries keep their flag. In the B02 baselines, every entry is
    ''' replaced by a newly constructed object flagged ADD, so only the count survives. Example:
    ''' working flags NORMAL, DELETE, ADD end as NORMAL, NORMAL, ADD, while a three-entry B02 list
    ''' becomes three blank ADD entries.
    ''' </summary>
    Private Sub setAddressDataEditFlag(ByVal _Device As CDevice)

        ' Working set: the abbreviations, groups, program keys and page names are handled first,
        ' then the four scan lists.
        Dim idxA As Integer
        For idxA = 0 To _Device.DeviceData.Address.AbbrCollection.Count - 1
            If _Device.DeviceData.Address.AbbrCollection.Item(idxA).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.Address.AbbrCollection.Item(idxA).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxB As Integer
        For idxB = 0 To _Device.DeviceData.Address.GroupAbbrCollection.Count - 1
            If _Device.DeviceData.Address.GroupAbbrCollection.Item(idxB).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.Address.GroupAbbrCollection.Item(idxB).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxC As Integer
        For idxC = 0 To _Device.DeviceData.Address.ProgramKeyCollection.Count - 1
            If _Device.DeviceData.Address.ProgramKeyCollection.Item(idxC).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.Address.ProgramKeyCollection.Item(idxC).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxD As Integer
        For idxD = 0 To _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            If _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxD).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxD).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxE As Integer
        For idxE = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Count - 1
            If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(idxE).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(idxE).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxF As Integer
        For idxF = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Count - 1
            If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Item(idxF).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Item(idxF).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxG As Integer
        For idxG = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1
            If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(idxG).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(idxG).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxH As Integer
        For idxH = 0 To _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Count - 1
            If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(idxH).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(idxH).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        ' B02 baseline: each slot is overwritten in place with a new object of the list's element
        ' type. The loop bound taken from Count holds because the list length never changes.
        Dim idxI As Integer
        For idxI = 0 To _Device.DeviceDataB02.Address.AbbrCollection.Count - 1
            _Device.DeviceDataB02.Address.AbbrCollection.Item(idxI) = New DataObjectV719.Device.Address.CAbbr
            _Device.DeviceDataB02.Address.AbbrCollection.Item(idxI).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxJ As Integer
        For idxJ = 0 To _Device.DeviceDataB02.Address.GroupAbbrCollection.Count - 1
            _Device.DeviceDataB02.Address.GroupAbbrCollection.Item(idxJ) = New DataObjectV719.Device.Address.CGroupAbbr
            _Device.DeviceDataB02.Address.GroupAbbrCollection.Item(idxJ).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxK As Integer
        For idxK = 0 To _Device.DeviceDataB02.Address.ProgramKeyCollection.Count - 1
            _Device.DeviceDataB02.Address.ProgramKeyCollection.Item(idxK) = New DataObjectV719.Device.Address.CProgramKey
            _Device.DeviceDataB02.Address.ProgramKeyCollection.Item(idxK).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxL As Integer
        For idxL = 0 To _Device.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            _Device.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxL) = New DataObjectV719.Device.Address.Parameter.CProgramPageName
            _Device.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxL).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxM As Integer
        For idxM = 0 To _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Count - 1
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(idxM) = New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(idxM).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxN As Integer
        For idxN = 0 To _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Count - 1
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Item(idxN) = New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Item(idxN).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxO As Integer
        For idxO = 0 To _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(idxO) = New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(idxO).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxP As Integer
        For idxP = 0 To _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Count - 1
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(idxP) = New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting
            _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(idxP).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next



        'vlan
        Dim idxVLAN_A As Integer
        ' VLAN working set: only the four address lists are restored; its scan lists are left as
        ' they are, unlike DeviceData above.
        For idxVLAN_A = 0 To _Device.DeviceDataVLAN.Address.AbbrCollection.Count - 1
            If _Device.DeviceDataVLAN.Address.AbbrCollection.Item(idxVLAN_A).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceDataVLAN.Address.AbbrCollection.Item(idxVLAN_A).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxVLAN_B As Integer
        For idxVLAN_B = 0 To _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Count - 1
            If _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Item(idxVLAN_B).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Item(idxVLAN_B).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxVLAN_C As Integer
        For idxVLAN_C = 0 To _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1
            If _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(idxVLAN_C).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Item(idxVLAN_C).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        Dim idxVLAN_D As Integer
        For idxVLAN_D = 0 To _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            If _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxVLAN_D).EditFlag = Device.Common.CEnumDefine.EEditFlag.DELETE Then
                _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxVLAN_D).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
            End If
        Next

        ' B02VLAN baseline gets the same blank-ADD replacement, again for the address lists only.
        Dim idxVLAN_I As Integer
        For idxVLAN_I = 0 To _Device.DeviceDataB02VLAN.Address.AbbrCollection.Count - 1
            _Device.DeviceDataB02VLAN.Address.AbbrCollection.Item(idxVLAN_I) = New DataObjectV719.Device.Address.CAbbr
            _Device.DeviceDataB02VLAN.Address.AbbrCollection.Item(idxVLAN_I).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxVLAN_J As Integer
        For idxVLAN_J = 0 To _Device.DeviceDataB02VLAN.Address.GroupAbbrCollection.Count - 1
            _Device.DeviceDataB02VLAN.Address.GroupAbbrCollection.Item(idxVLAN_J) = New DataObjectV719.Device.Address.CGroupAbbr
            _Device.DeviceDataB02VLAN.Address.GroupAbbrCollection.Item(idxVLAN_J).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxVLAN_K As Integer
        For idxVLAN_K = 0 To _Device.DeviceDataB02VLAN.Address.ProgramKeyCollection.Count - 1
            _Device.DeviceDataB02VLAN.Address.ProgramKeyCollection.Item(idxVLAN_K) = New DataObjectV719.Device.Address.CProgramKey
            _Device.DeviceDataB02VLAN.Address.ProgramKeyCollection.Item(idxVLAN_K).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        Dim idxVLAN_L As Integer
        For idxVLAN_L = 0 To _Device.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            _Device.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxVLAN_L) = New DataObjectV719.Device.Address.Parameter.CProgramPageName
            _Device.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList.Item(idxVLAN_L).EditFlag = Device.Common.CEnumDefine.EEditFlag.ADD
        Next

        ' The B01 copies are taken after the B02 rebuild, so they carry the blank ADD entries
        ' rather than the imported data.
        _Device.DeviceDataB01VLAN = _Device.DeviceDataB02VLAN.Copy
        _Device.DeviceDataB01 = _Device.DeviceDataB02.Copy


    End Sub

#Region "認証方式チェック"

    ''' <summary>
    ''' Returns True when the current device cannot use the file's card authentication. A PKI mode
    ''' mismatch is a conflict, and if both sides have PKI on, no card check is made. With PKI off,
    ''' the current device must also use CardAuth, and each distinct card type in the file's B02
    ''' list must be enabled in the current device's loading options. Any exception is counted as a
    ''' conflict.
    ''' </summary>
    Private Function IsConflictCardAuth(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean

        Dim IsConflict As Boolean = False

        Dim _CardType As String
        Dim PKIOn As Boolean

        Try

            ' PKI
            PKIOn = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode

            If Not PKIOn.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode) Then
                Return True
            End If

            If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode Then
                Return False
            End If

            ' PKI OFFのときはこう

            If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth" Then

                ' The Hashtable removes duplicates: a file list with types A, A, B yields the keys
                ' A and B, so each type is checked once. Its enumeration order is not defined, but
                ' the loop only stops at a conflict and returns a Boolean, so the order cannot
                ' change the result. An empty file list gives no keys and a False result.
                Dim CardCollection As New Hashtable()

                'カード種別毎にチェック
                _CardType = String.Empty

                For start As Integer = 0 To _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1

                    _CardType = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Item(start).CardType

                    If Not CardCollection.ContainsKey(_CardType) Then
                        CardCollection.Add(_CardType, _CardType)
                    End If

                Next

                For Each key As String In CardCollection.Keys

                    ' Each known type string maps to one enable flag of the current device. The
                    ' match is case-sensitive, so a string that differs only in case falls through
                    ' to Case Else.
                    Select Case key

                        Case "Felica"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelica Then
                                IsConflict = True
                            End If

                        Case "FcfCampus"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfCampus Then
                                IsConflict = True
                            End If

                        Case "FcfGeneral"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfGeneral Then
                                IsConflict = True
                            End If

                        Case "FelicaPrivate"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelicaPrivate Then
                                IsConflict = True
                            End If

                        Case "Hid"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHid Then
                                IsConflict = True
                            End If

                        Case "HidIClass"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHidiClass Then
                                IsConflict = True
                            End If

                        Case "LegicPid"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableLegicPid Then
                                IsConflict = True
                            End If

                        Case "MifarePid"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifarePid Then
                                IsConflict = True
                            End If

                        Case "Ssfc"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableSsfc Then
                                IsConflict = True
                            End If

                        Case "Mifare"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifare Then
                                IsConflict = True
                            End If

                        Case "Multiple"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMultiple Then
                                IsConflict = True
                            End If

                        Case "Android"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableAndroid Then
                                IsConflict = True
                            End If

                        ' An unlisted type is accepted only when it equals the first card type in
                        ' the current device's own B02 list. Any exception raised while reading
                        ' Item(0) goes to the Catch below and counts as a conflict.
                        Case Else
                            ' 未定義カードが設定されていた場合
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Item(0).CardType.Equals(key) Then
                                IsConflict = True
                            End If

                    End Select

                    ' Stops at the first failing type; later types are not examined.
                    If IsConflict Then
                        Exit For
                    End If

                Next

            Else
                ' The current device does not use CardAuth, so the file's card setting is reported
                ' as a conflict.
                IsConflict = True
            End If

        Catch ex As Exception
            IsConflict = True
        End Try

        Return IsConflict

    End Function

    ''' <summary>
    ''' Biometric check that returns True on conflict. The current device's B02 loading options must
    ''' report the biometric device as "ON" after ToUpper and must have a device type, and that type
    ''' must equal the file's B02 biometric type, ignoring case. Example: current "on" with type
    ''' "abc" against file type "ABC" gives no conflict, while current "OFF" always conflicts. A
    ''' Nothing string fails in ToUpper and becomes a conflict through the Catch.
    ''' </summary>
    Private Function IsConflictBioAuth(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean

        Dim IsConflict As Boolean = False

        Try

            If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthenticationDevice.ToUpper.Equals("ON") Then
                If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType Is Nothing Then
                    IsConflict = True
                Else
                    If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType.ToUpper.Equals( _
                    _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.ToUpper) Then
                        IsConflict = True
                    End If
                End If
            Else
                IsConflict = True
            End If

        Catch ex As Exception
            IsConflict = True
        End Try

        Return IsConflict

    End Function 'IsConflictBioAuth

    'vlan
    Private Function IsConflictCardAuthVLAN(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean

        ' VLAN card check with the same rules as IsConflictCardAuth, but it mixes sets. PKI is
        ' still read from B02 on both sides. The file's card list and the current device's
        ' CardAuth method come from B02VLAN, the enable flags from the current device's B02
        ' loading options, and the fallback for unlisted types from the current B02VLAN list.
        Dim IsConflict As Boolean = False

        Dim _CardType As String
        Dim PKIOn As Boolean

        Try

            ' PKI
            PKIOn = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode

            If Not PKIOn.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode) Then
                Return True
            End If

            If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode Then
                Return False
            End If

            ' PKI OFFのときはこう

            If _CurrentDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth" Then

                Dim CardCollection As New Hashtable()

                'カード種別毎にチェック
                _CardType = String.Empty

                For start As Integer = 0 To _Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1

                    _CardType = _Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Item(start).CardType

                    If Not CardCollection.ContainsKey(_CardType) Then
                        CardCollection.Add(_CardType, _CardType)
                    End If

                Next

                ' Each key is checked against the non-VLAN enable flags of the current device, as
                ' in IsConflictCardAuth.
                For Each key As String In CardCollection.Keys

                    Select Case key

                        Case "Felica"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelica Then
                                IsConflict = True
                            End If

                        Case "FcfCampus"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfCampus Then
                                IsConflict = True
                            End If

                        Case "FcfGeneral"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfGeneral Then
                                IsConflict = True
                            End If

                        Case "FelicaPrivate"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelicaPrivate Then
                                IsConflict = True
                            End If

                        Case "Hid"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHid Then
                                IsConflict = True
                            End If

                        Case "HidIClass"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHidiClass Then
                                IsConflict = True
                            End If

                        Case "LegicPid"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableLegicPid Then
                                IsConflict = True
                            End If

                        Case "MifarePid"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifarePid Then
                                IsConflict = True
                            End If

                        Case "Ssfc"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableSsfc Then
                                IsConflict = True
                            End If

                        Case "Mifare"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifare Then
                                IsConflict = True
                            End If

                        Case "Multiple"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMultiple Then
                                IsConflict = True
                            End If

                        Case "Android"
                            If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableAndroid Then
                                IsConflict = True
                            End If

                        Case Else
                            ' 未定義カードが設定されていた場合
                            If Not _CurrentDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Item(0).CardType.Equals(key) Then
                                IsConflict = True
                            End If

                    End Select

                    If IsConflict Then
                        Exit For
                    End If

                Next

            Else
                ' The current device's VLAN set does not use CardAuth, which counts as a conflict.
                IsConflict = True
            End If

        Catch ex As Exception
            IsConflict = True
        End Try

        Return IsConflict

    End Function
    'vlan
    Private Function IsConflictBioAuthVLAN(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean

        ' VLAN biometric check, the same as IsConflictBioAuth except that the file's device type
        ' is read from B02VLAN. The current device's on/off state and type still come from its B02
        ' loading options.
        Dim IsConflict As Boolean = False

        Try

            If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthenticationDevice.ToUpper.Equals("ON") Then
                If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType Is Nothing Then
                    IsConflict = True
                Else
                    If Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType.ToUpper.Equals( _
                    _Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.ToUpper) Then
                        IsConflict = True
                    End If
                End If
            Else
                IsConflict = True
            End If

        Catch ex As Exception
            IsConflict = True
        End Try

        Return IsConflict

    End Function 'IsConflictBioAuthVLAN

#End Region




End Class
End Namespace
