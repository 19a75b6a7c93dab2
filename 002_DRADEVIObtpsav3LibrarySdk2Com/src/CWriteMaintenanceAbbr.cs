/*
 * Applies a batch of pending address book edits held in m_Device.DeviceData to one device, then
 * logs how many deletes, updates and appends were targeted, done and failed. Execute counts the
 * pending entries and certificate changes, reads the device's OpenAPI version, initialises the
 * application, logs in and runs a version-dependent list of device reads by reflection. Devices at
 * version 51.1 or later are written through WriteToCitrin. Older ones are written through Normal,
 * VLAN, Normal1 or VLAN1, chosen by the version, by whether a box entry is being appended and by
 * the VLAN case given to the constructor. Every step shares the counter and progress fields and
 * reports failure only by setting m_LastErrorApi. A finally block always writes the log footer.
 */
using System;
using System.Collections;
using System.Collections.Specialized;
using System.Reflection;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using OpenApiVersion = DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
        /// <summary>
        /// Miniconクラス：アドレス帳一括操作
        /// </summary>
        public class CWriteMaintenanceAbbr : CAbstractMfpAccess
        {
            /// <summary>
            /// Name of the data read currently being invoked by reflection. When that read fails,
            /// the name is copied into m_LastErrorApi.
            /// </summary>
            private string m_CurrentApiName = "";
            /// <summary>
            /// VLAN case given to the constructor. It decides whether VLAN entries share the main
            /// counters, which write routines run and in what order, and whether the footer logs a
            /// separate VLAN block.
            /// </summary>
            private CDevice.VLANCase m_eTypeOfOperation;

            // アドレス帳更新件数
            private int deleteExecutedCount;
            /// <summary>
            /// Executed counts are passed by ref into the write routines, which add to them. The
            /// footer logs target minus executed as the NG count.
            /// </summary>
            private int appendExecutedCount;
            private int updateExecutedCount;
            /// <summary>
            /// Target counts are filled in Execute from each entry's EditFlag. They come from the
            /// main collection and also from the VLAN collection, except in the
            /// BothVLANEnableAndUseAsAddressType case.
            /// </summary>
            private int nTargetDeleteCount;
            private int nTargetUpdateCount;
            private int nTargetAppendCount;

            // アドレス帳更新件数(VLAN用)
            private int deleteExecutedCountVLAN;
            /// <summary>
            /// These are used only in the BothVLANEnableAndUseAsAddressType case, where VLAN
            /// entries are counted and written apart from the main ones.
            /// </summary>
            private int appendExecutedCountVLAN;
            private int updateExecutedCountVLAN;
            private int nTargetDeleteCountVLAN;
            private int nTargetUpdateCountVLAN;
            private int nTargetAppendCountVLAN;

            // SMIME用アドレス帳更新件数
            private int nTargetSmimeDeleteCount;
            /// <summary>
            /// Certificate targets come from each entry's CertEditFlag in both collections under
            /// every VLAN case, so they have no VLAN counterpart. They are added into the totals
            /// that size progress and decide whether anything is written.
            /// </summary>
            private int nTargetSmimeUpdateCount;
            private int deleteSmimeExecutedCount;
            private int updateSmimeExecutedCount;

            /// <summary>
            /// Receives the count from CreatePublicBoxForAbbr. It is not written to the footer.
            /// </summary>
            private int boxAppendCount;

            /// <summary>
            /// Progress share per entry that is handed to the per-kind write routines on versions
            /// below 51.1. It is set just before they run, as 98 minus the progress reached,
            /// divided by the total target count.
            /// </summary>
            private double progressValue = 0;

            /// <summary>
            /// 機能：コンストラクタ
            /// 引数：logFolder	   ：サンプルプログラムが作成するログ格納フォルダ
            /// 引数：TypeOfOperation ：VLAN戻し区分
            /// </summary>
            public CWriteMaintenanceAbbr(string logFolder ,CDevice.VLANCase TypeOfOperation) : base(logFolder)
            {
                m_Result = false;
                m_LastErrorApi = "";
                // The case is only stored here; no device access happens until Execute, and
                // m_Result stays false until a run succeeds.
                m_eTypeOfOperation = TypeOfOperation;
            }

            /// <summary>
            /// 機能：クラスでの動作処理
            /// 振る舞い：
            ///    １）コンストラクタで登録されたアドレス帳情報を、対象機器のアドレス帳に対して変更登録する。
            ///　　　 　以下、失敗した場合はリターン
            ///　　 　１−１）対象機械のOpenApiバージョンを取得する。
            /// 　　　１−２）アドレス帳削除／変更／追加を、対象機器に順次実行する。
            /// </summary>
            public override void Execute()
            {
                // The log file name is built before the try, so an exception here is not caught by
                // the handlers below.
                m_LogFileName = CLogUtility.GetLogfileName(HostAddress, "Write");
                try
                {
                    // myLogger is created first inside the try. The outer finally writes the
                    // footer and closes the logger only when this assignment succeeded.
                    myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
                    myLogger.LogHeader(GetMessageResource("BulkMaintenance"), m_Device.HostAddress, m_RegisteredMfpName);

                    // Progress starts at 0 here. Each device read later adds 4, and 3 more is
                    // added before the writes.
                    m_ProgressValue = 0;
                    RaiseProgressEvent(m_ProgressValue);

                    // With both collections empty, the run counts as a success without any device
                    // access, and the footer still reports all counts as zero. The single &
                    // evaluates both Count calls.
                    if (m_Device.DeviceData.Address.AbbrCollection.Count == 0 &
                        m_Device.DeviceData.Address.AbbrCollectionVLAN.Count == 0)
                    {
                        m_Result = true;
                        return;
                    }

                    // In this counting pass, each entry adds to one target counter according to
                    // its EditFlag. Entries with any other flag are left out of the counts and are
                    // not written by the routines driven by these totals.
                    foreach (CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection)
                    {
                        switch (abbr.EditFlag)
                        {
                            case CEnumDefine.EEditFlag.Append: ++nTargetAppendCount; break;
                            case CEnumDefine.EEditFlag.Delete: ++nTargetDeleteCount; break;
                            case CEnumDefine.EEditFlag.Update: ++nTargetUpdateCount; break;
                        }
                        // Only Update and Delete of the certificate are counted. An Append
                        // certificate keeps its certificate data.
                        switch (abbr.SendConfiguration.AddressInfo.CertEditFlag)
                        {
                            case CEnumDefine.EEditFlag.Update: ++nTargetSmimeUpdateCount; break;
                            case CEnumDefine.EEditFlag.Delete: ++nTargetSmimeDeleteCount; break;
                            case CEnumDefine.EEditFlag.Append: break;
                            // An entry whose certificate flag is none of the three loses its
                            // CertificationData, unless the entry itself is an Append. So only
                            // appended entries keep certificate data that carries no flag.
                            default:
                                if (abbr.EditFlag != CEnumDefine.EEditFlag.Append)
                                {
                                    abbr.SendConfiguration.AddressInfo.CertificationData = "";
                                }
                                break;
                        }
                    }

                    // Outside the BothVLANEnableAndUseAsAddressType case, VLAN entries feed the
                    // main counters. This matches VLAN() and VLAN1(), which in that case add their
                    // executed counts to the main executed counters as well.
                    if (CDevice.VLANCase.BothVLANEnableAndUseAsAddressType != m_eTypeOfOperation)
                    {
                        foreach (CAbbr abbrVlan in m_Device.DeviceData.Address.AbbrCollectionVLAN)
                        {
                            switch (abbrVlan.EditFlag)
                            {
                                case CEnumDefine.EEditFlag.Append: ++nTargetAppendCount; break;
                                case CEnumDefine.EEditFlag.Delete: ++nTargetDeleteCount; break;
                                case CEnumDefine.EEditFlag.Update: ++nTargetUpdateCount; break;
                            }
                            switch (abbrVlan.SendConfiguration.AddressInfo.CertEditFlag)
                            {
                                case CEnumDefine.EEditFlag.Update: ++nTargetSmimeUpdateCount; break;
                                case CEnumDefine.EEditFlag.Delete: ++nTargetSmimeDeleteCount; break;
                                case CEnumDefine.EEditFlag.Append: break;
                                default:
                                    if (abbrVlan.EditFlag != CEnumDefine.EEditFlag.Append)
                                    {
                                        abbrVlan.SendConfiguration.AddressInfo.CertificationData = "";
                                    }
                                    break;
                            }
                        }
                    }
                    else
                    {
                        // In the BothVLANEnableAndUseAsAddressType case, VLAN entries get their
                        // own target counters, which the footer reports in a separate AbbrVLAN
                        // block. The certificate counters stay shared.
                        foreach (CAbbr abbrVlan in m_Device.DeviceData.Address.AbbrCollectionVLAN)
                        {
                            switch (abbrVlan.EditFlag)
                            {
                                case CEnumDefine.EEditFlag.Append: ++nTargetAppendCountVLAN; break;
                                case CEnumDefine.EEditFlag.Delete: ++nTargetDeleteCountVLAN; break;
                                case CEnumDefine.EEditFlag.Update: ++nTargetUpdateCountVLAN; break;
                            }
                            switch (abbrVlan.SendConfiguration.AddressInfo.CertEditFlag)
                            {
                                case CEnumDefine.EEditFlag.Update: ++nTargetSmimeUpdateCount; break;
                                case CEnumDefine.EEditFlag.Delete: ++nTargetSmimeDeleteCount; break;
                                case CEnumDefine.EEditFlag.Append: break;
                                default:
                                    if (abbrVlan.EditFlag != CEnumDefine.EEditFlag.Append)
                                    {
                                        abbrVlan.SendConfiguration.AddressInfo.CertificationData = "";
                                    }
                                    break;
                            }
                        }
                    }


                    #region VersionInfo APIを使用して、対象機器のOpenAPIバージョンを取得する。
                    // Later steps branch on the device version through IsOverVersionCommon and the
                    // OpenApiVersion casts, so a failure here ends the run before login. The
                    // footer then reports failure.
                    if (GetOpenApiVersionByHttp() == false)
                    {
                        m_LastErrorApi = "GetOpenApiVersionByHttp";
                        return;
                    }
                    // This raises 4 without adding it to m_ProgressValue, so the first device read
                    // later raises 4 again.
                    RaiseProgressEvent(4);
                    #endregion

                    #region ApplicationManagementService の InitApplication APIを実行する。
                    // A failure here also returns before Login, so there is no session to log out
                    // of.
                    if (this.InitAppReq() == false)
                    {
                        m_LastErrorApi = "InitAppReq";
                        return;
                    }
                    #endregion

                    try
                    {
                        // Both flags are read by finally blocks below to decide which device lock
                        // to release, so they are declared before the try blocks that set them.
                        bool bBoxFiery = false;
                        bool bCitrinLock = false;

                        #region MiniConManager の Login APi を実行する。
                        // A failed login returns before the try whose finally calls Logout.
                        if (Login() == false)
                        {
                            m_LastErrorApi = "Login";
                            return;
                        }
                        try
                        {
                            #region 対象機器から取得したバージョンにより、対象機器から機器情報を取得する。
                            // Each name in this list is looked up as a method on the runtime type
                            // and invoked in list order. To add a read, add a public parameterless
                            // method and its name here.
                            StringCollection DataApiList = new StringCollection();
                            // On version 51.1 or later the device is locked before the reads. The
                            // write path does not lock again, and this lock is released in the
                            // finally block that logs out.
                            if (IsOverVersionCommon(51, 1))
                            {
                                if (EnterDeviceLock() == false)
                                {
                                    m_LastErrorApi = "DeviceLock";
                                    return;
                                }
                                // Setting bCitrinLock makes the outer finally release this lock
                                // after every later return or exception, including a failed read.
                                bCitrinLock = true;

                                // Five package reads replace the twelve separate reads used for
                                // older versions, so progress rises by 20 here instead of 48.
                                DataApiList.Add("GetDataByPackage_DeviceInfo");                 // GetDataByPackage （機器情報）
                                DataApiList.Add("GetDataByPackage_LogStatus");                  // GetDataByPackage （ログ取得状態）
                                DataApiList.Add("GetDataByPackage_ReferLicenceSetting");        // GetDataByPackage （オプションサービスライセンス情報参照権限）

                                DataApiList.Add("GetDataByPackage_AddressConfiguration");       // GetDataByPackage（アドレス帳設定）
                                DataApiList.Add("GetDataByPackage_Abbr");                       // GetDataByPackage（短縮） 
                            }
                            else
                            {
                                // Older devices are read with twelve separate calls; at 4 each
                                // they add 48 to progress.
                                DataApiList.Add("GetSupportMessage");

                                DataApiList.Add("GetLogStatus");										// 【ログ情報】現在のログ取得状態
                                DataApiList.Add("GetDeviceInfo_SupportFunction");						// 【機器情報】機能サポート情報 
                                DataApiList.Add("GetDeviceInfo_Option");								// 【機器情報】オプション機器情報

                                DataApiList.Add("GetDevicePermanentSetting_NetworkFax");				// 【権限情報】オプションサービスライセンス情報参照権限情報取得

                                DataApiList.Add("GetDeviceInfoDetail_MarketArea");						// 【機器情報】市場対応領域 

                                DataApiList.Add("GetDevicePermanentSetting_Security");					// 【権限情報】セキュリティ情報参照権限情報取得

                                DataApiList.Add("GetAbbrConfiguration");
                                DataApiList.Add("GetProgramKeyConfiguration");
                                DataApiList.Add("GetDeviceInfoDetail_WebDav");							// 【機器情報】管理者設定：WebDav情報
                                DataApiList.Add("GetDeviceInfoDetail_SystemConnection");				// 【機器情報】システム連携情報

                                DataApiList.Add("GetDevicePermanentSetting_Tsi");						// 【権限情報】TSI優先情報参照権限 
                            }
                            Type mineType = GetType();
                            MethodInfo dataApiMethodInfo = null;
                            object retObj = null;
                            bool bRetResult = false;
                            // Each name adds 4 to progress before its lookup. A name with no
                            // matching method still advances progress and is skipped without
                            // error.
                            for (int i = 0; i < DataApiList.Count; i++)
                            {
                                m_ProgressValue += 4;
                                RaiseProgressEvent(m_ProgressValue);
                                m_CurrentApiName = DataApiList[i];
                                // Type.GetMethod with only a name finds public methods, so a
                                // non-public or misspelled name yields null and is silently
                                // skipped.
                                dataApiMethodInfo = mineType.GetMethod(m_CurrentApiName);
                                if (dataApiMethodInfo != null)
                                {
                                    retObj = dataApiMethodInfo.Invoke(this, null);

                                    // A null return leaves bRetResult as it was. That is false
                                    // before any call has succeeded, and otherwise the previous
                                    // method's result. Any other return value is converted with
                                    // Convert.ToBoolean.
                                    if (retObj != null)
                                    {
                                        bRetResult = Convert.ToBoolean(retObj);
                                    }
                                    // The first read that fails records its name and stops the
                                    // run. The finally blocks still release the 51.1 lock and log
                                    // out.
                                    if (bRetResult == false)
                                    {
                                        m_LastErrorApi = m_CurrentApiName;
                                        return;
                                    }
                                }
                            }
                            #endregion
                            try
                            {
                                // When every read has run, progress here is 51 on older versions
                                // (twelve reads of 4, plus 3) and 23 on 51.1 or later (five reads
                                // of 4, plus 3).
                                m_ProgressValue += 3;
                                RaiseProgressEvent(m_ProgressValue);

                                // Entries in both collections are converted for the device version
                                // before any write.
                                this.updateForVersion();

                                #region アドレス帳の削除、変更、追加処理
                                // The return value of WriteToCitrin is not checked. Its failures
                                // surface only through m_LastErrorApi, which is tested after the
                                // finally block.
                                if (this.IsOverVersionCommon(51, 1))
                                {
                                    //アドレス帳の削除、変更、追加処理
                                    WriteToCitrin(
                                        nTargetDeleteCount,
                                        nTargetUpdateCount,
                                        nTargetAppendCount,
                                        nTargetSmimeDeleteCount,
                                        nTargetSmimeUpdateCount,
                                        ref deleteExecutedCount,
                                        ref updateExecutedCount,
                                        ref appendExecutedCount);
                                }
                                else
                                {
                                    // bBoxFiery is set only on this path. It stays false on 51.1
                                    // or later, where the lock taken before the reads is held
                                    // instead.
                                    bBoxFiery = IsBoxAppend();
                                    // Below 6.9 the device is always locked for the writes. At 6.9
                                    // or later it is locked only when a box entry is being
                                    // appended. The finally block below repeats this same test to
                                    // release the lock.
                                    if (IsOverVersionCommon(6, 9) == false)
                                    {
                                        if (EnterDeviceLock() == false)
                                        {
                                            m_LastErrorApi = "EnterDeviceLock";
                                            return;
                                        }
                                    }
                                    else
                                    {
                                        if (bBoxFiery)
                                        {
                                            if (EnterDeviceLock() == false)
                                            {
                                                m_LastErrorApi = "EnterDeviceLock";
                                                return;
                                            }
                                        }
                                    }

                                    // The total sizes the progress share. For example, 3 deletes,
                                    // 4 updates, 2 appends, 1 certificate delete and 0 certificate
                                    // updates give 10.
                                    int iTotalCount = nTargetDeleteCount + nTargetUpdateCount
                                                    + nTargetAppendCount + nTargetSmimeDeleteCount
                                                    + nTargetSmimeUpdateCount;

                                    // With no targets, success is set before any write. The return
                                    // still passes through both finally blocks, so the lock is
                                    // released and Logout runs.
                                    if (iTotalCount == 0)
                                    {
                                        // 一括登録の実行対象データなし（エラー通知なし）
                                        m_Result = true;
                                        return;
                                    }

                                    // The writes share the progress left up to 98. On an older
                                    // device with 10 targets, m_ProgressValue is 51, so each entry
                                    // is given (98 - 51) / 10. How that division rounds depends on
                                    // the type of m_ProgressValue.
                                    progressValue = (98 - m_ProgressValue) / iTotalCount;

                                    // Normal and VLAN pass false as the second argument and create
                                    // a public box. Normal1 and VLAN1 pass true and skip box
                                    // creation. The second pair runs only at 6.9 or later when no
                                    // box entry is being appended.
                                    if (IsOverVersionCommon(6, 9) == false)
                                    {
                                        // TargetVLANDisable and TargetVLANEnable write only the
                                        // main collection, and Unknown writes only the VLAN
                                        // collection. BothVLANEnableAndUseAsAddressType writes
                                        // both, main first. Any other value writes nothing and
                                        // still reaches success.
                                        switch (m_eTypeOfOperation)
                                        {
                                            case CDevice.VLANCase.TargetVLANDisable:
                                            case CDevice.VLANCase.TargetVLANEnable:
                                                {
                                                    Normal();
                                                    break;
                                                }
                                            case CDevice.VLANCase.Unknown:
                                                {
                                                    VLAN();
                                                    break;
                                                }
                                            case CDevice.VLANCase.BothVLANEnableAndUseAsAddressType:
                                                {
                                                    Normal();
                                                    // VLAN runs even when Normal has set m_LastErrorApi,
                                                    // because neither call's outcome is checked between
                                                    // them.
                                                    VLAN();
                                                    break;
                                                }
                                        }
                                    }
                                    else
                                    {
                                        if (bBoxFiery)
                                        {
                                            switch (m_eTypeOfOperation)
                                            {
                                                case CDevice.VLANCase.TargetVLANDisable:
                                                case CDevice.VLANCase.TargetVLANEnable:
                                                    {
                                                        Normal();
                                                        break;
                                                    }
                                                case CDevice.VLANCase.Unknown:
                                                    {
                                                        VLAN();
                                                        break;
                                                    }
                                                case CDevice.VLANCase.BothVLANEnableAndUseAsAddressType:
                                                    {
                                                        Normal();
                                                        VLAN();
                                                        break;
                                                    }
                                            }
                                        }
                                        else
                                        {
                                            switch (m_eTypeOfOperation)
                                            {
                                                case CDevice.VLANCase.TargetVLANDisable:
                                                case CDevice.VLANCase.TargetVLANEnable:
                                                    {
                                                        Normal1();
                                                        break;
                                                    }
                                                case CDevice.VLANCase.Unknown:
                                                    {
                                                        VLAN1();
                                                        break;
                                                    }
                                                case CDevice.VLANCase.BothVLANEnableAndUseAsAddressType:
                                                    {
                                                        Normal1();
                                                        VLAN1();
                                                        break;
                                                    }
                                            }
                                        }
                                    }

                                }
                                #endregion

                                #region Tsi登録処理
                                // TSIに関連するアドレス帳が削除された場合、TSI登録リストからの削除処理も行う。
                                if (IsModTsiSetting())
                                {
                                    // IsModTsiSetting also rewrites the TSI settings held in
                                    // DeviceData, and WriteTsiSetting is then called to write
                                    // them. It returns true only when those settings no longer
                                    // equal DeviceDataB02's.
                                    if (!WriteTsiSetting())
                                    {
                                        m_LastErrorApi = "WriteTsiSetting";
                                        return;
                                    }
                                }
                                #endregion
                            }
                            catch (Exception)
                            {
                                // An exception during the writes ends the run with m_Result still
                                // false and no API name recorded. The finally blocks still release
                                // the locks and log out.
                                return;
                            }
                            finally
                            {
                                // This mirrors the lock test made before the writes, so that the
                                // same condition decides the release on every exit from the try.
                                if (IsOverVersionCommon(6, 9) == false)
                                {
                                    ExitDeviceLock();
                                }
                                else
                                {
                                    if (bBoxFiery)
                                    {
                                        ExitDeviceLock();
                                    }
                                }
                            }

                            // Progress 99 and success are reached only when no step above threw.
                            // Steps that fail only set m_LastErrorApi and return normally, so that
                            // name is checked here.
                            if (!string.IsNullOrEmpty(m_LastErrorApi))
                            {
                                return;
                            }
                            RaiseProgressEvent(99);
                            m_Result = true;
                        }
                        catch (Exception)
                        {
                        }
                        finally
                        {
                            // Releases the lock taken before the reads on 51.1 or later. Logout
                            // always follows, whether the run succeeded, returned early or threw.
                            if (bCitrinLock)
                            {
                                ExitDeviceLock();
                            }
                            Logout();
                        }
                        #endregion
                    }
                    catch (Exception)
                    {
                    }
                }
                catch (Exception)
                {
                }
                finally
                {
                    // 処理ログ記録用のインスタンスは必ず解放する。
                    if (myLogger != null)
                    {
                        try
                        {
                            // The footer first states success or failure. On failure it then adds
                            // the fault's ErrorDetails, but only when m_Fault, its detail and its
                            // Result are all non-null.
                            if (m_Result)
                            {
                                myLogger.LogFooter(m_SuccessMessage);
                            }
                            else
                            {
                                myLogger.LogFooter(m_FailureMessage);
                                if (m_Fault != null)
                                {
                                    if (m_Fault.detail != null)
                                    {
                                        if (m_Fault.detail.Result != null)
                                        {
                                            myLogger.LogFooter(m_Fault.detail.Result.ErrorDetails);
                                        }
                                    }
                                }
                            }
                            myLogger.LogFooter(GetMessageResource("Abbr"));
                            myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("Result"), GetMessageResource("Delete"), GetMessageResource("Update"), GetMessageResource("Append")));
                            myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("TargetCount"), nTargetDeleteCount, nTargetUpdateCount, nTargetAppendCount));
                            myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("OKCount"), deleteExecutedCount, updateExecutedCount, appendExecutedCount));
                            // NG counts are targets minus executed. For example, 4 update targets
                            // with 3 executed log 1 NG update.
                            myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("NGCount"), (nTargetDeleteCount - deleteExecutedCount), (nTargetUpdateCount - updateExecutedCount), (nTargetAppendCount - appendExecutedCount)));

                            // The VLAN block appears only in the case where VLAN entries had
                            // separate counters.
                            if (CDevice.VLANCase.BothVLANEnableAndUseAsAddressType == m_eTypeOfOperation)
                            {
                                myLogger.LogFooter(GetMessageResource("AbbrVLAN"));
                                myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("Result"), GetMessageResource("Delete"), GetMessageResource("Update"), GetMessageResource("Append")));
                                myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("TargetCount"), nTargetDeleteCountVLAN, nTargetUpdateCountVLAN, nTargetAppendCountVLAN));
                                myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("OKCount"), deleteExecutedCountVLAN, updateExecutedCountVLAN, appendExecutedCountVLAN));
                                myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("NGCount"), (nTargetDeleteCountVLAN - deleteExecutedCountVLAN), (nTargetUpdateCountVLAN - updateExecutedCountVLAN), (nTargetAppendCountVLAN - appendExecutedCountVLAN)));
                            }

                            // Any exception while writing the footer or closing the logger is
                            // swallowed, so this finally block itself never throws.
                            myLogger.Close();
                        }
                        catch (Exception)
                        {
                        }
                    }
                }

                // This runs only when the try block completes without returning. m_Result keeps
                // the value the run set.
                if (m_Result == false)
                {
                    // A failed run that ends by reaching this point leaves progress at 90.
                    RaiseProgressEvent(90);
                }
            }

            /// <summary>
            /// <功能>アドレス帳更新処理（通常）</功能>
            /// </summary>
            private void Normal()
            {
                // アドレス帳一括削除：アドレス帳
                if (!DeleteAbbr(ref deleteExecutedCount
                    , false
                    , progressValue))
                {
                    // Each step records its API name and stops the chain on failure. Execute sees
                    // only that name, through m_LastErrorApi, after the writes and the TSI step.
                    m_LastErrorApi = "DeleteAbbr";
                    return;
                }

                // アドレス帳一括削除:SMIME
                if (!DeleteAbbrSmime(ref deleteSmimeExecutedCount
                    , false
                    , progressValue))
                {
                    // The order is entry deletes, certificate deletes, entry updates, box
                    // creation, entry appends, and certificate updates last.
                    m_LastErrorApi = "DeleteAbbrSmime";
                    return;
                }

                // アドレス帳一括修正：アドレス帳
                if (!WriteAbbrForUpdate(ref updateExecutedCount
                                        , false
                                        , progressValue))
                {
                    m_LastErrorApi = "WriteAbbrForUpdate";
                    return;
                }

                // The single | evaluates both tests. Box creation is skipped only when the version
                // is exactly major 5 and minor 211, so for example 5.210 or 6.211 still create the
                // box.
                if ((((OpenApiVersion)m_OapVersion).Major != 5) | (((OpenApiVersion)m_OapVersion).Minor != 211))
                {
                    // The public box is created before the appends run.
                    if (!CreatePublicBoxForAbbr(ref boxAppendCount, 0))
                    {
                        m_LastErrorApi = "CreatePublicBoxForAbbr";
                        return;
                    }
                }

                // アドレス帳一括登録：アドレス帳
                if (!WriteAbbrForAppend(ref appendExecutedCount
                                        , false
                                        , progressValue))
                {
                    m_LastErrorApi = "WriteAbbrForAppend";
                    return;
                }

                // アドレス帳一括修正:SMIME
                if (!WriteAbbrSmime(ref updateSmimeExecutedCount
                                        , false
                                        , progressValue))
                {
                    m_LastErrorApi = "WriteAbbrSmime";
                    return;
                }
            }

            /// <summary>
            /// <功能>アドレス帳更新処理（VLAN）</功能>
            /// </summary>
            private void VLAN()
            {
                // Outside the BothVLANEnableAndUseAsAddressType case, executed counts go into the
                // main counters, matching how Execute counted the targets. Otherwise the VLAN
                // counters are used. Certificate counters and boxAppendCount are shared in both
                // cases.
                if (CDevice.VLANCase.BothVLANEnableAndUseAsAddressType != m_eTypeOfOperation)
                {
                    // アドレス帳一括削除：アドレス帳
                    if (!DeleteAbbrVLAN(ref deleteExecutedCount
                                        , false
                                        , progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrVLAN";
                        return;
                    }

                    // アドレス帳一括削除:SMIME
                    if (!DeleteAbbrSmimeVLAN(ref deleteSmimeExecutedCount
                                            , false
                                            , progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrSmimeVLAN";
                        return;
                    }

                    // アドレス帳一括修正：アドレス帳
                    if (!WriteAbbrForUpdateVLAN(ref updateExecutedCount
                                                , false
                                                , progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForUpdateVLAN";
                        return;
                    }

                    // Box追加設定
                    if ((((OpenApiVersion)m_OapVersion).Major != 5) | (((OpenApiVersion)m_OapVersion).Minor != 211))
                    {
                        // This is the same 5.211 exception as in Normal. In the
                        // BothVLANEnableAndUseAsAddressType case, Normal has already run this step
                        // before VLAN runs it again.
                        if (!CreatePublicBoxForAbbr(ref boxAppendCount, 0))
                        {
                            m_LastErrorApi = "CreatePublicBoxForAbbr";
                            return;
                        }
                    }

                    // アドレス帳一括登録：アドレス帳
                    if (!WriteAbbrForAppendVLAN(ref appendExecutedCount
                                                , false
                                                , progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForAppendVLAN";
                        return;
                    }

                    // アドレス帳一括修正:SMIME
                    if (!WriteAbbrSmimeVLAN(ref updateSmimeExecutedCount
                                                , false
                                                , progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeVLAN";
                        return;
                    }
                }
                else
                {
                    // アドレス帳一括削除：アドレス帳
                    if (!DeleteAbbrVLAN(ref deleteExecutedCountVLAN
                                        , false
                                        , progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrVLAN";
                        return;
                    }

                    // アドレス帳一括削除:SMIME
                    if (!DeleteAbbrSmimeVLAN(ref deleteSmimeExecutedCount
                                            , false
                                            , progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrSmimeVLAN";
                        return;
                    }

                    // アドレス帳一括修正：アドレス帳
                    if (!WriteAbbrForUpdateVLAN(ref updateExecutedCountVLAN
                                                , false
                                                , progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForUpdateVLAN";
                        return;
                    }

                    // Box追加設定
                    if ((((OpenApiVersion)m_OapVersion).Major != 5) | (((OpenApiVersion)m_OapVersion).Minor != 211))
                    {
                        if (!CreatePublicBoxForAbbr(ref boxAppendCount, 0))
                        {
                            m_LastErrorApi = "CreatePublicBoxForAbbr";
                            return;
                        }
                    }

                    // アドレス帳一括登録：アドレス帳
                    if (!WriteAbbrForAppendVLAN(ref appendExecutedCountVLAN
                                                , false
                                                , progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForAppendVLAN";
                        return;
                    }

                    // アドレス帳一括修正:SMIME
                    if (!WriteAbbrSmimeVLAN(ref updateSmimeExecutedCount
                                                , false
                                                , progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeVLAN";
                        return;
                    }
                }
            }

            /// <summary>
            /// <功能>アドレス帳更新処理（通常）</功能>
            /// </summary>
            private void Normal1()
            {
                // アドレス帳一括削除：アドレス帳
                if (!DeleteAbbr(ref deleteExecutedCount ,true ,progressValue))
                {
                    // Same order as Normal, but true is passed as the second argument and there is
                    // no box creation step.
                    m_LastErrorApi = "DeleteAbbr";
                    return;
                }

                // アドレス帳一括削除:SMIME
                if (!DeleteAbbrSmime(ref deleteSmimeExecutedCount ,true ,progressValue))
                {
                    m_LastErrorApi = "DeleteAbbrSmime";
                    return;
                }

                // アドレス帳一括修正：アドレス帳
                if (!WriteAbbrForUpdate(ref updateExecutedCount ,true ,progressValue))
                {
                    m_LastErrorApi = "WriteAbbrForUpdate";
                    return;
                }

                // アドレス帳一括登録：アドレス帳
                if (!WriteAbbrForAppend(ref appendExecutedCount ,true ,progressValue))
                {
                    m_LastErrorApi = "WriteAbbrForAppend";
                    return;
                }

                // アドレス帳一括修正:SMIME
                if (!WriteAbbrSmime(ref updateSmimeExecutedCount, true, progressValue))
                {
                    m_LastErrorApi = "WriteAbbrSmime";
                    return;
                }
            }

            /// <summary>
            /// <功能>アドレス帳更新処理（VLAN）</功能>
            /// </summary>
            private void VLAN1()
            {
                // Chooses counters the same way as VLAN, with true as the second argument and no
                // box creation step.
                if (CDevice.VLANCase.BothVLANEnableAndUseAsAddressType != m_eTypeOfOperation)
                {
                    // アドレス帳一括削除：アドレス帳
                    if (!DeleteAbbrVLAN(ref deleteExecutedCount, true, progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrVLAN";
                        return;
                    }

                    // アドレス帳一括削除:SMIME
                    if (!DeleteAbbrSmimeVLAN(ref deleteSmimeExecutedCount, true, progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrSmimeVLAN";
                        return;
                    }

                    // アドレス帳一括修正：アドレス帳
                    if (!WriteAbbrForUpdateVLAN(ref updateExecutedCount, true, progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForUpdateVLAN";
                        return;
                    }

                    // アドレス帳一括登録：アドレス帳
                    if (!WriteAbbrForAppendVLAN(ref appendExecutedCount, true, progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForAppendVLAN";
                        return;
                    }

                    // アドレス帳一括修正:SMIME
                    if (!WriteAbbrSmimeVLAN(ref updateSmimeExecutedCount, true, progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeVLAN";
                        return;
                    }
                }
                else
                {
                    // アドレス帳一括削除：アドレス帳
                    if (!DeleteAbbrVLAN(ref deleteExecutedCountVLAN, true, progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrVLAN";
                        return;
                    }

                    // アドレス帳一括削除:SMIME
                    if (!DeleteAbbrSmimeVLAN(ref deleteSmimeExecutedCount, true, progressValue))
                    {
                        m_LastErrorApi = "DeleteAbbrSmimeVLAN";
                        return;
                    }

                    // アドレス帳一括修正：アドレス帳
                    if (!WriteAbbrForUpdateVLAN(ref updateExecutedCountVLAN, true, progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForUpdateVLAN";
                        return;
                    }

                    // アドレス帳一括登録：アドレス帳
                    if (!WriteAbbrForAppendVLAN(ref appendExecutedCountVLAN, true, progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrForAppendVLAN";
                        return;
                    }

                    // アドレス帳一括修正:SMIME
                    if (!WriteAbbrSmimeVLAN(ref updateSmimeExecutedCount, true, progressValue))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeVLAN";
                        return;
                    }
                }
            }

            /// <summary>
            /// 機能:アドレス帳変換関数で、端末のバージョンに合わせて編集するメソッド
            /// </summary>
            private void updateForVersion()
            {
                StringCollection faxnoList = new StringCollection();
                foreach (CAbbr info in m_Device.DeviceData.Address.AbbrCollection)
                {
                    // Each entry is passed with m_OapVersion to UpdateAbbr, the main collection
                    // first and then the VLAN collection.
                    CVersionConvertUtility.UpdateAbbr(info, m_OapVersion);

                    if (CVersionConvertUtility.IsFaxAddress(info))
                    {
                        faxnoList.Add(info.AbbrNo);
                    }
                }
                foreach (CAbbr info in m_Device.DeviceData.Address.AbbrCollectionVLAN)
                {
                    CVersionConvertUtility.UpdateAbbr(info, m_OapVersion);

                    if (CVersionConvertUtility.IsFaxAddress(info))
                    {
                        faxnoList.Add(info.AbbrNo);
                    }
                }
            }

            /// <summary>
            /// 機能:アドレス帳情報に、Boxの新規追加データがあるかどうかの判定
            /// </summary>
            private bool IsBoxAppend()
            {
                CAbbr abbr = null;
                // Scans the main collection from the end and returns true on the first Append
                // entry whose SendMode is exactly Box, BoxBody or BoxFiery. VLAN entries are not
                // checked, and an empty collection gives false.
                for (int i = m_Device.DeviceData.Address.AbbrCollection.Count - 1; i >= 0; i--)
                {
                    abbr = m_Device.DeviceData.Address.AbbrCollection[i];
                    if ((CEnumDefine.EEditFlag.Append == abbr.EditFlag) &&
                        (abbr.SendConfiguration.AddressInfo.SendMode == "Box" || abbr.SendConfiguration.AddressInfo.SendMode == "BoxBody" || abbr.SendConfiguration.AddressInfo.SendMode == "BoxFiery"))


                    {
                        return true;
                    }
                }

                return false;
            }

            /// <summary>
            /// Citrin機対応：アドレス帳の一括登録
            /// </summary>
            private bool WriteToCitrin(
                int nTargetDeleteCount,
                int nTargetUpdateCount,
                int nTargetAppendCount,
                int nTargetSmimeDeleteCount,
                int nTargetSmimeUpdateCount,
                ref int nDeleteExecutedCount,
                ref int nUpdateExecutedCount,
                ref int nAppendExecutedCount
                )
            {
                // This is the same total as on the older path, built from the targets passed in.
                int iTotalCount = nTargetDeleteCount + nTargetUpdateCount
                                + nTargetAppendCount + nTargetSmimeDeleteCount
                                + nTargetSmimeUpdateCount;

                if (iTotalCount == 0)
                {
                    // 一括登録の実行対象データなし（エラー通知なし）
                    m_Result = true;
                    // With nothing to write, success is set and false is returned. Execute ignores
                    // this return value, so the run then completes with progress 99.
                    return false;
                }

                /* 新規登録用の短縮IDを取得する */
                Hashtable HashAbbrID = new Hashtable();
                // Progress grows by 3 several times in this method but is raised only at three
                // points. Starting from 23, the values raised are 29, 38 and 47.
                m_ProgressValue += 3;
                // The numbers already in use are taken from DeviceDataB02 and keyed by list index
                // 0 to n-1.
                for (int i = 0; i < m_Device.DeviceDataB02.Address.AbbrCollection.Count; i++)
                {
                    HashAbbrID[i] = m_Device.DeviceDataB02.Address.AbbrCollection[i].AbbrNo;
                }

                m_ProgressValue += 3;
                RaiseProgressEvent(m_ProgressValue);

                try
                {
                    m_FileID = 0;

                    // 新規登録用の短縮に短縮Noを付加する
                    for (int i = 0; i < m_Device.DeviceData.Address.AbbrCollection.Count; i++)
                    {
                        // An entry is given a new number when its AbbrNo is null, empty or "0", or
                        // when it is an Append, even if it already has a number.
                        if (m_Device.DeviceData.Address.AbbrCollection[i].AbbrNo == null ||
                            m_Device.DeviceData.Address.AbbrCollection[i].AbbrNo.Length == 0 ||
                            m_Device.DeviceData.Address.AbbrCollection[i].AbbrNo == "0" ||
                            m_Device.DeviceData.Address.AbbrCollection[i].EditFlag == CEnumDefine.EEditFlag.Append)
                        {
                            // Picks the lowest number from 1 to 2000 that is not in the table,
                            // compared as strings. With "1", "2" and "4" taken, the first new
                            // entry gets "3" and the next gets "5". If all 2000 are taken, the
                            // entry keeps its AbbrNo.
                            for (int j = 1; j <= 2000; j++)
                            {
                                if (!HashAbbrID.ContainsValue(Convert.ToString(j)))
                                {
                                    // 登録する短縮Noの編集
                                    m_Device.DeviceData.Address.AbbrCollection[i].AbbrNo = Convert.ToString(j);
                                    // 以降の処理で利用するハッシュテーブルの更新
                                    HashAbbrID[HashAbbrID.Count + 1] = m_Device.DeviceData.Address.AbbrCollection[i].AbbrNo;
                                    break;
                                }
                            }
                        }
                    }

                    // アドレス帳一括削除：アドレス帳
                    if (!this.DeleteAbbr_byPackage(m_Device.DeviceData.Address.AbbrCollection, ref nDeleteExecutedCount, false))
                    {
                        // Only the main collection is passed to the entry writes, in the order
                        // delete, append, update. The VLAN collection takes part only in the
                        // certificate writes below.
                        m_LastErrorApi = "DeleteAbbrAll";
                        return false;
                    }

                    m_ProgressValue += 3;

                    // アドレス帳一括登録：アドレス帳
                    if (!this.RegistAbbr_byPackage(m_Device.DeviceData.Address.AbbrCollection, ref nAppendExecutedCount, CAbstractMfpAccess.E_WRITE_OPERATION.Append))
                    {
                        // Append and update use one routine and are told apart by the
                        // E_WRITE_OPERATION value. Both record WriteAbbrByPackage as the failing
                        // name.
                        m_LastErrorApi = "WriteAbbrByPackage";
                        return false;
                    }

                    m_ProgressValue += 3;

                    // アドレス帳一括修正：アドレス帳
                    if (!this.RegistAbbr_byPackage(m_Device.DeviceData.Address.AbbrCollection, ref nUpdateExecutedCount, CAbstractMfpAccess.E_WRITE_OPERATION.Modifi))
                    {
                        m_LastErrorApi = "WriteAbbrByPackage";
                        return false;
                    }

                    m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                    // EditSMIMECollections fills all three lists, which may be empty. Deletes go
                    // first, then updates, then appends, for the main collection and then for the
                    // VLAN collection.
                    CAbbrCollection AddSmimes = null;
                    CAbbrCollection UpdataSmimes = null;
                    CAbbrCollection DeleteSmimes = null;

                    // SMIME（delete）
                    EditSMIMECollections(m_Device.DeviceData.Address.AbbrCollection, ref AddSmimes, ref UpdataSmimes, ref DeleteSmimes);
                    if (!this.DeleteAbbrSmime_byPackage(DeleteSmimes))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }

                    if (!this.UpdataAbbrSmime_byPackage(UpdataSmimes))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }

                    if (!this.WriteAbbrSmime_byPackage(AddSmimes, CAbstractMfpAccess.E_WRITE_OPERATION.Append))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }

                    CAbbrCollection AddSmimesVLAN = null;
                    CAbbrCollection UpdataSmimesVLAN = null;
                    CAbbrCollection DeleteSmimesVLAN = null;

                    // SMIME（delete）
                    EditSMIMECollections(m_Device.DeviceData.Address.AbbrCollectionVLAN, ref AddSmimesVLAN, ref UpdataSmimesVLAN, ref DeleteSmimesVLAN);
                    if (!this.DeleteAbbrSmime_byPackage(DeleteSmimesVLAN))
                    {
                        // Only the VLAN delete step records a VLAN-specific failure name; the VLAN
                        // update and append steps record the same name as the main ones.
                        m_LastErrorApi = "WriteAbbrSmimeByPackageVLAN";
                        return false;
                    }

                    m_ProgressValue += 3;

                    if (!this.UpdataAbbrSmime_byPackage(UpdataSmimesVLAN))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }

                    m_ProgressValue += 3;

                    if (!this.WriteAbbrSmime_byPackage(AddSmimesVLAN, CAbstractMfpAccess.E_WRITE_OPERATION.Append))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }

                    m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                }
                catch (Exception)
                {
                    return false;
                }

                return true;
            }

            /// <summary>
            /// アドレス帳情報からの証明書情報の編集
            /// </summary>
            private bool EditSMIMECollections(CAbbrCollection _AbbrList, ref CAbbrCollection _AddSmimes, ref CAbbrCollection _UpdataSmimes, ref CAbbrCollection _DeleteSmimes)
            {
                CAbbrCollection AddSmimes = new CAbbrCollection();
                CAbbrCollection UpdataSmimes = new CAbbrCollection();
                CAbbrCollection DeleteSmimes = new CAbbrCollection();

                // An Append entry goes to the add list when its certificate flag is Append or
                // Update. An Update entry goes to the add, update or delete list according to its
                // certificate flag. Delete entries and other flags are skipped. The list receives
                // the result of Copy() on each entry.
                for (int i = 0; i < _AbbrList.Count; i++)
                {
                    if (_AbbrList[i].EditFlag == CEnumDefine.EEditFlag.Append)
                    {
                        CAddressInfo addressInfo = _AbbrList[i].SendConfiguration.AddressInfo;
                        if (addressInfo.CertEditFlag == CEnumDefine.EEditFlag.Append ||
                            addressInfo.CertEditFlag == CEnumDefine.EEditFlag.Update)
                        {
                            AddSmimes.Add(_AbbrList[i].Copy());
                        }
                    }
                    else if (_AbbrList[i].EditFlag == CEnumDefine.EEditFlag.Update)
                    {
                        CAddressInfo addressInfo = _AbbrList[i].SendConfiguration.AddressInfo;
                        if (addressInfo.CertEditFlag == CEnumDefine.EEditFlag.Append)
                        {
                            // ユーザー証明書設定：新規
                            AddSmimes.Add(_AbbrList[i].Copy());
                        }
                        else if (addressInfo.CertEditFlag == CEnumDefine.EEditFlag.Update)
                        {
                            // ユーザー証明書設定：変更
                            UpdataSmimes.Add(_AbbrList[i].Copy());
                        }
                        else if (addressInfo.CertEditFlag == CEnumDefine.EEditFlag.Delete)
                        {
                            // ユーザー証明書設定：削除
                            DeleteSmimes.Add(_AbbrList[i].Copy());
                        }
                    }
                }

                // The out parameters are always replaced by the new collections, so they are never
                // left null, and the method always returns true.
                _AddSmimes = AddSmimes;
                _UpdataSmimes = UpdataSmimes;
                _DeleteSmimes = DeleteSmimes;
                return (true);
        }

        /// <summary>
        /// Tsi優先情報設定変更判定メソッド
        /// 変更がある場合：true
        /// 変更が無い場合：false
        /// アドレス帳情報が変更されていた場合TSI優先情報の再設定を行う
        /// </summary>
        private bool IsModTsiSetting()
        {
            CAbbr abbr = null;

            // DeviceData's TSI settings are replaced with Copy() of DeviceDataB02's before
            // editing, and the edited result is compared against DeviceDataB02's at the end.
            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Tsi.Copy();
            CTsi deviceSetTsiData = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi;

            // Flags are compared case-insensitively through ToUpper. The first list counts as on
            // when Enable is "TRUE", and the second when TsiConfiguration2.Enable is "ON". With
            // both off, nothing is changed and false is returned.
            if (!deviceSetTsiData.Enable.ToUpper().Equals("TRUE") && !deviceSetTsiData.TsiConfiguration2.Enable.ToUpper().Equals("ON"))
            {
                return false;
            }

            for (int i = m_Device.DeviceData.Address.AbbrCollection.Count - 1; i >= 0; i--)
            {
                abbr = m_Device.DeviceData.Address.AbbrCollection[i];
                // Only entries being deleted matter. Each TSI row whose AbbrNo equals the deleted
                // entry's number and whose Destination is "ABBR", in any letter case, is reset,
                // and each list is searched only when its own flag is on.
                if (abbr.EditFlag == CEnumDefine.EEditFlag.Delete)
                {
                    if (deviceSetTsiData.Enable.ToUpper().Equals("TRUE"))
                    {
                        for (int j = deviceSetTsiData.TsiList.Count - 1; j >= 0; j--)
                        {
                            if (deviceSetTsiData.TsiList[j].AbbrNo.Equals(abbr.AbbrNo) && deviceSetTsiData.TsiList[j].Destination.ToUpper().Equals("ABBR"))
                            {
                                // A reset sets Destination to "None", AbbrNo, BoxNo and
                                // GroupAbbrNo to "1", and TsiInfo to empty. For example, deleting
                                // entry "15" resets a row with AbbrNo "15" and Destination "Abbr".
                                deviceSetTsiData.TsiList[j].Destination = "None"; ;
                                deviceSetTsiData.TsiList[j].AbbrNo = "1";
                                deviceSetTsiData.TsiList[j].BoxNo = "1";
                                deviceSetTsiData.TsiList[j].GroupAbbrNo = "1";
                                deviceSetTsiData.TsiList[j].TsiInfo = "";
                            }
                        }
                    }

                    if (deviceSetTsiData.TsiConfiguration2.Enable.ToUpper().Equals("ON"))
                    {
                        for (int j = deviceSetTsiData.TsiConfiguration2.TsiList.Count - 1; j >= 0; j--)
                        {
                            if (deviceSetTsiData.TsiConfiguration2.TsiList[j].AbbrNo.Equals(abbr.AbbrNo) && deviceSetTsiData.TsiConfiguration2.TsiList[j].Destination.ToUpper().Equals("ABBR"))
                            {
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].Destination = "None"; ;
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].AbbrNo = "1";
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].BoxNo = "1";
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].GroupAbbrNo = "1";
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].TsiInfo = "";
                            }
                        }
                    }
                }
            }

            // VLAN deletes are matched against the same two TSI lists in the same way.
            for (int i = m_Device.DeviceData.Address.AbbrCollectionVLAN.Count - 1; i >= 0; i--)
            {
                abbr = m_Device.DeviceData.Address.AbbrCollectionVLAN[i];
                if (abbr.EditFlag == CEnumDefine.EEditFlag.Delete)
                {
                    if (deviceSetTsiData.Enable.ToUpper().Equals("TRUE"))
                    {
                        for (int j = deviceSetTsiData.TsiList.Count - 1; j >= 0; j--)
                        {
                            if (deviceSetTsiData.TsiList[j].AbbrNo.Equals(abbr.AbbrNo) && deviceSetTsiData.TsiList[j].Destination.ToUpper().Equals("ABBR"))
                            {
                                deviceSetTsiData.TsiList[j].Destination = "None"; ;
                                deviceSetTsiData.TsiList[j].AbbrNo = "1";
                                deviceSetTsiData.TsiList[j].BoxNo = "1";
                                deviceSetTsiData.TsiList[j].GroupAbbrNo = "1";
                                deviceSetTsiData.TsiList[j].TsiInfo = "";
                            }
                        }
                    }

                    if (deviceSetTsiData.TsiConfiguration2.Enable.ToUpper().Equals("ON"))
                    {
                        for (int j = deviceSetTsiData.TsiConfiguration2.TsiList.Count - 1; j >= 0; j--)
                        {
                            if (deviceSetTsiData.TsiConfiguration2.TsiList[j].AbbrNo.Equals(abbr.AbbrNo) && deviceSetTsiData.TsiConfiguration2.TsiList[j].Destination.ToUpper().Equals("ABBR"))
                            {
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].Destination = "None"; ;
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].AbbrNo = "1";
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].BoxNo = "1";
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].GroupAbbrNo = "1";
                                deviceSetTsiData.TsiConfiguration2.TsiList[j].TsiInfo = "";
                            }
                        }
                    }
                }
            }

            // The result depends on CTsi.Equals against DeviceDataB02's settings. True makes
            // Execute call WriteTsiSetting.
            if (!m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Equals(m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Tsi))
                return true;

            return false;
        }
    }
}
