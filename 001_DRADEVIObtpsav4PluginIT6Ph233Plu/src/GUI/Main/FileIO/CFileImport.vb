' Imports an encrypted settings file into a CDevice after the user picks the file and enters its
' key, then checks that the file belongs to the managed device by comparing SysObjectId and
' MacAddress. ExecuteImportAddress copies the file's B02 areas into the working and B01 areas,
' blanks Box data and, in PKI mode, SMB credentials in address entries, runs the import validators
' and then calls setAddressDataEditFlag. ExecuteImportAuthSetting instead compares the file's B02
' data with the current device and records each kind of mismatch in the public flags, which the
' caller reads after the call returns. Both methods hand the imported device back through the
' ByRef argument only when they return True.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace GUI.Main.FileIO


    '------------------------------------------------------------------------------
    ' ＜機能説明＞
    ' ファイルインポート処理 ※暗号化処理
    ' ＜修正履歴＞
    ' 2011/12/16 CFT4R2設定ツールv1.62 機能無効 FT4-Req-021 [新規作成 ]
    ' 2011/12/22 CFT4R2設定ツールv1.62 機能無効 FT4-Req-021 [ファイルの暗号化 ] FT4-BT-021
    '------------------------------------------------------------------------------
    Public Class CFileImport

        ''' <summary> 親フォーム </summary>
        ''' <remarks></remarks>
        Private m_ParentForm As Form

        ''' <summary>
        ''' 操作キャンセルフラグ
        ''' </summary>
        ''' <remarks></remarks>
        Public UserCancel As Boolean

        ''' <summary>
        ''' Set True by ExecuteImportAuthSetting when SecurityLevel or PasswordAgreement in
        ''' DeviceDataB02 differs between the imported and the current device. Only that method
        ''' resets it, at its start; ExecuteImportAddress never touches it, so after an address
        ''' import it still holds the value left by the last auth import.
        ''' </summary>
        Public OnSecurity As Boolean

        ''' <summary>
        ''' Set True when the file's SysObjectId or MacAddress differs from the management info, and
        ''' also when IsConflictCardAuth, IsConflictBioAuth or their VLAN forms report a conflict.
        ''' The identity mismatch makes the import fail, but a card or biometric conflict only
        ''' raises this flag and leaves the return value as it was.
        ''' </summary>
        Public bDeviceConflict As Boolean

        ''' <summary>
        ''' Set True when the file has an HDD installed that the current device lacks, when the
        ''' file's authentication uses NDS_Server or a middle server, or when IsPkiMode differs
        ''' between the two devices; each of these also makes ExecuteImportAuthSetting return False.
        ''' </summary>
        Public bOptionConflict As Boolean

        ''' <summary>
        ''' Set True when either device uses LocalDeviceAuth_ZUS_BK or LocalDeviceAuth_ZUS_BC as its
        ''' SimpleAuthenticateMode_ZusBK and the two devices' values differ; the import then fails.
        ''' </summary>
        Public bAuthType As Boolean

        ''' <summary>
        ''' Starts True and becomes False when either side's DeviceAuthMethod is "None".
        ''' ExecuteImportAuthSetting sets it back to True with the other flags at the start of each
        ''' call.
        ''' </summary>
        Public CanUseAuthDevice As Boolean = True

        '-------------------------------------------------------------------------
        ' ＜機能説明＞
        ' コンストラクタで、親フォームを設定する。
        ' ＜パラメーター説明＞
        ' [i] _parent 親フォーム
        ' [o]/[i/o] なし
        ' ＜戻り値＞
        ' なし
        ' ＜修正履歴＞
        ' 2009/12/26 [新規作成]SP-010
        '-------------------------------------------------------------------------
        Public Sub New(ByVal _parent As Form)
            ' The stored form is the owner passed to every file dialog and key form that both
            ' import methods show.
            m_ParentForm = _parent
        End Sub

        '-------------------------------------------------------------------------
        ' ＜機能説明＞
        ' ファイルインポートアドレス
        ' ＜パラメーター説明＞
        ' [i] なし
        ' [o] _Device デバイス
        ' [i/o] なし
        ' ＜戻り値＞
        ' 成功：True
        ' ＜修正履歴＞
        ' 2009/12/26 [新規作成]SP-010
        '-------------------------------------------------------------------------
        Public Function ExecuteImportAddress(ByRef _Device As CDevice, _
                                    ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement. _
                                                                   CDeviceManagementInfo, _
                                    ByVal _HelpFolderPath As String, ByVal _devDate As String, ByVal _PKIModeRuning As Boolean) As Boolean

            ' Cleared first so that, when the method returns False, the caller can tell a
            ' cancelled dialog (UserCancel True) from a file that failed to load or did not match
            ' the device (UserCancel False).
            UserCancel = False

            Dim importFileName As String
            Dim importkey As String

            ' The dialog is limited to the extension and filter defined in CConst and is shown
            ' with the parent form as owner.
            Dim openFileDialog As New OpenFileDialog

            '対象ファイルの設定

            '拡張子

            openFileDialog.DefaultExt = CConst.MFP_FILE_EXT

            'フィルタ設定

            openFileDialog.Filter = CConst.MFP_FILE_FILTER

            ' Cancelling here ends the import before the key form is created, so no key is asked
            ' for and _Device is left as the caller passed it.
            If openFileDialog.ShowDialog(Me.m_ParentForm) = Windows.Forms.DialogResult.Cancel Then

                UserCancel = True

                Return False
            End If

            '取得したファイル名を処理

            importFileName = openFileDialog.FileName

            'Key Input

            Dim FInputKey As New FInputCryptoKey(_HelpFolderPath, FInputCryptoKey.OpenMode.DoRestore)

            FInputKey.EnableConfirm = False

            ' Any result other than OK counts as a cancel. The key form is disposed on this path
            ' and also on the success path, there only after its Key has been read.
            If Not FInputKey.ShowDialog(Me.m_ParentForm) = Windows.Forms.DialogResult.OK Then

                UserCancel = True

                FInputKey.Dispose()

                Return False

            End If

            '取得した暗号化キーを処理

            importkey = FInputKey.Key

            ' The key was copied into importkey on the line above, so disposing the form here does
            ' not lose it.
            FInputKey.Dispose()

            ' Loads the chosen file with the entered key. A Nothing result and a device mismatch
            ' both end in the same plain False return below, with no flag to tell them apart.
            Dim ImportedDev As CDevice = CLocalFileConctol.ImportLocalFile(importFileName, importkey)

            Dim DeviceResult As Boolean

            DeviceResult = True

            ' The identity check needs both SysObjectId and MacAddress to equal the management
            ' info; either mismatch alone fails the import. Example: a file with the same
            ' SysObjectId but another MacAddress is rejected.
            If ImportedDev Is Nothing Then

                DeviceResult = False

            Else

                If Not ImportedDev.SysObjectId = _DeviceManagementInfo.SysObjectId Then
                    DeviceResult = False
                End If

                If Not ImportedDev.MacAddress = _DeviceManagementInfo.MacAddress Then
                    DeviceResult = False
                End If

            End If

            ' Returning here leaves _Device unchanged and UserCancel False, so the caller sees a
            ' failed import rather than a cancel.
            If DeviceResult = False Then
                Return False
            End If


            '最初共用領域にBackup追シ

            ImportedDev.DeviceData = ImportedDev.DeviceDataB02.Copy

            'Deviceに記録されていた内容を復元ファイル内容に合わせて同期 (DB04 = DB02)

            ImportedDev.DeviceDataB01 = ImportedDev.DeviceDataB02.Copy

            '最初プライベート領域作成

            ImportedDev.DeviceDataVLAN = ImportedDev.DeviceDataB02VLAN.Copy

            'Deviceに記録されていた内容を復元ファイル内容に合わせて同期 (DB04 = DB02)

            ImportedDev.DeviceDataB01VLAN = ImportedDev.DeviceDataB02VLAN.Copy

            '装置Program Key、抵・Program Keyに対して
            'SendModeTypeはBoxの方式の場合、パスワードをクリアする

            For Each ab As Device.Address.CAbbr In ImportedDev.DeviceData.Address.AbbrCollection

                ' Each of the four loops applies the same rule to one collection: common Abbr,
                ' common ProgramKey, VLAN Abbr and VLAN ProgramKey. An entry whose send mode is
                ' Box gets a brand new CBoxMode with an empty BoxID, so every BoxMode field it
                ' carried in the file is dropped, not only the ID. An SMB entry keeps its user and
                ' password unless _PKIModeRuning is True. Entries with any other send mode are
                ' left as loaded. The loops act on DeviceData and DeviceDataVLAN, filled from the
                ' B02 areas just above.
                If ab.WhatIsMySendMode = CEnumDefine.SendModeType.Box Then
                    ab.SendConfiguration.AddressInfo.BoxMode = New Device.Address.Parameter.CBoxMode()
                    ab.SendConfiguration.AddressInfo.BoxMode.BoxID = ""
                ElseIf ab.WhatIsMySendMode = CEnumDefine.SendModeType.SMB Then

                    ' Example: with _PKIModeRuning False an SMB entry keeps its user and password
                    ' from the file; with True both become String.Empty while its other SMB
                    ' settings stay.
                    If _PKIModeRuning = True Then

                        ab.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                        ab.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty

                    End If


                End If

            Next

            ' Program keys in the common area follow the same Box and SMB rule as the Abbr entries
            ' above.
            For Each pb As Device.Address.CProgramKey In ImportedDev.DeviceData.Address.ProgramKeyCollection

                If pb.WhatIsMySendMode = CEnumDefine.SendModeType.Box Then
                    pb.SendConfiguration.AddressInfo.BoxMode = New Device.Address.Parameter.CBoxMode()
                    pb.SendConfiguration.AddressInfo.BoxMode.BoxID = ""
                ElseIf pb.WhatIsMySendMode = CEnumDefine.SendModeType.SMB Then

                    If _PKIModeRuning = True Then

                        pb.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                        pb.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty

                    End If

                End If

            Next

            ' The VLAN area's Abbr entries get the same treatment as the common area's.
            For Each ab As Device.Address.CAbbr In ImportedDev.DeviceDataVLAN.Address.AbbrCollection

                If ab.WhatIsMySendMode = CEnumDefine.SendModeType.Box Then
                    ab.SendConfiguration.AddressInfo.BoxMode = New Device.Address.Parameter.CBoxMode()
                    ab.SendConfiguration.AddressInfo.BoxMode.BoxID = ""
                ElseIf ab.WhatIsMySendMode = CEnumDefine.SendModeType.SMB Then

                    If _PKIModeRuning = True Then

                        ab.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                        ab.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty

                    End If

                End If
            Next

            ' The import validators called after this loop therefore see entries whose Box and SMB
            ' data are already cleared. Each Abbr and ProgramKey validator receives HDD
            ' IsInstalled And IsPrefixSuffix read from the common DeviceData, even when it checks
            ' a VLAN collection.
            For Each pb As Device.Address.CProgramKey In ImportedDev.DeviceDataVLAN.Address.ProgramKeyCollection

                If pb.WhatIsMySendMode = CEnumDefine.SendModeType.Box Then

                    pb.SendConfiguration.AddressInfo.BoxMode = New Device.Address.Parameter.CBoxMode()
                    pb.SendConfiguration.AddressInfo.BoxMode.BoxID = ""

                ElseIf pb.WhatIsMySendMode = CEnumDefine.SendModeType.SMB Then

                    If _PKIModeRuning = True Then

                        pb.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                        pb.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty

                    End If

                End If

            Next

            '装置Address Abbr内容を整合

            CAbbr.ImportDataValidator(ImportedDev.DeviceDataVLAN.Address.AbbrCollection, True.ToString, _devDate, ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)

            '装置Program Key内容を整合

            CProgramKey.ImportDataValidator(ImportedDev.DeviceDataVLAN.Address.ProgramKeyCollection, True.ToString, _devDate, ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)

            'Program page Nameの内容を整合

            CSubjectContent.ImportDataValidator(ImportedDev.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList)

            '共用Address Abbr内容を整合

            CAbbr.ImportDataValidator(ImportedDev.DeviceData.Address.AbbrCollection, True.ToString, _devDate, ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)

            'Program Keyの内容を整合

            CProgramKey.ImportDataValidator(ImportedDev.DeviceData.Address.ProgramKeyCollection, True.ToString, _devDate, ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled And ImportedDev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)

            'program page Nameの内容を整合

            CSubjectContent.ImportDataValidator(ImportedDev.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList)


            Dim strMessge As String = ""

            CSubjectContent.Validator(ImportedDev.DeviceData.DeviceAdminSetting.PermanentSetting.Scan, strMessge)

            ' DeviceResult can only be True here because every failure returned earlier, so
            ' reaching this line always re-marks the edit flags and hands the device back.
            If DeviceResult = True Then


                ' Has to run after DeviceData and DeviceDataVLAN were filled from the B02 areas,
                ' because it replaces every entry in the B02 lists with a new empty object and
                ' then copies B02 over the B01 areas.
                setAddressDataEditFlag(ImportedDev)
                _Device = ImportedDev
            End If

            Return DeviceResult
        End Function

        ''' <summary>
        ''' Imports a file for restoring authentication settings and accepts it only when it fits
        ''' the current device. _VLANAuthSelected chooses whether the authentication checks read the
        ''' file's DeviceDataB02VLAN or DeviceDataB02; HDD, security level, password agreement and
        ''' PKI checks read DeviceDataB02 in both cases. All checks run even after one fails, so a
        ''' single call can raise several flags at once. On success the B02 areas are copied into
        ''' the working and B01 areas and _Device receives the imported device; unlike
        ''' ExecuteImportAddress, no credentials are cleared and setAddressDataEditFlag is not
        ''' called.
        ''' </summary>
        Public Function ExecuteImportAuthSetting(ByRef _Device As CDevice,
                                                 ByVal _CurrentDevice As CDevice,
                                                 ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement. _
                                                                   CDeviceManagementInfo,
                                                 ByVal _HelpFolderPath As String,
                                                 ByVal _VLANAuthSelected As Boolean
                                                 ) As Boolean

            ' These flags are reset on every call so results from an earlier import are not
            ' reported again.
            UserCancel = False
            OnSecurity = False
            bAuthType = False
            bDeviceConflict = False
            bOptionConflict = False
            CanUseAuthDevice = True


            Dim importFileName As String
            Dim importkey As String

            Dim openFileDialog As New OpenFileDialog

            '対象ファイルの設定

            '拡張子

            openFileDialog.DefaultExt = CConst.MFP_FILE_EXT

            'フィルタ設定

            openFileDialog.Filter = CConst.MFP_FILE_FILTER

            ' A cancelled file dialog returns before any flag other than UserCancel can be set.
            If openFileDialog.ShowDialog(Me.m_ParentForm) = Windows.Forms.DialogResult.Cancel Then
                UserCancel = True
                Return False
            End If

            '取得したファイル名を処理
            importFileName = openFileDialog.FileName

            'Key Input
            Dim FInputKey As New FInputCryptoKey(_HelpFolderPath, FInputCryptoKey.OpenMode.DoAuthRestore)
            FInputKey.EnableConfirm = False
            ' The key form opens in DoAuthRestore mode; anything but OK is treated as a cancel and
            ' the form is disposed before returning.
            If Not FInputKey.ShowDialog(Me.m_ParentForm) = Windows.Forms.DialogResult.OK Then
                UserCancel = True

                FInputKey.Dispose()
                Return False
            End If

            '取得した暗号化キーを処理
            importkey = FInputKey.Key
            FInputKey.Dispose()

            ' A Nothing result fails the import without setting any conflict flag, so a False
            ' return with UserCancel, OnSecurity, bAuthType, bDeviceConflict and bOptionConflict
            ' all False means the file was not loaded.
            Dim ImportedDev As CDevice = CLocalFileConctol.ImportLocalFile(importFileName, importkey)

            Dim DeviceResult As Boolean

            DeviceResult = True

            If ImportedDev Is Nothing Then

                DeviceResult = False

            Else

                ' Unlike ExecuteImportAddress, an identity mismatch here also sets
                ' bDeviceConflict, and the checks below still run against the file's data.
                If Not ImportedDev.SysObjectId = _DeviceManagementInfo.SysObjectId Then
                    DeviceResult = False
                    bDeviceConflict = True
                End If

                If Not ImportedDev.MacAddress = _DeviceManagementInfo.MacAddress Then
                    DeviceResult = False
                    bDeviceConflict = True
                End If


                ' In the VLAN branch the authentication settings come from the file's
                ' DeviceDataB02VLAN and are compared with the current device's DeviceDataVLAN,
                ' while HDD, security and PKI settings still come from DeviceDataB02 on both
                ' sides.
                If _VLANAuthSelected = True Then

                    ' Installed values are compared first. Only the case where the file has
                    ' IsInstalled True and the current device IsInstalled False fails the import;
                    ' any other difference is accepted by forcing IsInstalled True on the file's
                    ' data and scaling its user counts.
                    If Not ImportedDev.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed) Then
                        If ImportedDev.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True AndAlso _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = False Then
                            DeviceResult = False
                            bOptionConflict = True
                        Else
                            ImportedDev.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True
                            Dim maxEntryTemp As Integer = 0
                            Dim assignedAuthUserTemp As Integer = 0

                            ' Example: AssignedAuthUser "50" and MaxEntry "100" become "500" and
                            ' "1000". Both strings must parse as integers; if either fails,
                            ' neither is written, because both writes sit inside the AndAlso test.
                            If Integer.TryParse(ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser, assignedAuthUserTemp) AndAlso _
                                       Integer.TryParse(ImportedDev.DeviceDataB02VLAN.Authentication.AuthCapability.MaxEntry, maxEntryTemp) Then
                                ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToString(assignedAuthUserTemp * 10)
                                ImportedDev.DeviceDataB02VLAN.Authentication.AuthCapability.MaxEntry = Convert.ToString(maxEntryTemp * 10)
                            End If
                        End If

                    End If

                    ' Only the file's setting is tested here: NDS_Server or IsMiddleServerUse in
                    ' the file fails the import whatever the current device uses.
                    If (ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.NDS_Server OrElse _
                           ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsMiddleServerUse = True) Then
                        DeviceResult = False
                        bOptionConflict = True
                    End If

                    ' This test and the next make the ZusBK check symmetric: a mismatch fails when
                    ' either side uses LocalDeviceAuth_ZUS_BK or LocalDeviceAuth_ZUS_BC. Example:
                    ' file ZUS_BK with the current device in another mode fails here; file in
                    ' another mode with current ZUS_BC fails in the next test; two different modes
                    ' that are neither of these pass both.
                    If ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BK _
                        OrElse ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BC Then 'ZUS_BKAuth
                        If ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK Then
                            DeviceResult = False
                            bAuthType = True
                        End If
                    End If
                    ' The current side of both ZusBK tests is read from
                    ' _CurrentDevice.DeviceDataVLAN, not from its DeviceDataB02VLAN area.
                    If _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BK _
                        OrElse _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BC Then 'ZUS_BKAuth
                        If ImportedDev.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK Then
                            DeviceResult = False
                            bAuthType = True
                        End If
                    End If

                    ' Security level and password agreement must match exactly; either difference
                    ' fails the import and sets OnSecurity rather than bOptionConflict.
                    If Not ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel) Then
                        DeviceResult = False
                        OnSecurity = True
                    End If

                    If (Not ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement)) Then
                        DeviceResult = False
                        OnSecurity = True
                    End If

                    ' When PKI modes differ and the file uses CardAuth, IsConflictCardAuthVLAN
                    ' below also reports a conflict, so bDeviceConflict is raised together with
                    ' bOptionConflict.
                    If Not ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode) Then
                        DeviceResult = False
                        bOptionConflict = True
                    End If

                    If ImportedDev.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                        CanUseAuthDevice = False
                    End If
                    ' For the current device this "None" test reads DeviceDataB02VLAN, while its
                    ' ZusBK mode above was read from DeviceDataVLAN.
                    If _CurrentDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                        CanUseAuthDevice = False
                    End If
                    ' Only the file's DeviceAuthMethod chooses the check: "CardAuth" runs the card
                    ' test, "BiometricAuth" the biometric test, and any other value runs neither.
                    ' A conflict found here sets bDeviceConflict but leaves DeviceResult alone, so
                    ' the import can still return True with that flag raised.
                    If (CanUseAuthDevice = True) Then
                        If (ImportedDev.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")) Then
                            If (IsConflictCardAuthVLAN(ImportedDev, _CurrentDevice)) Then
                                bDeviceConflict = True
                            End If
                        ElseIf (ImportedDev.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth")) Then
                            If (IsConflictBioAuthVLAN(ImportedDev, _CurrentDevice)) Then
                                bDeviceConflict = True
                            End If
                        End If
                    End If
                Else

                    ' Non-VLAN branch: the same checks as above, with the file's authentication
                    ' settings read from DeviceDataB02 and the current device's ZusBK mode from
                    ' DeviceData. The HDD rule is unchanged; only the scaled user counts now come
                    ' from DeviceDataB02.Authentication.
                    If Not ImportedDev.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed) Then
                        If ImportedDev.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True AndAlso _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = False Then
                            DeviceResult = False
                            bOptionConflict = True
                        Else
                            ImportedDev.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True

                            Dim maxEntryTemp2 As Integer = 0
                            Dim assignedAuthUserTemp2 As Integer = 0
                            ' Same scaling as the VLAN branch: "8" and "20" become "80" and "200";
                            ' if either value does not parse, both stay as loaded.
                            If Integer.TryParse(ImportedDev.DeviceDataB02.Authentication.AuthSetting.AuthMode.AssignedAuthUser, assignedAuthUserTemp2) AndAlso _
                                        Integer.TryParse(ImportedDev.DeviceDataB02.Authentication.AuthCapability.MaxEntry, maxEntryTemp2) Then
                                ImportedDev.DeviceDataB02.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToString(assignedAuthUserTemp2 * 10)
                                ImportedDev.DeviceDataB02.Authentication.AuthCapability.MaxEntry = Convert.ToString(maxEntryTemp2 * 10)
                            End If
                        End If

                    End If


                    ' The file's DeviceDataB02 authentication mode alone decides this test, as in
                    ' the VLAN branch.
                    If (ImportedDev.DeviceDataB02.Authentication.AuthSetting.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.NDS_Server OrElse _
                            ImportedDev.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsMiddleServerUse = True) Then
                        DeviceResult = False
                        bOptionConflict = True
                    End If

                    ' Symmetric ZusBK test against the current device's DeviceData, failing when
                    ' either side uses ZUS_BK or ZUS_BC and the two modes differ.
                    If ImportedDev.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BK _
                        OrElse ImportedDev.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BC Then 'ZUS_BKAuth
                        If ImportedDev.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK Then
                            DeviceResult = False
                            bAuthType = True
                        End If
                    End If
                    If _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BK _
                        OrElse _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.LocalDeviceAuth_ZUS_BC Then 'ZUS_BKAuth
                        If ImportedDev.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _CurrentDevice.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK Then
                            DeviceResult = False
                            bAuthType = True
                        End If

                    End If


                    ' Same security level and password agreement rule as the VLAN branch, setting
                    ' OnSecurity on any difference.
                    If Not ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel) Then
                        DeviceResult = False
                        OnSecurity = True
                    End If

                    If (Not ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement)) Then
                        DeviceResult = False
                        OnSecurity = True
                    End If


                    ' A PKI mode difference fails the import; with CardAuth in the file,
                    ' IsConflictCardAuth below also raises bDeviceConflict for the same reason.
                    If Not ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode) Then
                        DeviceResult = False
                        bOptionConflict = True
                    End If


                    ' In this branch both "None" tests read DeviceDataB02, for the file and for
                    ' the current device.
                    If ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                        CanUseAuthDevice = False
                    End If
                    If _CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None" Then
                        CanUseAuthDevice = False
                    End If
                    ' Uses the non-VLAN helpers; as above, a card or biometric conflict only sets
                    ' bDeviceConflict and does not fail the import.
                    If (CanUseAuthDevice = True) Then

                        If (ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")) Then
                            If (IsConflictCardAuth(ImportedDev, _CurrentDevice)) Then
                                bDeviceConflict = True
                            End If
                        ElseIf (ImportedDev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth")) Then
                            If (IsConflictBioAuth(ImportedDev, _CurrentDevice)) Then
                                bDeviceConflict = True
                            End If
                        End If

                    End If
                End If

            End If
            ' On failure _Device is left untouched and the flags set above stay for the caller to
            ' report.
            If DeviceResult = False Then
                Return False
            End If

            ' With VLAN authentication selected both the VLAN and the common areas are refreshed
            ' from the file's B02 data; otherwise only the common area is, and DeviceDataVLAN and
            ' DeviceDataB01VLAN keep what ImportLocalFile loaded.
            If _VLANAuthSelected = True Then
                ImportedDev.DeviceDataVLAN = ImportedDev.DeviceDataB02VLAN.Copy

                'Deviceに記録されていた内容を復元ファイル内容に合わせて同期 (DB04 = DB02)

                ImportedDev.DeviceDataB01VLAN = ImportedDev.DeviceDataB02VLAN.Copy

                '最初プライベート領域作成
                ImportedDev.DeviceData = ImportedDev.DeviceDataB02.Copy

                'Deviceに記録されていた内容を復元ファイル内容に合わせて同期 (DB04 = DB02)


                ImportedDev.DeviceDataB01 = ImportedDev.DeviceDataB02.Copy

            Else

                '最初共用領域にBackup追シ
                ImportedDev.DeviceData = ImportedDev.DeviceDataB02.Copy

                'Deviceに記録されていた内容を復元ファイル内容に合わせて同期 (DB04 = DB02)

                ImportedDev.DeviceDataB01 = ImportedDev.DeviceDataB02.Copy

            End If

            ' Reached only when DeviceResult is True, though bDeviceConflict may still be True
            ' from a card or biometric check.
            _Device = ImportedDev

            Return True
        End Function
        ''' <summary>
        ''' Prepares an address import for sending. In DeviceData and DeviceDataVLAN each entry
        ''' marked Delete is re-marked Edit, and entries with other flags are left alone. In
        ''' DeviceDataB02 and DeviceDataB02VLAN every slot is replaced with a new default object
        ''' marked Add, so each list keeps its length but loses its contents. The B01 areas are then
        ''' copied from the blanked B02 areas. The scan subject, content, prefix and suffix lists
        ''' are handled only in the common areas, not the VLAN ones.
        ''' </summary>
        Private Sub setAddressDataEditFlag(ByVal _Device As CDevice)

            ' Reused as the last index of each list in turn; for an empty list it is -1 and that
            ' loop body never runs.
            Dim intCount As Integer
            '装置Abbr
            intCount = _Device.DeviceData.Address.AbbrCollection.Count - 1
            ' Example: an AbbrCollection with flags Delete, Edit, Add ends as Edit, Edit, Add.
            For i As Integer = 0 To intCount
                If _Device.DeviceData.Address.AbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.Address.AbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next

            '装置Grouup Abbr
            intCount = _Device.DeviceData.Address.GroupAbbrCollection.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceData.Address.GroupAbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.Address.GroupAbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next
            '装置Program Key
            intCount = _Device.DeviceData.Address.ProgramKeyCollection.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceData.Address.ProgramKeyCollection(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.Address.ProgramKeyCollection(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next
            'Program Page Name
            intCount = _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next

            '装置Subject
            intCount = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next

            'Content
            intCount = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next
            'Prefix
            intCount = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next
            'Suffix
            intCount = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next

            '装置Abbr
            intCount = _Device.DeviceDataB02.Address.AbbrCollection.Count - 1
            ' Example: a B02 Abbr list of three entries ends as three new CAbbr objects, each
            ' marked Add, whatever the file held.
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.Address.AbbrCollection(i) = New Device.Address.CAbbr()
                _Device.DeviceDataB02.Address.AbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next

            '装置Grouup Abbr
            intCount = _Device.DeviceDataB02.Address.GroupAbbrCollection.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.Address.GroupAbbrCollection(i) = New Device.Address.CGroupAbbr()
                _Device.DeviceDataB02.Address.GroupAbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next
            '装置Program Key
            intCount = _Device.DeviceDataB02.Address.ProgramKeyCollection.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.Address.ProgramKeyCollection(i) = New Device.Address.CProgramKey()
                _Device.DeviceDataB02.Address.ProgramKeyCollection(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next
            'Program Page Name
            intCount = _Device.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(i) = New Device.Address.Parameter.CProgramPageName
                _Device.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next

            '装置Subject
            intCount = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i) = New Device.AdminSetting.Permanent.Parameter.CSubjectSetting()
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next

            'Content
            intCount = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i) = New Device.AdminSetting.Permanent.Parameter.CContentSetting()
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next
            'Prefix
            intCount = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i) = New Device.AdminSetting.Permanent.Parameter.CPrefixSetting()
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next
            'Suffix
            intCount = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i) = New Device.AdminSetting.Permanent.Parameter.CSuffixSetting()
                _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next

            '装置Abbr
            intCount = _Device.DeviceDataVLAN.Address.AbbrCollection.Count - 1
            ' In the VLAN working area only the four address lists are re-marked; the VLAN scan
            ' lists keep their flags.
            For i As Integer = 0 To intCount
                If _Device.DeviceDataVLAN.Address.AbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceDataVLAN.Address.AbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next

            '装置Grouup Abbr
            intCount = _Device.DeviceDataVLAN.Address.GroupAbbrCollection.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceDataVLAN.Address.GroupAbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceDataVLAN.Address.GroupAbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next
            '装置Program Key
            intCount = _Device.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceDataVLAN.Address.ProgramKeyCollection(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceDataVLAN.Address.ProgramKeyCollection(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next
            'Program Page Name
            intCount = _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            For i As Integer = 0 To intCount
                If _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList(i).EditFlag = CEnumDefine.EEditFlag.Delete Then
                    _Device.DeviceDataVLAN.Address.ProgramPageNameInf.ProgramPageNameList(i).EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            Next

            '装置Abbr
            intCount = _Device.DeviceDataB02VLAN.Address.AbbrCollection.Count - 1
            ' The B02VLAN address lists are blanked the same way as the common B02 lists, each
            ' slot becoming a new default object marked Add.
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02VLAN.Address.AbbrCollection(i) = New Device.Address.CAbbr()
                _Device.DeviceDataB02VLAN.Address.AbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next

            '装置Grouup Abbr
            intCount = _Device.DeviceDataB02VLAN.Address.GroupAbbrCollection.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02VLAN.Address.GroupAbbrCollection(i) = New Device.Address.CGroupAbbr()
                _Device.DeviceDataB02VLAN.Address.GroupAbbrCollection(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next
            '装置Program Key
            intCount = _Device.DeviceDataB02VLAN.Address.ProgramKeyCollection.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02VLAN.Address.ProgramKeyCollection(i) = New Device.Address.CProgramKey()
                _Device.DeviceDataB02VLAN.Address.ProgramKeyCollection(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next
            'Program Page Name
            intCount = _Device.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
            For i As Integer = 0 To intCount
                _Device.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList(i) = New Device.Address.Parameter.CProgramPageName
                _Device.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList(i).EditFlag = CEnumDefine.EEditFlag.Add
            Next

            ' The B01 copies are taken only after every B02 list has been blanked, so they are
            ' made from the blanked data.
            _Device.DeviceDataB01VLAN = _Device.DeviceDataB02VLAN.Copy

            _Device.DeviceDataB01 = _Device.DeviceDataB02.Copy

        End Sub
        ''' <summary>
        ''' Returns True when the file's card authentication cannot be used on the current device,
        ''' comparing the file's DeviceDataB02 with the current device's DeviceDataB02. A PKI mode
        ''' difference is a conflict at once; when both sides are in PKI mode the card types are not
        ''' checked at all. Otherwise the current device must itself use CardAuth, and each distinct
        ''' card type in the file must be enabled on it. Any exception during the checks is also
        ''' reported as a conflict.
        ''' </summary>
        Private Function IsConflictCardAuth(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean
            Dim result As Boolean = False
            Try
                'Cid 14734 
                Dim isPkiModeResult As Boolean = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode
                ' Example: file IsPkiMode True and current False returns True; both True returns
                ' False; both False falls through to the card type checks.
                If (Not isPkiModeResult.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)) Then
                    Return True
                ElseIf (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True) Then
                    Return False
                End If
                ' If the current device uses any method other than "CardAuth", the Else branch
                ' reports a conflict without looking at the card types.
                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth") Then
                    ' The Hashtable serves as a set of card types, so duplicates in the file's
                    ' list are checked once. Hashtable.ContainsKey and Add throw on a Nothing key,
                    ' which the Catch turns into a conflict.
                    Dim cardTypeList As New Hashtable()
                    Dim cardType As String = String.Empty
                    ' An empty card type list in the file leaves the set empty, so the result
                    ' stays False as long as PKI modes match and the current device uses CardAuth.
                    For i As Integer = 0 To _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1 Step 1
                        cardType = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(i).CardType
                        If Not cardTypeList.ContainsKey(cardType) Then
                            cardTypeList.Add(cardType, cardType)
                        End If
                    Next
                    ' Each known card type name maps to one Enable flag in the current device's
                    ' LoadingOption.EnableCardType, and a False flag is a conflict. Example: file
                    ' types "Felica", "Felica", "Mifare" become the set {Felica, Mifare}; with
                    ' EnableFelica True and EnableMifare False the result is True.
                    For Each cardType In cardTypeList.Keys
                        Select Case cardType
                            Case "Felica"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelica = False) Then
                                    result = True
                                End If
                            Case "FcfCampus"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfCampus = False) Then
                                    result = True
                                End If
                            Case "FcfGeneral"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfGeneral = False) Then
                                    result = True
                                End If
                            Case "FelicaPrivate"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelicaPrivate = False) Then
                                    result = True
                                End If
                            Case "Hid"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHid = False) Then
                                    result = True
                                End If
                            Case "HidIClass"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHidiClass = False) Then
                                    result = True
                                End If
                            Case "LegicPid"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableLegicPid = False) Then
                                    result = True
                                End If
                            Case "MifarePid"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifarePid = False) Then
                                    result = True
                                End If
                            Case "Ssfc"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableSsfc = False) Then
                                    result = True
                                End If
                            Case "Mifare"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifare = False) Then
                                    result = True
                                End If
                            Case "Multiple"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMultiple = False) Then
                                    result = True
                                End If
                            Case "Android"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableAndroid = False) Then
                                    result = True
                                End If
                            ' A name not listed above must equal the first card type configured on
                            ' the current device; if that list is empty, indexing it throws and
                            ' the Catch reports a conflict.
                            Case Else
                                If (Not (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(0).CardType.Equals(cardType))) Then
                                    result = True
                                End If
                        End Select
                        ' The loop stops at the first conflict; because the result is a single
                        ' Boolean, the unordered iteration of Hashtable keys does not change the
                        ' outcome.
                        If (result = True) Then
                            Exit For
                        End If
                    Next
                Else
                    result = True
                End If
            Catch generatedExceptionName As Exception
                ' An exception anywhere in the checks yields True, so an error while reading
                ' either device's data is reported as a conflict instead of reaching the caller.
                result = True
            End Try
            Return result
        End Function
        ''' <summary>
        ''' Returns True unless the current device has its biometric device set to "ON" and its
        ''' device type equals the biometric type in the file's DeviceDataB02. Both comparisons
        ''' ignore case through ToUpper. Example: current "on" with type "abc" and file type "ABC"
        ''' gives False; current "OFF" gives True whatever the file holds. A Nothing value in the
        ''' current device's ON setting or in the file's type throws, and the Catch turns that into
        ''' True.
        ''' </summary>
        Private Function IsConflictBioAuth(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean
            Dim result As Boolean = False
            Try
                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthenticationDevice.ToUpper.Equals("ON")) Then
                    ' A missing device type on the current device is a conflict by itself, before
                    ' the file's type is read.
                    If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType Is Nothing) Then
                        result = True
                    ElseIf (Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType.ToUpper.Equals(_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.ToUpper())) Then
                        result = True
                    End If
                Else
                    result = True
                End If
            Catch generatedExceptionName As Exception
                result = True
            End Try
            Return result
        End Function

        ''' <summary>
        ''' Same rules as IsConflictCardAuth, but the file's card type list, the current device's
        ''' DeviceAuthMethod and the fallback first card type are read from DeviceDataB02VLAN, while
        ''' the PKI modes and the current device's Enable flags still come from DeviceDataB02.
        ''' </summary>
        Private Function IsConflictCardAuthVLAN(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean
            Dim result As Boolean = False
            Try
                'Cid 14734 
                Dim isPkiModeResult As Boolean = _Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode
                If (Not isPkiModeResult.Equals(_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)) Then
                    Return True
                ElseIf (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True) Then
                    Return False

                End If


                ' Here the current device must use CardAuth in its DeviceDataB02VLAN area; any
                ' other method sends control to the Else branch, which reports a conflict.
                If (_CurrentDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth") Then
                    Dim cardTypeList As New Hashtable()
                    Dim cardType As String = String.Empty
                    For i As Integer = 0 To _Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1 Step 1
                        cardType = _Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(i).CardType
                        If Not cardTypeList.ContainsKey(cardType) Then
                            cardTypeList.Add(cardType, cardType)
                        End If
                    Next
                    ' The Enable flags tested in this loop are the current device's DeviceDataB02
                    ' ones, the same flags IsConflictCardAuth reads.
                    For Each cardType In cardTypeList.Keys
                        Select Case cardType
                            Case "Felica"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelica = False) Then
                                    result = True
                                End If
                            Case "FcfCampus"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfCampus = False) Then
                                    result = True
                                End If
                            Case "FcfGeneral"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFcfGeneral = False) Then
                                    result = True
                                End If
                            Case "FelicaPrivate"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableFelicaPrivate = False) Then
                                    result = True
                                End If
                            Case "Hid"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHid = False) Then
                                    result = True
                                End If
                            Case "HidIClass"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableHidiClass = False) Then
                                    result = True
                                End If
                            Case "LegicPid"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableLegicPid = False) Then
                                    result = True
                                End If
                            Case "MifarePid"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifarePid = False) Then
                                    result = True
                                End If
                            Case "Ssfc"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableSsfc = False) Then
                                    result = True
                                End If
                            Case "Mifare"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifare = False) Then
                                    result = True
                                End If
                            Case "Multiple"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMultiple = False) Then
                                    result = True
                                End If
                            Case "Android"
                                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableAndroid = False) Then
                                    result = True
                                End If
                            Case Else
                                ' The fallback compares with the first card type in the current
                                ' device's DeviceDataB02VLAN list; an empty list throws and is
                                ' caught as a conflict.
                                If (Not (_CurrentDevice.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(0).CardType.Equals(cardType))) Then
                                    result = True
                                End If
                        End Select
                        If (result = True) Then
                            Exit For
                        End If
                    Next
                Else
                    result = True
                End If
            Catch generatedExceptionName As Exception
                result = True
            End Try
            Return result
        End Function
        ''' <summary>
        ''' Same rules as IsConflictBioAuth, except that the file's biometric device type is read
        ''' from DeviceDataB02VLAN; the current device's ON setting and device type still come from
        ''' its DeviceDataB02 LoadingOption.
        ''' </summary>
        Private Function IsConflictBioAuthVLAN(ByVal _Device As CDevice, ByVal _CurrentDevice As CDevice) As Boolean
            Dim result As Boolean = False
            Try
                If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthenticationDevice.ToUpper.Equals("ON")) Then
                    If (_CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType Is Nothing) Then
                        result = True
                    ElseIf (Not _CurrentDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.BiometricAuthDeviceType.ToUpper.Equals(_Device.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.ToUpper())) Then
                        result = True
                    End If
                Else
                    result = True
                End If
            Catch generatedExceptionName As Exception
                result = True
            End Try
            Return result
        End Function

    End Class

End Namespace
