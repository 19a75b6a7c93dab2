/*
 * Writes a prepared set of address-book entries, groups, program keys, S/MIME data, authentication
 * settings, tracking settings, users and user authentication data to one device, in one of three
 * ways: item-by-item updates, the same with VLAN-specific calls, or a single package whose outcome
 * arrives as a device report callback. Each method takes the device lock, then reads and checks
 * the device's authentication mode before deleting anything. It deletes the existing address and
 * authentication data, then writes the new data. Every failing step records its name in
 * m_LastErrorApi and returns false at once, so the later steps are not attempted. Item counts are
 * updated through ref fields and drive the shared m_ProgressValue progress value.
 */
using System;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using System.IO;

using DRADEVIO.bt.psa.v3.DataObjectV30B;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

using DRADEVIO.OpenAPISDK.BaseLayer.DevRequest;

using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// 一括複写を行います
    /// </summary>
	public partial class CBulkCopyWrite : CAbstractMfpAccess
	{
        #region 標準書込の場合

        /// <summary>
        /// Item-by-item write. It first runs a read-only authentication check, so a non-local
        /// authentication mode aborts the run before anything is deleted. It then replaces the
        /// address data, then the authentication data. It returns true only if every required step
        /// succeeded. A failed auth-device write does not stop the run, but it leaves
        /// m_LastErrorApi set even when the method returns true.
        /// </summary>
        private bool WriteNormal()
        {
            // Refreshes the m_n...TargetCount fields that are summed below. It must run before
            // nTotalCount is computed.
            updateTargetCount();

            // Adds a fixed 3-point step for the lock phase and reports the new value before the
            // lock is attempted.
            m_ProgressValue += 3;
            RaiseProgressEvent(m_ProgressValue);
            // If the lock cannot be taken, the method returns without setting m_DeviceLocked, so
            // the flag only ever marks a lock this method actually obtained.
            if (!this.EnterDeviceLock())
            {
                this.m_LastErrorApi = "EnterDeviceLock";
                return false;
            }
            /// <summary>機器をロックしているフラグ </summary>
            this.m_DeviceLocked = true;

            // Adds up the target counts of all six data kinds. Each per-item writer below advances
            // progress by one equal share of this total.
            int nTotalCount = m_nAbbrTargetCount + m_nGroupAbbrTargetCount + m_nProgramKeyTargetCount + m_nTrackTargetCount + m_nUserTargetCount + m_nUserAuthDataTargetCount;

            // Cleared only when writing the auth-device setting fails. Later, unless the device
            // passes the 5.5 version check, a cleared flag suppresses the user authentication data
            // write.
            bool bNeedWritePrinterJobStoreMode = true;

            // 全データのカウントが0の場合カウント数を1加算する
            // 1未満の場合はWCFのエラーが発生するため
            if (nTotalCount == 0)
            {
                nTotalCount = 1;
            }
            // Spreads the progress still left below 95 evenly over all items. For example, with
            // m_ProgressValue at 5 and 45 items, each item adds 2. Because ProgressTimes is a
            // double added to m_ProgressValue, the division is done in floating point.
            double ProgressTimes = (95 - m_ProgressValue) / nTotalCount;
            // Always false here. It is passed as the flag argument to every delete and write call
            // in the address sequence.
            bool bResultAbbr = false;


            // Webサーバー 製品情報書き込みシーケンス
            if (this.m_WriteReferLicence)
            {
                // Writes the product licence information through the web server setting. It runs
                // only when requested, and a failure stops the whole write.
                if (!this.WriteDevicePermanentSetting_ReferLicence())
                {
                    this.m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                    return false;
                }
            }
            //標準は対応しないため、カスタム用パターン ファイルを注入パターンが来ても何もしない
            if (this.m_WriteCustomPattern)
            {
            }

            // アドレスデータにも認証データがデータベースにあったり
            // 他の書き込み処理によってSDK2側で勝手に認証切り替えが行われたりするため
            // アドレスが他の処理に割り込まれないように最初に認証データ書き込み処理を行う
            // 認証データ書き込み処理（EWBを含む）
            if (this.m_WriteAuthentication)
            {
                // Pre-check only. It reads the current authentication settings and rejects any
                // mode other than Local with the ConflictAuthMode message. Because it runs before
                // the address block, no address data is deleted when the device uses
                // external-server authentication.
                if (!this.GetDevicePermanentSetting_Authentication())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    return false;
                }
                // 外部サーバ認証の場合は返却する
                if (this.m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != CAuthSetting.EAuthModeSimple.Local)
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    this.myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("ConflictAuthMode"), "E");
                    return false;
                }
                if (!this.GetDevicePermanentSetting_InternalWebServer())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                    return false;
                }
            }

            // The address sequence deletes program keys, then groups, then addresses, and writes
            // them back in the reverse order. Group and program-key entries can then refer to the
            // address entries that have already been written.
            if (this.m_WriteAddress)
            {
                //------------------------------
                //IDAの場合は書込みを行うと通常のアドレス帳が上書きされてしまうため、一旦削除を行う
                //アドレス帳、グループアドレス帳、プログラムキーを削除する
                //注意：アドレス帳の削除は、グループアドレス帳、プログラムキーに所属しているものは
                //削除できないので、先にグループアドレス帳、プログラムキーを削除しておく

                // プログラムキーの削除
                if (!DeleteProgramKeyAll(bResultAbbr))
                {
                    this.m_LastErrorApi = "DeleteProgramKeyAll";
                    return false;
                }

                // グループアドレス帳の削除
                if (!DeleteGroupAbbrAll(bResultAbbr))
                {
                    this.m_LastErrorApi = "DeleteGroupAbbrAll";
                    return false;
                }

                // アドレス帳の削除
                if (!DeleteAbbrAll(bResultAbbr))
                {
                    this.m_LastErrorApi = "DeleteAbbrAll";
                    return false;
                }
                //------------------------------

                // アドレス帳書込み
                if (!this.WriteAbbrForUpdate(ref this.m_nAbbrExecutedCount, bResultAbbr, ProgressTimes))
                {
                    // WriteAbbrForUpdate advances m_nAbbrExecutedCount through the ref parameter.
                    // The group and program-key writers below do the same with their own counters,
                    // and each item adds ProgressTimes to the progress value.
                    this.m_LastErrorApi = "WriteAbbrForUpdate";
                    return false;
                }

                // グループアドレス帳書込み
                if (!this.WriteGroupAbbrForUpdate(ref this.m_nGroupAbbrExecutedCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteGroupAbbrForUpdate";
                    return false;
                }
                // プログラムキー書込み
                if (!this.WriteProgramKeyForUpdate(ref this.m_nProgramKeyExecutedCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteProgramKeyForUpdate";
                    return false;
                }
                // SMIME書込み
                int nSecureGroupCount = 0;
                // A single counter is passed by ref to both S/MIME writers, so the program-key
                // pass continues from the count the address pass left behind.
                if (!this.WriteAbbrSmime(ref nSecureGroupCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteAbbrSmime";
                    return false;
                }
                if (!this.WriteProgramKeySmime(ref nSecureGroupCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteProgramKeySmime";
                    return false;
                }
            }

            // 認証データ書き込み処理（EWBを含む）
            if (this.m_WriteAuthentication)
            {
                // Main authentication pass. It re-reads the settings, because the address writes
                // may have changed them. It checks the mode again and reports a non-local mode
                // with the ConflictData message, which is different from the pre-check's message.
                // Then it clears the external server list and writes the new authentication
                // settings.
                if (!this.GetDevicePermanentSetting_Authentication())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    return false;
                }
                // 外部サーバ認証の場合は返却する
                if (this.m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != CAuthSetting.EAuthModeSimple.Local)
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    this.myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("ConflictData"), "E");
                    return false;
                }
                if (!this.GetDevicePermanentSetting_InternalWebServer())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                    return false;
                }
                // 外部サーバリストをDBからクリアにする
                this.DeleteExternalAuthServerList();
                // 認証設定
                if (!this.WriteDevicePermanentSetting_Authentication())
                {
                    this.m_LastErrorApi = "WriteDevicePermanentSetting_Authentication";
                    return false;
                }
                // Reads the settings back after writing. The auth-device decision below tests
                // DeviceDataB02 and DeviceData as they stand after this read.
                if (!this.GetDevicePermanentSetting_Authentication())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    return false;
                }
                // PDFパスワードは非対応なので復帰
                if (!this.GetDevicePermanentSetting_InternalWebServer())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                    return false;
                }

                
                // Admin - 認証デバイス
                if (this.IsConflictPrinterJobModeAndTrackMode())
                {
                    // ジョブ保管モードがONのときに書き込むと追跡モードがOFFになるため元の値を使用する
                    this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy();
                    // ジョブ保管モードをOFFにして送信する
                    this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;
                    // In the conflict case, the device's current auth-device setting from
                    // DeviceDataB02 is placed in DeviceData with job store mode switched off. The
                    // write is skipped entirely when CheckCardTypeMatch_Multiple returns false.
                    if (CheckCardTypeMatch_Multiple())
                    {
                        if (!this.WriteDevicePermanentSetting_AuthDevice())
                        {
                            this.m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                            // A failed write is not fatal. The run goes on, but the user
                            // authentication data write then depends on the version check alone. A
                            // failed read-back after a successful write does stop the run.
                            bNeedWritePrinterJobStoreMode = false;
                        }
                        else
                        {
                            if (!this.GetDevicePermanentSetting_AuthDevice())
                            {
                                this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                return false;
                            }
                        }
                    }
                }
                else
                {
                    try
                    {
                        // Writes the auth-device setting only for the biometric or card methods.
                        // Any exception in this block, including one thrown by Equals on a null
                        // DeviceAuthMethod or by the write itself, is caught and ignored, and the
                        // sequence continues with the deletions.
                        if (this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth") || this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")) 
                        {
                            if (CheckCardTypeMatch_Multiple())
                            {
                                if (!this.WriteDevicePermanentSetting_AuthDevice())
                                {
                                    this.m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                                    bNeedWritePrinterJobStoreMode = false;
                                }
                                else
                                {
                                    if (!this.GetDevicePermanentSetting_AuthDevice())
                                    {
                                        this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                        return false;
                                    }
                                }
                            }
                        }
                    }
                    catch (Exception exc)
                    {
                    }
                }

                //------------------------------
                //IDAの場合は書込みを行うと通常のアドレス帳やトラック設定が上書きされてしまうため、一旦削除を行う
                // ユーザー認証情報の削除
                if (!this.DeleteUserAuthSettingAll())
                {
                    // User authentication settings are deleted before the track settings, and both
                    // are deleted before the public user is recreated. After that, the track
                    // settings and users are written, each advancing its own executed counter.
                    this.m_LastErrorApi = "DeleteUserAuthSettingAll";
                    return false;
                }

                // トラック設定の削除
                if (!this.DeleteTrackSettingAll())
                {
                    this.m_LastErrorApi = "DeleteTrackSettingAll";
                    return false;
                }
                // publicユーザーの作成
                //IDAの場合は、書き込み除外
                if (!this.WritePublicUser())
                {
                    this.m_LastErrorApi = "WritePublicUser";
                    return false;
                }
                //------------------------------

                // 認証装置設定書込
                if (!this.WriteTrackSettingForUpdate(ref this.m_nTrackExecutedCount, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteTrackSettingForUpdate";
                    return false;
                }

                // 認証ユーザー設定書込
                if (!this.WriteUserAuthSettingForCopy(ref this.m_nUserExecutedCount, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteUserAuthSettingForUpdate";
                    return false;
                }

                //OAPv5.5以上かつ、標準の書込みである場合のみ利用者認証データを書き込む
                if ((bNeedWritePrinterJobStoreMode | (IsOverVersionCommon(5, 5)))
                && CheckCardTypeMatch_Multiple()  // Basic以上対象
                    && !this.WriteUserAuthData(CAppOption.BioOptionEnum.NONE, ref this.m_nUserAuthDataExecutedCount, ProgressTimes))
                {
                    // This step runs only when the write flag is still set or the device passes
                    // the 5.5 check, and the card type check passes. The non-short-circuit | means
                    // IsOverVersionCommon is always called. If the card type check fails, the data
                    // is skipped and the method still succeeds.
                    this.m_LastErrorApi = "WriteUserAuthSettingForUpdate";
                    return false;
                }
            }
            // Reached only when every required step succeeded, or when no step was requested. A
            // non-fatal auth-device failure can still leave a name in m_LastErrorApi.
            return true;
        }

        #endregion 標準書込の場合

        #region VLANの場合

        /// <summary>
        /// VLAN form of WriteNormal. It uses the VLAN variants of the read, delete and write calls.
        /// It does not read the internal web server settings, write the auth-device setting, or
        /// delete and write track settings. Within the authentication data, it handles only users,
        /// the public user and user authentication data.
        /// </summary>
        private bool WriteNormalVLAN()
        {
            updateTargetCount();

            m_ProgressValue += 3;
            RaiseProgressEvent(m_ProgressValue);
            // With the FIXED operation type no lock is requested. m_DeviceLocked is still set to
            // true below in that case.
            if ((m_eTypeOfOperation != CDevice.VLANCase.FIXED) && (!this.EnterDeviceLock()))
            {
                this.m_LastErrorApi = "EnterDeviceLockVLAN";
                return false;
            }
            /// <summary>機器をロックしているフラグ</summary>
            this.m_DeviceLocked = true;

            // The same six-way sum and zero guard as in WriteNormal. Each VLAN item writer adds
            // the resulting per-item share to m_ProgressValue.
            int nTotalCount = m_nAbbrTargetCount + m_nGroupAbbrTargetCount + m_nProgramKeyTargetCount + m_nTrackTargetCount + m_nUserTargetCount + m_nUserAuthDataTargetCount;

            bool bNeedWritePrinterJobStoreMode = true;

            // 全データのカウントが0の場合カウント数を1加算する
            // 1未満の場合はWCFのエラーが発生するため
            if (nTotalCount == 0)
            {
                nTotalCount = 1;
            }
            // For example, with m_ProgressValue at 8 and 29 items, each item adds 3 toward the 95
            // ceiling.
            double ProgressTimes = (95 - m_ProgressValue) / nTotalCount;
            bool bResultAbbr = false;


            // Webサーバー 製品情報書き込みシーケンス
            if (this.m_WriteReferLicence)
            {
                if (!this.WriteDevicePermanentSetting_ReferLicence())
                {
                    this.m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                    return false;
                }
            }

            // アドレスデータにも認証データがデータベースにあったり
            // 他の書き込み処理によってSDK2側で勝手に認証切り替えが行われたりするため
            // アドレスが他の処理に割り込まれないように最初に認証データ書き込み処理を行う
            // 認証データ書き込み処理（EWBを含む）
            if (this.m_WriteAuthentication)
            {
                // Pre-check before the address block. It reads the authentication settings and
                // aborts with ConflictAuthMode when the mode is not Local, so no deletion happens
                // on such a device.
                if (!this.GetDevicePermanentSetting_AuthenticationVLAN())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }
                if (this.m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != CAuthSetting.EAuthModeSimple.Local)
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    this.myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("ConflictAuthMode"), "E");
                    return false;
                }
            }

            // The same delete-then-write order as the standard path. Program keys and groups are
            // removed before addresses, and addresses are written before groups and program keys.
            if (this.m_WriteAddress)
            {
                //------------------------------
                //IDAの場合は書込みを行うと通常のアドレス帳やプログラムキー帳が上書きされてしまうため、一旦削除を行う
                //アドレス帳、グループアドレス帳、プログラムキーを削除する
                //注意：アドレス帳の削除は、グループアドレス帳、プログラムキーに所属しているものは
                //削除できないので、先にグループアドレス帳、プログラムキーを削除しておく

                // プログラムキーの削除
                if (!DeleteProgramKeyAllVLAN(bResultAbbr))
                {
                    this.m_LastErrorApi = "DeleteProgramKeyAllVLAN";
                    return false;
                }

                // グループアドレス帳の削除
                if (!DeleteGroupAbbrAllVLAN(bResultAbbr))
                {
                    this.m_LastErrorApi = "DeleteGroupAbbrAllVLAN";
                    return false;
                }

                // アドレス帳の削除
                if (!DeleteAbbrAllVLAN(bResultAbbr))
                {
                    this.m_LastErrorApi = "DeleteAbbrAllVLAN";
                    return false;
                }
                //------------------------------

                // アドレス帳書込み
                if (!this.WriteAbbrForUpdateVLAN(ref this.m_nAbbrExecutedCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteAbbrForUpdateVLAN";
                    return false;
                }

                // グループアドレス帳書込み
                if (!this.WriteGroupAbbrForUpdateVLAN(ref this.m_nGroupAbbrExecutedCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteGroupAbbrForUpdateVLAN";
                    return false;
                }
                // プログラムキー書込み
                if (!this.WriteProgramKeyForUpdateVLAN(ref this.m_nProgramKeyExecutedCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteProgramKeyForUpdateVLAN";
                    return false;
                }

                // SMIME書込み
                int nSecureGroupCount = 0;
                // The shared counter carries the S/MIME count from the address pass into the
                // program-key pass.
                if (!this.WriteAbbrSmimeVLAN(ref nSecureGroupCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteAbbrSmimeVLAN";
                    return false;
                }
                if (!this.WriteProgramKeySmimeVLAN(ref nSecureGroupCount, bResultAbbr, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteProgramKeySmimeVLAN";
                    return false;
                }
            }

            // 認証データ書き込み処理（EWBを含む）
            if (this.m_WriteAuthentication)
            {
                // Runs after the address writes. It re-reads the settings and rejects a non-local
                // mode with ConflictData before any authentication data is removed.
                if (!this.GetDevicePermanentSetting_AuthenticationVLAN())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }
                // 外部サーバ認証の場合は返却する
                if (this.m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != CAuthSetting.EAuthModeSimple.Local)
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    this.myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("ConflictData"), "E");
                    return false;
                }

                // 外部サーバリストをDBからクリアにする
                this.DeleteExternalAuthServerListVLAN();

                // 認証設定
                if (!this.WriteDevicePermanentSetting_AuthenticationVLAN())
                {
                    this.m_LastErrorApi = "WriteDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }
                // Reads the settings back after the write, so later steps use the values the
                // device now holds.
                if (!GetDevicePermanentSetting_AuthenticationVLAN())
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }


                //------------------------------
                //IDAの場合は書込みを行うと通常のアドレス帳やトラック設定が上書きされてしまうため、一旦削除を行う
                // ユーザー認証情報の削除
                if (!this.DeleteUserAuthSettingAllVLAN())
                {
                    this.m_LastErrorApi = "DeleteUserAuthSettingAllVLAN";
                    return false;
                }
             
                // publicユーザーの作成
                //IDAの場合は、書き込み除外
                if (!this.WritePublicUserVLAN())
                {
                    // The public user is created after all user authentication settings have been
                    // deleted and before the new users are written, so the delete does not remove
                    // it.
                    this.m_LastErrorApi = "WritePublicUserVLAN";
                    return false;
                }
                //------------------------------

                // 認証ユーザー設定書込
                if (!this.WriteUserAuthSettingForCopyVLAN(ref this.m_nUserExecutedCount, ProgressTimes))
                {
                    this.m_LastErrorApi = "WriteUserAuthSettingForUpdateVLAN";
                    return false;
                }

                //OAPv5.5以上かつ、標準の書込みである場合のみ利用者認証データを書き込む
                if ((bNeedWritePrinterJobStoreMode | (IsOverVersionCommon(5, 5)))
                    && CheckCardTypeMatch_Multiple()  // Basic以上対象
                    && !this.WriteUserAuthDataVLAN(CAppOption.BioOptionEnum.NONE, ref this.m_nUserAuthDataExecutedCount, ProgressTimes))
                {
                    // bNeedWritePrinterJobStoreMode is never cleared in this method, so the first
                    // clause of this condition is always true. The non-short-circuit | still calls
                    // IsOverVersionCommon. The write is therefore attempted whenever
                    // CheckCardTypeMatch_Multiple passes.
                    this.m_LastErrorApi = "WriteUserAuthSettingForUpdateVLAN";
                    return false;
                }
            }
            // Success return. Reaching it means every requested VLAN step returned true.
            return true;
        }

        #endregion // VLANの場合

        #region 一括書込みの場合

        /// <summary>
        /// Package write. After the lock and the deletions, it registers for two device report
        /// callbacks and collects the address and authentication data into one package. It starts
        /// the package with WriteStartByPackage and polls until a report arrives or the countdown
        /// runs out. The result is m_PackageWriteResult, not the individual write calls. A finally
        /// block always removes the callbacks and drops the request manager, whatever path the
        /// method leaves by.
        /// </summary>
        private bool WritePackage()
        {
            updateTargetCount();

            m_ProgressValue += 3;
            RaiseProgressEvent(m_ProgressValue);
            if (!this.EnterDeviceLock())
            {
                this.m_LastErrorApi = "EnterDeviceLock";
                return false;
            }
            /// <summary>機器をロックしているフラグ </summary>
            this.m_DeviceLocked = true;

            // Unlike the item-by-item paths, this sum leaves out m_nUserAuthDataTargetCount,
            // because user authentication data is added to the package without a per-item counter.
            int nTotalCount = m_nAbbrTargetCount + m_nGroupAbbrTargetCount + m_nProgramKeyTargetCount + m_nTrackTargetCount + m_nUserTargetCount;

            // 全データのカウントが0の場合カウント数を1加算する
            // 1未満の場合はWCFのエラーが発生するため
            if (nTotalCount <= 0)
            {
                nTotalCount = 1;
            }
            double ProgressTimes = (95 - m_ProgressValue) / nTotalCount;
            // Always false. It is passed to every delete and package-write call below.
            bool bDeleteOnly = false;

            // Cleared only when the auth-device write fails. Together with the version check, it
            // decides whether user authentication data and three-way data are added to the
            // package.
            bool bNeedWritePrinterJobStoreMode = true;

            // Declared outside the try so that the finally block can pass it when removing the
            // callbacks. It is still null if the method leaves before the callback setup.
            DeviceNetDescription deviceNetDescription = null;
            try
            {
                // 送信データ数初期化
                this.m_FileID = 0;

                // Webサーバー 製品情報書き込みシーケンス
                if (this.m_WriteReferLicence)
                {
                    if (!this.WriteDevicePermanentSetting_ReferLicence())
                    {
                        this.m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                        return false;
                    }
                }
                //標準は対応しないため、カスタム用パターン ファイルを注入パターンが来ても何もしない
                if (this.m_WriteCustomPattern)
                {
                }

                // An extra 3-point step after the licence phase. Because ProgressTimes was
                // computed before this step, the per-item shares can now carry the total past 95.
                m_ProgressValue += 3;
                RaiseProgressEvent(m_ProgressValue);

                // アドレスデータにも認証データがデータベースにあったり
                // 他の書き込み処理によってSDK2側で勝手に認証切り替えが行われたりするため
                // アドレスが他の処理に割り込まないように最初に認証設定を書き込む
                if (this.m_WriteAuthentication)
                {
                    // In this path the full authentication write happens before the address
                    // deletions. Its read, mode check, server list clear, write and read-back
                    // follow the same order as in WriteNormal's main authentication pass.
                    if (!this.GetDevicePermanentSetting_Authentication())
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                        return false;
                    }
                    // 外部サーバ認証の場合は返却する
                    if (this.m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != CAuthSetting.EAuthModeSimple.Local)
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                        this.myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("ConflictAuthMode"), "E");
                        return false;
                    }
                    if (!this.GetDevicePermanentSetting_InternalWebServer())
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                        return false;
                    }
                    // 外部サーバリストをDBからクリアにする
                    this.DeleteExternalAuthServerList();
                    // 認証設定
                    if (!this.WriteDevicePermanentSetting_Authentication())
                    {
                        this.m_LastErrorApi = "WriteDevicePermanentSetting_Authentication";
                        return false;
                    }
                    // Reads the settings back after the write. The auth-device conflict check
                    // below uses the values from this read.
                    if (!this.GetDevicePermanentSetting_Authentication())
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                        return false;
                    }
                    // PDFパスワードは非対応なので復帰
                    if (!this.GetDevicePermanentSetting_InternalWebServer())
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                        return false;
                    }

                    // Admin - 認証デバイス
                    if (this.IsConflictPrinterJobModeAndTrackMode())
                    {
                        // ジョブ保管モードがONのときに書き込むと追跡モードがOFFになるため元の値を使用する
                        this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy();
                        // ジョブ保管モードをOFFにして送信する
                        this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;
                        // Sends the device's own auth-device setting from DeviceDataB02 with job
                        // store mode off. A failed write only clears
                        // bNeedWritePrinterJobStoreMode, while a failed read-back ends the method.
                        if (CheckCardTypeMatch_Multiple())
                        {
                            if (!this.WriteDevicePermanentSetting_AuthDevice())
                            {
                                this.m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                                bNeedWritePrinterJobStoreMode = false;
                            }
                            else
                            {
                                if (!this.GetDevicePermanentSetting_AuthDevice())
                                {
                                    this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                    return false;
                                }
                            }
                        }
                    }
                    else
                    {
                        // Exceptions here, for example from a null DeviceAuthMethod, are
                        // swallowed, and the run continues with the deletions.
                        try
                        {
                            if (this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth") || this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")) 
                            {
                                if (CheckCardTypeMatch_Multiple())
                                {
                                    if (!this.WriteDevicePermanentSetting_AuthDevice())
                                    {
                                        this.m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                                        bNeedWritePrinterJobStoreMode = false;
                                    }
                                    else
                                    {
                                        if (!this.GetDevicePermanentSetting_AuthDevice())
                                        {
                                            this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                            return false;
                                        }
                                    }
                                }
                            }
                        }
                        catch (Exception exc)
                        {
                        }
                    }

                    //------------------------------
                    //通常のユーザー認証設定、認証装置設定、publicユーザーを削除する
                    // ユーザー認証情報の削除
                    if (!this.DeleteUserAuthSettingAll())
                    {
                        // These deletions and the public user write run directly against the
                        // device, before the package is started. If the package later fails, they
                        // are not reversed.
                        this.m_LastErrorApi = "DeleteUserAuthSettingAll";
                        return false;
                    }

                    // トラック設定の削除
                    if (!this.DeleteTrackSettingAll())
                    {
                        this.m_LastErrorApi = "DeleteTrackSettingAll";
                        return false;
                    }

                    // IDAの場合は書込みを行うとこの書き込み除外となる
                    // publicユーザーの作成
                    if (!this.WritePublicUser())
                    {
                        this.m_LastErrorApi = "WritePublicUser";
                        return false;
                    }
                    //------------------------------

                }

                // アドレスデータにも認証データがデータベースにあったり
                // 他の書き込み処理によってSDK2側で勝手に認証切り替えが行われたりするため
                // アドレスが他の処理に割り込まないように最初にアドレス書き込みを行う
                // アドレス書き込みシーケンス
                if (this.m_WriteAddress)
                {
                    //------------------------------
                    //通常のアドレス帳、グループアドレス帳、プログラムキーを削除する
                    //注意：アドレス帳の削除は、グループアドレス帳、プログラムキーに所属しているものは
                    //削除できないので、先にグループアドレス帳、プログラムキーを削除しておく
                    // プログラムキーの削除
                    if (!this.DeleteProgramKeyAll(bDeleteOnly))
                    {
                        // These address deletions also take effect right away, before any package
                        // data is sent.
                        this.m_LastErrorApi = "DeleteProgramKeyAll";
                        return false;
                    }

                    // グループアドレス帳の削除
                    if (!this.DeleteGroupAbbrAll(bDeleteOnly))
                    {
                        this.m_LastErrorApi = "DeleteGroupAbbrAll";
                        return false;
                    }

                    // アドレス帳の削除
                    if (!this.DeleteAbbrAll(bDeleteOnly))
                    {
                        this.m_LastErrorApi = "DeleteAbbrAll";
                        return false;
                    }
                    //------------------------------
                }

                // ファイル送信機器設定を行う
                deviceNetDescription = new DeviceNetDescription();
                // Identifies the device by the address from m_HostAddress. The same description
                // object is used when adding and removing both callbacks.
                deviceNetDescription.IPAddress = toIpAddress(this.m_HostAddress);
                // These must be cleared before the callbacks are added and WriteStartByPackage is
                // sent, so that a report left from an earlier run cannot end the wait loop or
                // decide its result.
                this.m_ReceivedRptCallback = false;
                this.m_PackageWriteResult = false;

                // A new request manager is created for each run. It is released in finally, so it
                // lives only for this package write. The callback timeout is 6 * 100 * 1000 =
                // 600000.
                this.m_DevReqManager = DevReqManagerFactory.CreateInstance();
                // TimeOut追加
                this.m_DevReqManager.SetCallBackTimeout(6 * 100 * 1000);

                // SSL use decides both the manager's transport and the callback port.
                // m_CurrentCallbackPort keeps the chosen port for the timeout log and for removing
                // the callbacks.
                if (this.m_Req.UseSSL)
                {
                    this.m_DevReqManager.IsSSL = true;
                    this.m_CurrentCallbackPort = this.m_CallBackPortSsl;
                }
                else
                {
                    this.m_DevReqManager.IsSSL = false;
                    this.m_CurrentCallbackPort = this.m_CallBackPort;
                }

                // Builds the per-user local application data folder plus a fixed two-level
                // subfolder using the platform separator. The certificate path below then appends
                // its remaining parts with backslashes.
                string AppData = new string(System.IO.Path.DirectorySeparatorChar, 1) + "DRADEVIO" + new string(System.IO.Path.DirectorySeparatorChar, 1) + "PSDA";
                string LocalAppDataFolder = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
                LocalAppDataFolder += AppData;
                this.m_DevReqManager.CertificateFile = string.Format("{0}\\Systemdata\\Data\\syoumei.p12", LocalAppDataFolder);
                // デバイスからのレポートコールバック先（本アプリ）を登録する
                this.m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataStatus", new DevRptHandler(this.DevRptCallBack), deviceNetDescription, this.m_CurrentCallbackPort);
                // Both the status report and the result report go to DevRptCallBack on the same
                // port. Both must be registered before WriteStartByPackage, or an early report
                // could be missed.
                this.m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataResult", new DevRptHandler(this.DevRptCallBack), deviceNetDescription, this.m_CurrentCallbackPort);

                // The connection details are written first, because each address package write
                // replaces the whole address data set. The package parts are added in this order:
                // addresses, groups, program keys, then S/MIME data for addresses and for program
                // keys.
                if (this.m_WriteAddress)
                {

                    //機器通信情報の書き込みを行います(WriteAbbrByPackageは毎回全量書き替えを行うため)
                    if (!this.WriteDeviceInfoDetail_SystemConnection())
                    {
                        this.m_LastErrorApi = "WriteAbbrByPackage";
                        return false;
                    }

                    // アドレス帳書込み
                    if (!this.WriteAbbrByPackage(ref this.m_nAbbrExecutedCount, bDeleteOnly, ProgressTimes))
                    {
                        this.m_LastErrorApi = "WriteAbbrByPackage";
                        return false;
                    }
                    // Fixed 3-point steps mark progress after the address, group and S/MIME
                    // stages. Only the address and track writers use the per-item ProgressTimes
                    // share.
                    m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);


                    // グループアドレス帳書込み
                    if (!this.WriteGroupAbbrByPackage(bDeleteOnly))
                    {
                        this.m_LastErrorApi = "WriteGroupAbbrByPackage";
                        return false;
                    }
                    m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);


                    // プログラムキー書込み
                    if (!this.WriteProgramKeyByPackage(bDeleteOnly))
                    {
                        this.m_LastErrorApi = "WriteProgramKeyByPackage";
                        return false;
                    }

                    // SMIME書込み
                    if (!this.WriteAbbrSmimeByPackage(bDeleteOnly))
                    {
                        this.m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }
                    if (!this.WriteProgramKeySmimeByPackage(bDeleteOnly))
                    {
                        this.m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }
                    m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);
                }

                if (this.m_WriteAuthentication)
                {
                    // 認証装置設定書込
                    if (!this.WriteTrackByPackage(ref this.m_nTrackExecutedCount, ProgressTimes))
                    {
                        this.m_LastErrorApi = "WriteTrackByPackage";
                        return false;
                    }
                    m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                    // ユーザー認証設定書込
                    if (!this.WriteUserByPackage(ref this.m_nUserExecutedCount, ProgressTimes))
                    {
                        this.m_LastErrorApi = "WriteUserByPackage";
                        return false;
                    }
                    //OAPv5.5以上かつ、標準の書込みである場合のみ利用者認証データを書き込む
                    if ((bNeedWritePrinterJobStoreMode | (IsOverVersionCommon(5, 5))))
                    {
                        if (CheckCardTypeMatch_Multiple())  // Basic以上
                        {
                            // Added only if the card type check passes. A false check skips user
                            // authentication data but still goes on to the three-way check.
                            if (!this.WriteUserAuthDataByPackage())
                            {
                                this.m_LastErrorApi = "WriteUserByPackage";
                                return false;
                            }
                        }

                        // ３way認証をOPに送信
                        bool useThreeWay = m_Device.DeviceData.Authentication.ThreeWayFunctionSetting;
                        // The three-way data is added when the device's major version is 5 or more
                        // and ThreeWayFunctionSetting is on. The non-short-circuit & always
                        // performs the cast of m_OapVersion.
                        if (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major >= 5 & useThreeWay)
                        {
                            if (!this.WriteUserAuthDataByPackageWithAuthData2())
                            {
                                this.m_LastErrorApi = "WriteUserByPackage";
                                return false;
                            }
                        }
                    }

                    m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                }

                // 書き込み開始
                if (!this.WriteStartByPackage(bDeleteOnly))
                {
                    // Sends the collected package. From here on the outcome comes only through the
                    // registered report callbacks.
                    this.m_LastErrorApi = "WriteStartByPackage";
                    return false;
                }


                // The loop limit is 7200, but m_CountDownValue ends it after 100 passes. So at
                // most 100 checks run, with 99 sleeps of 3 seconds, about 297 seconds.
                int nCount = 7200;
                // Spreads the progress left below 98 over 7200 steps. For example, at 50 each pass
                // adds 48 / 7200 ≈ 0.0067, so the 100 passes move it by about 0.67.
                ProgressTimes = (98 - m_ProgressValue) / nCount;
                // 3秒間隔で最大100回（5分）待つ
                this.m_CountDownValue = 100;
                // This loop only reads m_ReceivedRptCallback. The flag was cleared before the
                // callbacks were registered, so only a report received during this run can end the
                // wait early.
                for (int i = 1; i <= nCount; i++)
                {
                    // コールバックが受信されたら抜ける
                    if (this.m_ReceivedRptCallback == true)
                    {
                        break;
                    }
                    m_ProgressValue += ProgressTimes;
                    RaiseProgressEvent(m_ProgressValue);
                    // Counts down the 100 permitted passes. At 0 a timeout is logged with the
                    // callback port, and the loop ends without a sleep.
                    this.m_CountDownValue--;

                    if (this.m_CountDownValue <= 0)
                    {
                        this.myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("TimeoutError") + (" Port:" + this.m_CurrentCallbackPort.ToString()), "E");
                        break;
                    }

                    // Thread.Sleep takes milliseconds, so each pass waits 3 seconds. The sleep
                    // comes after the check, so a report that arrives while waiting is noticed on
                    // the next pass.
                    System.Threading.Thread.Sleep(3000);   // 3秒待機
                }
                // 送信結果を返す
                return m_PackageWriteResult;
            }
            catch (Exception e)
            {
                // An exception records "WritePackage" and logs its message, then falls through to
                // the final return false. Early returns from inside the try skip the catch.
                this.m_LastErrorApi = "WritePackage";
                this.myLogger.UserLog(e.Message, "E");
            }
            finally
            {
                // 後処理
                try
                {
                    // Removes both callbacks for the same description and port they were
                    // registered with. Errors during removal are ignored, so cleanup cannot
                    // replace the method's result.
                    if (this.m_DevReqManager != null)
                    {
                        try
                        {
                            this.m_DevReqManager.DelDevReqCallback("DevRptSetPackageDataStatus", deviceNetDescription, this.m_CurrentCallbackPort);
                            this.m_DevReqManager.DelDevReqCallback("DevRptSetPackageDataResult", deviceNetDescription, this.m_CurrentCallbackPort);
                        }
                        catch (Exception e)
                        {
                        }
                    }
                }
                catch (Exception e)
                {
                }

                // Dropping the manager here means no run can reuse one left over from an earlier
                // run.
                this.m_DevReqManager = null;
            }
            // Reached only after a caught exception. Every other path returns from inside the try.
            return false;
        }
        #endregion

    }
}
