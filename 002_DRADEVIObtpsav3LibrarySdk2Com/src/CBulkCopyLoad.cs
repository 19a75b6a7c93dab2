/*
 * Loads a device's settings into the in-memory device object m_Device, either by running the
 * supplied task m_oldTask against a locally managed file or by querying the device over its
 * network API. On the network path Execute logs in, may lock the device, and builds an ordered
 * plan of fetch-method names in m_appNameList through the builders GetDataByPacket, GetCommonData
 * and GetAuthAndAddressData or its VLAN form. It then invokes each name by reflection and stops at
 * the first step that reports failure. After a successful fetch, a fixed chain of private update
 * methods rewrites authentication, card, function-limit, reference-licence and server settings in
 * m_Device, based on API version checks and the device's SysOID. Progress goes out through
 * RaiseProgressEvent, failures record the failing stage in m_LastErrorApi, and m_Result becomes
 * true only when a load completes.
 */
using System;
using System.Collections;
using System.Collections.Specialized;
using System.Reflection;
using System.Text.RegularExpressions;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// One instance performs one load run. The constructor fixes which data groups to fetch, and
    /// Execute performs the run and leaves its outcome in the inherited m_Result and m_LastErrorApi
    /// fields. m_appNameList carries the fetch plan from the builder methods to the dispatch loop.
    /// A fetch method named in the plan must be public on the runtime type or one of its base
    /// types, because the loop resolves names with Type.GetMethod(string), which searches public
    /// members only.
    /// </summary>
    public class CBulkCopyLoad : CAbstractMfpAccess
    {
        /// <summary>
        /// When true, user, track, public-user and card authentication data are queued for fetching
        /// and the authentication post-processing block in Execute runs. When false, neither
        /// happens.
        /// </summary>
        private bool m_WriteAuthentication;
        /// <summary>
        /// When true, abbreviations, group abbreviations, program keys and their S/MIME variants
        /// are queued, and updateReferLicense converts their group-based reference licences after
        /// the fetch.
        /// </summary>
        private bool m_WriteAddress;
        /// <summary>
        /// When true, both reference-licence conversion methods return at once, so group-based
        /// reference licences stay exactly as fetched. When false, those methods flatten group
        /// references into levels.
        /// </summary>
        private bool m_WriteReferLicence;
        private bool m_WriteCustomPattern = false;
        /// <summary>
        /// Name of the fetch method the reflection loop in Execute is dispatching. The catch after
        /// the loop copies it into m_LastErrorApi, so an exception is reported against the most
        /// recently started step.
        /// </summary>
        private string m_CurrentApiName;

        /// <summary>
        /// Ordered fetch plan. The builders append method names and Execute invokes them in exactly
        /// this order, so a step that relies on data filled by another step must be appended after
        /// it. The builders only ever append, so each builder call adds to whatever is already
        /// queued.
        /// </summary>
        private StringCollection m_appNameList = new StringCollection();
        //旧側プラグインのタスク
        private IExecutableTask m_oldTask;

        /// <summary>
        /// 初期値メソッド
        /// </summary>
        /// <param name="oldTask">タスク</param>
        /// <param name="logFolder">ログフォルダ</param>
        /// <param name="writeAuthentication">認証機能を取り込むかどうか</param>
        /// <param name="writeAddress">アドレス機能を取り込むかどうか</param>
        /// <param name="writeReferLicence">参照権を取り込むかどうか(トーナメント→ベース)</param>
        /// <remarks></remarks>
        public CBulkCopyLoad(IExecutableTask oldTask, string logFolder, bool writeAuthentication, bool writeAddress, bool writeReferLicence, bool writeCustomPattern) : base(logFolder)
        {
            // logFolder goes to the base constructor and the four switches are copied here.
            // m_Result starts false and m_LastErrorApi empty, so a run that stops before reaching
            // any named stage reports failure without a step name. oldTask may be null; Execute
            // then always takes the network path.
            m_WriteAuthentication = writeAuthentication;
            m_WriteAddress = writeAddress;
            m_WriteReferLicence = writeReferLicence;
            m_WriteCustomPattern = writeCustomPattern;

            m_Result = false;
            m_LastErrorApi = "";
            m_oldTask = oldTask;
        }


        #region 実行Function

        /// <summary>
        /// 実行処理
        /// </summary>
        /// <remarks></remarks>
        /// 旧→BASE
        public override void Execute()
        {
            // Execute takes one of two paths. The local path runs m_oldTask and returns early with
            // m_Result true. The network path follows it, and it also runs when the local path
            // throws, because that exception is discarded. deviceLock records whether
            // EnterDeviceLock succeeded, so the cleanup releases only a lock this run actually
            // took.
            bool deviceLock = false;


            // Progress starts at 3 percent. Later steps lift it to at least 5, then 10, then add
            // even per-step increments, and finally lift it to at least 98.
            m_ProgressValue = 3;
            RaiseProgressEvent(m_ProgressValue);

            //旧側プラグインからの移行は旧が使えるDataObjectの場合のみ、そうでない場合はネットワークからの情報を使う
            if (m_oldTask != null)
            {
                //waseTaskはロードする時にはクランベリーの情報を持ってこないので、ドライ機器は登録したAbbrの情報がロードされない。
                //なので、SettingRegistration側のLoadConfigList,WriteConfigListを見て、ロードする情報を決めることにする。

                //ドライ機器の場合はアドレスは登録していい。
                if (m_oldTask.DeviceManagementInfo.LoadConfigList.get_ItemByFunction(CEnumDefine.EFunction.EFncAbr).DoLoad)
                {
                    // For the abbreviation, group abbreviation and program key functions, a
                    // load-list item already marked DoLoad is switched to the DoReplace option
                    // before the task runs. Items not marked for loading keep their option. Each
                    // get_ItemByFunction lookup is repeated, so the item is fetched twice per
                    // function.
                    m_oldTask.DeviceManagementInfo.LoadConfigList.get_ItemByFunction(CEnumDefine.EFunction.EFncAbr).LoadOption = CEnumDefine.ELoadOption.DoReplace;
                }
                if (m_oldTask.DeviceManagementInfo.LoadConfigList.get_ItemByFunction(CEnumDefine.EFunction.EFncGAbr).DoLoad)
                {
                    m_oldTask.DeviceManagementInfo.LoadConfigList.get_ItemByFunction(CEnumDefine.EFunction.EFncGAbr).LoadOption = CEnumDefine.ELoadOption.DoReplace;
                }

                if (m_oldTask.DeviceManagementInfo.LoadConfigList.get_ItemByFunction(CEnumDefine.EFunction.EFncPKey).DoLoad)
                {
                    m_oldTask.DeviceManagementInfo.LoadConfigList.get_ItemByFunction(CEnumDefine.EFunction.EFncPKey).LoadOption = CEnumDefine.ELoadOption.DoReplace;
                }

                try
                {
                    // Only a task set up for local file management runs here. In any other case
                    // control leaves this block and the network path below runs, even though a
                    // task was supplied.
                    if (m_oldTask.DeviceManagementInfo.IsLocalFileManagement)
                    {
                        // The handler is attached only while m_oldTask.Execute runs, so the task's
                        // progress reaches this object's listeners. The finally below detaches it
                        // whether the task succeeds or throws, so repeated runs do not stack
                        // handlers.
                        m_oldTask.NextProgress += OnNextProgressEvent;          // handle event

                        try
                        {
                            // 進捗表示は各メソッドで行う
                            m_oldTask.Execute();
                        }
                        catch (Exception ex)
                        {
                            // The rethrow happens after the finally detaches the handler. It then
                            // reaches the empty catch around the local path, which discards it,
                            // and execution continues into the network path.
                            throw;
                        }
                        finally
                        {
                            m_oldTask.NextProgress -= OnNextProgressEvent;          // stop handling the event
                        }

                        // Converts the task's device and its device data list into the target
                        // device using m_AppOption. The converter is not given a host address, so
                        // the host address is stamped on afterwards.
                        TargetDevice = CDataObjectConverter.ConvertDevice(m_oldTask.Device, m_oldTask.DeviceDataList, m_AppOption);
                        TargetDevice.HostAddress = m_HostAddress;

                        // The three comparisons use the non-short-circuit | operator, so all three
                        // are evaluated. If the simple authentication mode is SettingUpWebBrowser,
                        // SupplyingApplication or InternetFax, NW2AsDestinationSupported is turned
                        // off; otherwise it keeps its value.
                        if ((
                            m_oldTask.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode
                            == CAuthSetting.EAuthModeSimple.SettingUpWebBrowser) | 
                            (m_oldTask.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode
                            == CAuthSetting.EAuthModeSimple.SupplyingApplication) | 
                            (m_oldTask.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode
                            == CAuthSetting.EAuthModeSimple.InternetFax))
                        {
                            NW2AsDestinationSupported = false;
                        }

                        // The local path returns before the network adjustment chain, so the
                        // SysOID-based web browser and file transfer grants of UpdateForIcarus are
                        // applied here as well.
                        UpdateForIcarus();

                        //QA要望
                        //外部連携サーバを使用しない且つURL転送が不可能であるなら
                        //認証方式で、URL転送指定可にする
                        if (String.IsNullOrEmpty(m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.EnableURLDestination))
                        {
                            // A null or empty EnableURLDestination is taken as unset: URL
                            // destinations are then enabled and IsAuthActionForceToBasicDisplay is
                            // cleared. A non-empty value is kept as loaded.
                            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsEnableURLDestination = true;
                            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay = false;
                        }

                        //IT4.1で旧ロードして新規追加すると、ActiveDirectoryTicket.ReusableTimeがNothingになってエラーに。
                        if (String.IsNullOrEmpty(m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime))
                        {
                            // ReusableTime and ReusableTimeV2 are kept in step: whichever is null
                            // or empty is filled from the other. If both are empty, ReusableTime
                            // receives the empty V2 value and nothing else changes. If both are
                            // set, neither is touched.
                            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2;
                        }
                        else if (String.IsNullOrEmpty(m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2))
                        {
                            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2 = m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime;
                        }

                        // Marks the local load as successful and returns before the network path.
                        // No log file is opened in this method for this path.
                        m_Result = true;
                        return;
                    }
                }
                catch (Exception ex)
                {
                }
            }
            // Network path. Every failure below leaves m_Result false and names a stage in
            // m_LastErrorApi, through an explicit return or one of the catch blocks. An exception
            // that escapes all of them is discarded by the outermost catch.
            try
            {
                // The log file name is built from the host address and the Load tag before any
                // logger exists. An exception here is therefore not logged and ends in the
                // outermost catch.
                m_LogFileName = CLogUtility.GetLogfileName(HostAddress, "Load");

                try
                {
                    // Opens the log for this host. This try's finally closes it with a success or
                    // failure footer, so every return below still ends the log properly.
                    myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);

                    myLogger.LogHeader(GetMessageResource("BulkCopy"), m_Device.HostAddress, m_RegisteredMfpName);

                    // Each progress step is a floor, not an assignment: a value that is already
                    // higher is kept and re-raised.
                    if (m_ProgressValue < 5) m_ProgressValue = 5;
                    RaiseProgressEvent(m_ProgressValue);//進捗表示

                    // httpでコネクション確立
                    if (!GetOpenApiVersionByHttp())
                    {
                        // This return still passes through the outer finally, which writes the
                        // failure footer and closes the log. No login has happened yet, so Logout
                        // is not called.
                        m_LastErrorApi = "GetOpenApiVersionByHttp";
                        return;
                    }

                    if (m_ProgressValue < 10) m_ProgressValue = 10;
                    RaiseProgressEvent(m_ProgressValue);//進捗表示

                    // InitAppReq must succeed before Login is attempted. A false result ends the
                    // run with InitAppReq as the failing stage.
                    if (!InitAppReq())
                    {
                        m_LastErrorApi = "InitAppReq";
                        return;
                    }
                    // Everything from Login onward sits in this try. An exception thrown by Login
                    // itself, or escaping the unlock-and-logout cleanup below, is therefore
                    // recorded as a Login failure.
                    try
                    {
                        // ログイン
                        if (!Login())
                        {
                            // A refused login returns before the inner try, so neither the lock
                            // release nor Logout runs for it.
                            m_LastErrorApi = "Login";
                            return;
                        }

                        // From here on the device session is open. This try's finally always
                        // attempts the lock release and Logout, whether the fetch succeeds,
                        // returns early or throws.
                        try
                        {
                            //S社案件の不具合の為setting開始よりも上に移動
                            m_bIsVLANSupportByRequest = GetDeviceInfoDetail_SupportVLAN();
                            // The VLAN support query runs before any plan is built. When
                            // IsOverVersionCommon(51, 1) holds, the device is locked and the
                            // package plan is used. Otherwise the per-item plan is built from
                            // GetCommonData plus the plain or VLAN authentication and address
                            // lists.
                            if (IsOverVersionCommon(51, 1))
                            {
                                //I社ZS7で圧縮すると重いのでデバイスロック。
                                if (!EnterDeviceLock())
                                {
                                    // If the lock cannot be taken, the run stops before anything
                                    // is queued. deviceLock stays false, so the cleanup skips the
                                    // release, but Logout still runs.
                                    m_LastErrorApi = "DeviceLock";
                                    return;
                                }
                                deviceLock = true;
                                // When VLANDeviceSource is set on this branch, no builder is
                                // called. On a fresh instance the loop below then has nothing to
                                // dispatch, and the run goes straight to post-processing.
                                if (!VLANDeviceSource)
                                {
                                    GetDataByPacket();
                                }
                            }
                            else
                            {
                                // 共通情報の取得を行う
                                GetCommonData();

                                // 認証(ユーザ認証、トラック認証)アドレス(アドレス帳)情報の取得を行う
                                if (!VLANDeviceSource)
                                {
                                    GetAuthAndAddressData();
                                }
                                else
                                {
                                    GetAuthAndAddressDataVLAN();
                                }
                            }

                            // The plan is executed by reflection on the runtime type. Each name is
                            // looked up as a public method and invoked on this instance, so no
                            // dispatch code has to change when a fetch method is added, only its
                            // name in a builder.
                            Type type = this.GetType();
                            MethodInfo method = null;
                            object obj = null;
                            bool isResult = false;

                            //設定データ開始
                            if (string.IsNullOrEmpty(m_Device.SysObjectId))
                            {
                                // When the device object has no SysObjectId yet, it is filled from
                                // m_SysOID before the fetch steps run. The same fallback runs
                                // again after the fetch.
                                m_Device.SysObjectId = m_SysOID;
                            }

                            // 設定データの一括抽出の情報を設定取得する。
                            double perStep = (98 - m_ProgressValue) / m_appNameList.Count;
                            // perStep spreads the remaining progress up to 98 evenly over the
                            // queued names. For example, at 10 percent with 22 names each step
                            // adds (98 - 10) / 22 = 4. The value is raised before each call, so
                            // the last step reports 98. With an empty plan the loop body never
                            // runs.
                            for (int i = 0, loopTo = m_appNameList.Count - 1; i <= loopTo; i++)
                            {
                                m_ProgressValue += perStep;
                                RaiseProgressEvent(m_ProgressValue);//進捗表示

                                m_CurrentApiName = m_appNameList[i];

                                // A name with no matching public method is skipped without error,
                                // so that fetch simply does not happen and the run continues with
                                // the next name.
                                method = type.GetMethod(m_CurrentApiName);
                                if (method != null)
                                {
                                    // Invoke passes no arguments, so a queued method that takes
                                    // parameters throws. So does a name with several public
                                    // overloads, because GetMethod cannot pick one. Either
                                    // exception reaches the catch below and is attributed to that
                                    // name.
                                    obj = method.Invoke(this, null);
                                    // A non-null result is converted with Convert.ToBoolean. A
                                    // null result, such as from a void method, leaves isResult at
                                    // its previous value, which is false before the first
                                    // successful step and true after one.
                                    if (obj != null)
                                    {
                                        isResult = Convert.ToBoolean(obj);
                                    }
                                    // The first step that reports false stops the plan: later
                                    // names are not invoked and the failing name is recorded. The
                                    // return still runs the unlock-and-Logout cleanup and the
                                    // failure footer.
                                    if (!isResult)
                                    {
                                        m_LastErrorApi = m_CurrentApiName;
                                        return;
                                    }
                                }
                            }
                            // Authentication post-processing runs only when authentication was
                            // requested, in this order: card data is fetched first, then the
                            // AuthType/TrackType reset and the model-specific rewrites, then the
                            // fixed update chain. deleteExternalLoginUser runs last, after the
                            // chain has already modified the users it removes.
                            if (m_WriteAuthentication)
                            {
                                // Card-based user data is fetched here only when
                                // IsOverVersionCommon(51, 2) is false. When it holds, the package
                                // plan queues GetDataByPackage_UserAuthDataSelect instead. The
                                // results of these calls are ignored, so a fetch that reports
                                // failure here does not stop the run.
                                if (!IsOverVersionCommon(51, 2))
                                {
                                    if (!VLANDeviceSource)
                                    {
                                        // With multiple card types selectable and the device not
                                        // in PKI mode, data is fetched once per enabled card type
                                        // if the device lists AppReqGetPackageUserAuthData, and
                                        // otherwise with one GetUserAuthData call. In PKI mode
                                        // nothing is fetched. Without multiple card types, the
                                        // select data and then its card-type-2 counterpart are
                                        // fetched.
                                        if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable)
                                        {
                                            if (!IsPKIModeDev())
                                            {
                                                // 5R上搭載機種（IC4）判定 マルチカードタイプ認証機
                                                if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
                                                {
                                                    // One fetch per entry of EnableCardTypeList, each
                                                    // passing that entry's card type. An empty list
                                                    // fetches nothing.
                                                    foreach (CEnableCardType cardReaderType in m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
                                                    {
                                                        // 認証データ情報を設定取得する(マルチカードタイプ型)
                                                        GetPackageUserAuthDataForMultipleCards(cardReaderType.CardType);
                                                    }
                                                }
                                                else
                                                {
                                                    GetUserAuthData();
                                                }
                                            }
                                        }
                                        else
                                        {
                                            GetUserAuthDataSelect();
                                            GetUserAuthDataSelectForCardType2();
                                        }
                                    }
                                    else
                                    {
                                        // Mirrors the branch above with the VLAN form of each
                                        // fetch, chosen when VLANDeviceSource is set.
                                        if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable)
                                        {
                                            if (!IsPKIModeDev())
                                            {
                                                // 5R上搭載機種（IC4）判定 マルチカードタイプ認証機
                                                if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
                                                {
                                                    foreach (CEnableCardType cardReaderType in m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
                                                    {
                                                        // 認証データ情報を設定取得する(マルチカードタイプ型)
                                                        GetPackageUserAuthDataForMultipleCardsVLAN(cardReaderType.CardType);
                                                    }
                                                }
                                                else
                                                {
                                                    GetUserAuthDataVLAN();
                                                }
                                            }
                                        }
                                        else
                                        {
                                            GetUserAuthDataSelectVLAN();
                                            GetUserAuthDataSelectForCardType2VLAN();
                                        }
                                    }
                                }

                                // When IsOverVersionCommon(51, 1) holds and isSupportBox reports
                                // no box support, both the authentication type and the track type
                                // are forced to None.
                                if (IsOverVersionCommon(51, 1) && !isSupportBox())
                                {
                                    //なければ、認証方式は「設定なし」な感じしか書いてないので、設定なしにしてしまう。
                                    m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "None";
                                    //なければ、トラック方式は「無効」な感じしか書いてないので、設定なしにしてしまう。
                                    m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType = "None";
                                }

                                // The CitrineS and CitrineSAIO rewrites apply only when
                                // IsOverVersionCommon(51, 1) holds and SysOID matches the model.
                                // Otherwise, when IsOverVersionCommon(5, 0) holds, every user and
                                // track is switched to the three-way function-limit form.
                                if (IsOverVersionCommon(51, 1))
                                {
                                    if (IsCitrineS(SysOID))
                                    {
                                        updateForCitrineS();
                                    }
                                    if (IsCitrineSAIO(SysOID))
                                    {
                                        updateForCitrineSAIO();
                                    }
                                }
                                //ファンクション制限のheaderを表示したい。
                                else if (IsOverVersionCommon(5, 0))
                                {
                                    // SetFunctionlimitType is applied to the whole collection, and
                                    // then each entry is flagged individually. This is done for
                                    // users and tracks alike, and entries are not filtered by
                                    // IsExist here.
                                    m_Device.DeviceDataB02.Authentication.UserCollection.SetFunctionlimitType(true);
                                    for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
                                    {
                                        m_Device.DeviceDataB02.Authentication.UserCollection[i].ThreeWayFunctionSetting = true;
                                    }

                                    m_Device.DeviceDataB02.Authentication.TrackCollection.SetFunctionlimitType(true);
                                    for (int i = 0, loopTo1 = m_Device.DeviceDataB02.Authentication.TrackCollection.Count - 1; i <= loopTo1; i++)
                                    {
                                        m_Device.DeviceDataB02.Authentication.TrackCollection[i].ThreeWayFunctionSetting = true;
                                    }
                                }

                                // The two Zeus5 rewrites are checked independently, so an OID
                                // matching both would get the first and then the second. Their
                                // boolean results are ignored.
                                if (IsZeus5_1st(SysOID))
                                {
                                    updateForZeus5_1st();
                                }
                                if (IsZeus5_2nd(SysOID))
                                {
                                    updateForZeus5_2nd();
                                }
                                // This chain runs unconditionally in this order, and each method
                                // checks its own version window or SysOID. A later method can
                                // overwrite what an earlier one set: UpdateForFileUploadDownload
                                // grants file transfer only where the web browser is on, and
                                // UpdateForIcarus then grants browser and transfer outright on
                                // matching devices. Return values are discarded.
                                updateReferLicenseforAuth();
                                updateForMonochrome();
                                UpdateCardTypeForMnvZeus5th();
                                UpdateForPsdnPh10();
                                UpdateForFileUploadDownload();
                                UpdateForZeusS();
                                UpdateForHeliosL();
                                UpdateForMinervsSBK();
                                UpdateForZeusSZX0();
                                UpdateForIcarus();
                                UpdateForIT5_4_0();

                                // Runs after the whole chain and removes server-linked users, but
                                // only when the authentication type is DeviceAndServer.
                                deleteExternalLoginUser();

                            }
                            // Address reference licences are converted only when address data was
                            // requested. The conversion itself still returns early when
                            // m_WriteReferLicence is true.
                            if (m_WriteAddress)
                            {
                                updateReferLicense();
                            }

                            // When IsOverVersionCommon(5, 0) holds but (51, 1) does not, the whole
                            // authentication block is marked three-way. In that window, if (5, 2)
                            // does not hold and the auth data type is ExtraCardType_spn, the Ssfc
                            // card attribute is also marked unsupported. This step runs even when
                            // authentication was not requested.
                            if (IsOverVersionCommon(5, 0) && !IsOverVersionCommon(51, 1))
                            {
                                m_Device.DeviceDataB02.Authentication.ThreeWayFunctionSetting = true;

                                if (!IsOverVersionCommon(5, 2) && m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType.Equals(CAuthDeviceSetting.AuthDataTypeEnum.ExtraCardType_spn))
                                {
                                    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.IsSupported = false;
                                }
                            }

                            if (string.IsNullOrEmpty(m_Device.SysObjectId))
                            {
                                m_Device.SysObjectId = m_SysOID;
                            }

                            // The monochrome flag is recomputed on every completed fetch from the
                            // API version and the device's mono flag, and is written in both
                            // directions. A true value left from earlier data is therefore
                            // cleared.
                            if (CVersionConvertUtility.IsMonochrome(m_OapVersion, m_Device.IsZusMnrvMonoMachine))
                            {
                                m_Device.DeviceDataB02.SourceDeviceIsMonochrome = true;
                            }
                            else
                            {
                                m_Device.DeviceDataB02.SourceDeviceIsMonochrome = false;
                            }

                            //設定データ終わり

                            if (m_ProgressValue < 98) m_ProgressValue = 98;
                            // Reaching this point means every queued step succeeded and
                            // post-processing did not throw. Only then is m_Result set.
                            RaiseProgressEvent(m_ProgressValue);//進捗表示

                            m_Result = true;


                        }
                            //'102への対応 ログアウト失敗してもデータをとり直し
                            catch (Exception ex)
                            {
                                // Any exception from the fetch or post-processing gets an error
                                // code, goes to the custom exception handler and is logged with
                                // that code. It is attributed to m_CurrentApiName, which after the
                                // loop still holds the last dispatched name, even when the
                                // exception came from post-processing.
                                string errCode = CErrorUtility.GetErrorCode("CBulkCopyLoad");
                                string errMessage = "Error:" + errCode + " " + ex.Message;

                                CExceptionUtility.SetCustomExceptionHandler
                                    ("CBulkCopyLoad", ex, new string[] { errCode});

                                if (myLogger != null)
                                {
                                    myLogger.LogMessage(errMessage);
                                }
                                m_LastErrorApi = m_CurrentApiName;
                            }
                            finally
                            {
                                try
                                {
                                    // The lock is released before Logout. A failed release is
                                    // logged as FailedToUnlock and does not prevent Logout, which
                                    // sits in the nested finally.
                                    if (deviceLock)
                                    {
                                        ExitDeviceLock();       // デバイスロック解除(ログアウト前に)
                                    }
                                }
                                catch (Exception ex)
                                {
                                    CExceptionUtility.SetCustomExceptionHandler("CBulkCopyLoad", ex);
                                    if (myLogger != null) myLogger.LogMessage(GetMessageResource("FailedToUnlock"));
                                }
                                catch
                                {
                                    if (myLogger != null) myLogger.LogMessage(GetMessageResource("FailedToUnlock"));
                                }
                                finally
                                {
                                    // Logout runs after every successful login, however the fetch
                                    // ended. If Logout throws, the catch below records Login as
                                    // the failing stage, replacing any step name, while m_Result
                                    // stays true if the fetch had already completed.
                                    Logout();
                                    //失敗してもログアウトはさせる。
                                }
                            }
                    }
                        catch (Exception ex)
                        {
                            // Handles exceptions from Login and from the cleanup above. Unlike the
                            // fetch catch, the logged message carries only the exception text, not
                            // the error code.
                            string errCode = CErrorUtility.GetErrorCode("CBulkCopyLoad");
                        string errMessage = "Error:" + ex.Message;
                        CExceptionUtility.SetCustomExceptionHandler
                            ("CBulkCopyLoad", ex, new string[] { errCode});

                            if (myLogger != null)
                            {
                                myLogger.LogMessage(errMessage);
                            }
                            m_LastErrorApi = "Login";
                        }

                }
                catch (Exception ex)
                {
                    // Catches exceptions from logger setup, the header, the HTTP version query and
                    // InitAppReq, and attributes all of them to InitAppReq.
                    string errCode = CErrorUtility.GetErrorCode("CBulkCopyLoad");
                    string errMessage = "Error:" + ex.Message;
                    CExceptionUtility.SetCustomExceptionHandler ("CBulkCopyLoad", ex, new string[] { errCode});

                    if (myLogger != null)
                    {
                        myLogger.LogMessage(errMessage);
                    }
                    m_LastErrorApi = "InitAppReq";
                }
                finally
                {
                    // The footer is chosen from m_Result at this moment, so explicit returns and
                    // caught exceptions both end the log with the failure message. An exception
                    // while writing or closing the log goes only to the exception handler and does
                    // not change the result.
                    if (myLogger != null)
                    {
                        try
                        {
                            if (m_Result)
                            {
                                myLogger.LogFooter(m_SuccessMessage);
                            }
                            else
                            {
                                myLogger.LogFooter(m_FailureMessage);
                            }

                            myLogger.Close();
                        }
                        catch (Exception ex)
                        {
                            CExceptionUtility.SetCustomExceptionHandler("CBulkCopyLoad", ex);
                        }
                    }
                }
            }
            catch (Exception ex)
            {
            }
        }

        /// <summary>
        /// Forwards each percentage from the running task unchanged to this object's progress
        /// event. It is subscribed only around m_oldTask.Execute and does not update
        /// m_ProgressValue.
        /// </summary>
        private void OnNextProgressEvent(double percent)
        {
            // 旧側のDeviceManagement.ViewからのprogressイベントがあったらDeviceHelperから、そこからConnectorからprogressイベントを呼ぶ
            RaiseProgressEvent(percent);
        }

        #endregion

        #region Privateメソッド

        /// <summary>
        /// Removes every user that carries a server name, but only when the authentication type is
        /// DeviceAndServer; other types leave the collection untouched. The loop runs from the last
        /// index down because RemoveAt shifts later entries forward. Removing index 2 of four users
        /// moves index 3 into slot 2, which a forward loop would skip; a backward loop has already
        /// visited it.
        /// </summary>
        private void deleteExternalLoginUser()
        {
            //外部連携時
            if (m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndServer")
            {
                //あえて逆順にする。一見、順番に消していけば良いと思われがちだが、消そうとしているデータが途中にあったら、前詰めにして飛ばしてしまうから
                for (int i = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i >= 0; i += -1)
                {
                    //外部連携方式の場合、外部連携方式の情報を持たないはずなので、持っているかボリュームに残っていなかったときのみ書き込みたい。
                    if (!string.IsNullOrEmpty(m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.ServerName))
                    {
                        m_Device.DeviceDataB02.Authentication.UserCollection.RemoveAt(i);
                    }
                }
            }
        }

        /// <summary>
        /// 認証(ユーザ認証、トラック認証)アドレス(アドレス帳)情報を設定取得するメソッド
        /// </summary>
        /// <returns></returns>
        private void GetDataByPacket()
        {
            // 200で作ったすべてのPackageAPIを使っているので、バージョンチェックは不要              

            // 5.2でバージョンアップがあったAPIのリスト
            m_appNameList.Add("GetDataByPackage_DeviceInfo");                   // デバイス情報を設定取得する
            // GetDataByPacket builds the package plan, used when IsOverVersionCommon(51, 1) holds
            // and the source is not VLAN. Device info, log status, reference licence settings and
            // authentication capability are always queued. Authentication packages follow only
            // with m_WriteAuthentication, plus the device-setting and user-select packages when
            // IsOverVersionCommon(51, 2) holds. Address packages follow only with m_WriteAddress.
            // Append order is execution order.
            m_appNameList.Add("GetDataByPackage_LogStatus");                    // ログステータスの情報を設定取得する
            m_appNameList.Add("GetDataByPackage_ReferLicenceSetting");          // 参照権限設定情報を設定取得する

            m_appNameList.Add("GetAuthCapability");                          // 認証機能能力情報を設定取得する

            if (m_WriteAuthentication)
            {
                m_appNameList.Add("GetDataByPackage_AuthenticationSetting");        // 認証側設定情報を設定取得する
                m_appNameList.Add("GetDataByPackage_UserAuth");                     // ユーザ側設定情報を設定取得する
                m_appNameList.Add("GetDataByPackage_Track");                        // トラック側設定情報を設定取得する
                //方式が変わった対応
                if (IsOverVersionCommon(51,2))
                {
                    m_appNameList.Add("GetDataByPackage_AuthDevieSetting");             //認証機能設定情報を設定取得する
                    m_appNameList.Add("GetDataByPackage_UserAuthDataSelect");
                }

            }
            if (m_WriteAddress)
            {
                m_appNameList.Add("GetDataByPackage_ScanSetting");                  // スキャン設定情報を設定取得する
                m_appNameList.Add("GetDataByPackage_AddressConfiguration");         // アドレスの詳細情報を設定取得する
                m_appNameList.Add("GetDataByPackage_ProgramKeyConfiguration");      // プログラムキーの詳細情報を設定取得する

                m_appNameList.Add("GetDataByPackage_Abbr");                         // 短縮情報を設定取得する
                m_appNameList.Add("GetDataByPackage_GroupAbbr");                    // グループ短縮情報を設定取得する
                m_appNameList.Add("GetDataByPackage_ProgramKey");                   // プログラムキー情報を設定取得する

                m_appNameList.Add("GetDataByPackage_AbbrSmime");                    // S/MIME対応短縮情報を設定取得する
                m_appNameList.Add("GetDataByPackage_ProgramSmime");                 // S/MIME対応プログラムキー情報を設定取得する
            }
        }
        /// <summary>
        /// 共通情報を設定取得するメソッド
        /// </summary>
        /// <returns></returns>
        private void GetCommonData()
        {
            // GetCommonData queues the common fetches of the per-item plan ahead of the entries
            // added by GetAuthAndAddressData or its VLAN form. The three authentication capability
            // and setting fetches are queued in plain or VLAN form according to VLANDeviceSource.
            // The system connection, reference licence and panel pattern fetches close the list.
            m_appNameList.Add("GetSupportMessage");                         // サポートメッセージ情報を設定取得する
            m_appNameList.Add("GetLogStatus");                              // ログステータスの情報を設定取得する
            m_appNameList.Add("GetDeviceInfo_SupportFunction");             // 基本機能の情報を設定取得する
            m_appNameList.Add("GetDeviceInfo_Option");                      // 拡張機能情報を設定取得する
            m_appNameList.Add("GetDeviceInfoDetail_Sensor");                // カラーセンサの情報を設定取得する
            m_appNameList.Add("GetDeviceInfoDetail_MarketArea");            // 仕向地域情報を設定取得する
            m_appNameList.Add("GetDevicePermanentSetting_Security");        // セキュリティ設定情報を設定取得する

            if (!VLANDeviceSource)
            {                                                                           // VLAN対応可否の情報に依存するため
                m_appNameList.Add("GetAuthCapability");                             // 認証機能能力情報を設定取得する
                m_appNameList.Add("GetDevicePermanentSetting_Authentication");      // 認証機能設定情報を設定取得する
                m_appNameList.Add("GetDevicePermanentSetting_AuthDevice");      // 認証機能設定情報を設定取得する
            }
            else
            {
                m_appNameList.Add("GetAuthCapabilityVLAN");                              // 認証機能能力情報を設定取得する
                m_appNameList.Add("GetDevicePermanentSetting_AuthenticationVLAN");       // 認証機能設定情報を設定取得する
                m_appNameList.Add("GetDevicePermanentSetting_AuthDeviceVLAN");           // 認証機能設定情報を設定取得する

            }

            // m_OapVersion is cast to the SDK Version type to read Major and Minor. GetUserBoxList
            // is left out only when Major is exactly 5 and Minor exactly 211; any other pair, such
            // as 5.210 or 5.212, queues it.
            if (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major != 5 || ((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Minor != 211)
            {
                m_appNameList.Add("GetUserBoxList");                                // BOX一覧情報を設定取得する
            }
            m_appNameList.Add("GetDeviceInfoDetail_SystemConnection");      // システム連携情報を設定取得する
            m_appNameList.Add("GetDevicePermanentSetting_ReferLicence");    // 参照権限設定情報を設定取得する
            m_appNameList.Add("GetPanelPatternSetting");                    // パネルデザインを取得する
        }

        /// <summary>
        /// Queues the user, track and public-user authentication fetches when authentication is
        /// requested. Then, when addresses are requested, it queues the address and program-key
        /// configuration fetches, the abbreviation, group and program key fetches, and their S/MIME
        /// variants. Either group may add nothing.
        /// </summary>
        private void GetAuthAndAddressData()
        {
            // 認証(ユーザ認証、トラック認証)情報を設定取得する
            if (m_WriteAuthentication)
            {
                m_appNameList.Add("GetUserAuthSetting");        // ユーザ認証情報を設定取得する
                m_appNameList.Add("GetTrackSetting");           // トラック認証情報を設定取得する
                m_appNameList.Add("GetPublicUserAuthSetting");  // パブリックユーザ情報を設定取得する
            }

            // アドレス(アドレス帳)情報を設定取得する
            if (m_WriteAddress)
            {
                m_appNameList.Add("GetAbbrConfiguration");              // アドレスの詳細情報を設定取得する
                m_appNameList.Add("GetProgramKeyConfiguration");        // プログラムキーの詳細情報を設定取得する

                m_appNameList.Add("GetAbbr");                           // グループ以外の短縮情報を設定取得する
                m_appNameList.Add("GetGroupAbbr");                      // グループ短縮情報を設定取得する
                m_appNameList.Add("GetProgramKey");                     // プログラムキー情報を設定取得する

                m_appNameList.Add("GetAbbrSmime");                      // S/MIME対応短縮情報を設定取得する
                m_appNameList.Add("GetProgramKeySmime");                // S/MIME対応プログラムキー情報を設定取得する
            }
        }

        /// <summary>
        /// VLAN counterpart of GetAuthAndAddressData. It queues no track fetch, and its two
        /// configuration fetches use the same names as the plain builder, while the entry fetches
        /// use their VLAN variants.
        /// </summary>
        private void GetAuthAndAddressDataVLAN()
        {
            // 認証(ユーザ認証、トラック認証)情報を設定取得する
            if (m_WriteAuthentication)
            {
                m_appNameList.Add("GetUserAuthSettingVLAN");        // ユーザ認証情報を設定取得する
                m_appNameList.Add("GetPublicUserAuthSettingVLAN");  // パブリックユーザ情報を設定取得する
            }

            // アドレス(アドレス帳)情報を設定取得する
            if (m_WriteAddress)
            {
                m_appNameList.Add("GetAbbrConfiguration");              // アドレスの詳細情報を設定取得する
                m_appNameList.Add("GetProgramKeyConfiguration");        // プログラムキーの詳細情報を設定取得する

                m_appNameList.Add("GetAbbrVLAN");                           // グループ以外の短縮情報を設定取得する
                m_appNameList.Add("GetGroupAbbrVLAN");                      // グループ短縮情報を設定取得する
                m_appNameList.Add("GetProgramKeyVLAN");                     // プログラムキー情報を設定取得する

                m_appNameList.Add("GetAbbrSmimeVLAN");                      // S/MIME対応短縮情報を設定取得する
                m_appNameList.Add("GetProgramKeySmimeVLAN");                // S/MIME対応プログラムキー情報を設定取得する
            }
        }

        /// <summary>
        /// Flattens each user's group-based reference licence into a single level, using the
        /// device's group table, which maps group number to permitted level. It does nothing when
        /// m_WriteReferLicence is true, when the device has no reference licence setting, or when
        /// the group list is empty; in those cases users keep their group references.
        /// </summary>
        private void updateReferLicenseforAuth()
        {

            if (m_WriteReferLicence)
            {
                return;
            }

            if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting == null)
            {
                return;
            }

            if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Count == 0)
            {
                return;
            }

            // If the device list repeats a group number, the level of the last such entry wins,
            // because the indexer overwrites.
            Hashtable groupList = new Hashtable();
            foreach (CReferLicenceGroup obj in m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList)
            {
                groupList[obj.ReferGroupNo] = obj.ReferPossibleLevel;
            }

            // count encodes how the user was configured: 2 for level only, 1 for group only, 3 for
            // both, 0 for neither. foundLevel and maxPoss are reset per user, so levels never
            // carry over between users.
            foreach (CUserInfo obj in m_Device.DeviceDataB02.Authentication.UserCollection)
            {
                //レベルとグループをそれぞれ数える
                int count = 0;
                int foundLevel = 0;
                int maxPoss = 0;
                if (obj.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel)
                {
                    count = 2;
                }
                if (obj.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup)
                {
                    count++;
                }

                // Group referencing is disabled for every user whatever count is, so after this
                // method no user refers by group, including level-only and unconfigured users.
                obj.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup = false;

                // Only enabled group entries are examined, and each is disabled as it is read.
                // Example: with table {1: 3, 2: 5} and a user with groups 1 and 2 enabled, maxPoss
                // ends at 5. An enabled group 9 that is not in the table is disabled but leaves
                // maxPoss unchanged.
                for (int i = obj.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count - 1, loopTo = 0; i >= loopTo; i += -1)
                {
                    if (obj.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].IsEnable)
                    {
                        obj.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].IsEnable = false;

                        if (groupList.Contains(obj.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].ReferGroupNo))
                        {
                            foundLevel = Convert.ToInt32(groupList[obj.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].ReferGroupNo]);
                            if (maxPoss < foundLevel)
                            {
                                maxPoss = foundLevel;
                            }
                        }
                    }
                }

                // A group-only user gets level referencing turned on at maxPoss: "5" in the
                // example above, or "0" when none of their groups was in the table. A user with
                // both keeps the higher of their numeric level and maxPoss, so level "7" stays "7"
                // and level "2" becomes "5". A non-numeric level is replaced by maxPoss.
                // Level-only and unconfigured users keep their level.
                if (count == 1)
                {
                    //グループで設定されていたら
                    obj.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel = true;
                    obj.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(maxPoss);

                }
                else if (count == 3)
                {
                    //レベルとグループで設定されていたら
                    //レベルの高い方につけかえる
                    if (IsNumeric(obj.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel))
                    {
                        foundLevel = Convert.ToInt32(obj.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel);
                        if (maxPoss < foundLevel)
                        {
                            maxPoss = foundLevel;
                        }
                    }

                    obj.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(maxPoss);

                }
                //countが0の場合、そのままにしておく。
            }
        }

        /// <summary>
        /// When the device reports no color sensor, every user and track gets color print,
        /// black-and-white print and color send turned on. With a color sensor nothing changes. The
        /// checks before each assignment only skip values that are already true, so the outcome is
        /// the same as setting them directly.
        /// </summary>
        private void updateForMonochrome()
        {
            //モノクロ機にカラーが入ってきた時対応（そもそも新デバイスでモノクロモデルはない。どっちのアプリを使っていたか知るため、モノクロをKBPに入れ続けるのはあってもいい）

            //カラーセンサがなければ、カラー送信復活対応
            //カラーセンサなければ、先にアドレスの健全化があるので、そこでCustomがカラーを弾いているのを前提で
            if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.Sensor.IsColor)
            {
                foreach (CUserInfo obj in m_Device.DeviceDataB02.Authentication.UserCollection)
                {
                    if (!obj.AuthUserSetting.ColorPrint.IsPrint)
                    {
                        obj.AuthUserSetting.ColorPrint.IsPrint = true;
                    }
                    if (!obj.AuthUserSetting.BwPrint.IsPrint)
                    {
                        obj.AuthUserSetting.BwPrint.IsPrint = true;
                    }
                    if (!obj.AuthUserSetting.ColorSend.IsSend)
                    {
                        obj.AuthUserSetting.ColorSend.IsSend = true;
                    }
                }
                foreach (CTrackInfo obj in m_Device.DeviceDataB02.Authentication.TrackCollection)
                {
                    if (!obj.TrackSetting.ColorPrint.IsPrint)
                    {
                        obj.TrackSetting.ColorPrint.IsPrint = true;
                    }
                    if (!obj.TrackSetting.BwPrint.IsPrint)
                    {
                        obj.TrackSetting.BwPrint.IsPrint = true;
                    }
                    if (!obj.TrackSetting.ColorSend.IsSend)
                    {
                        obj.TrackSetting.ColorSend.IsSend = true;
                    }
                }
            }
        }

        /// <summary>
        /// Applies the same flattening to abbreviations, group abbreviations and program keys. An
        /// entry using "Group" whose group number is in the device table takes that group's level
        /// as ReferPossibleLevel and switches to "Level"; with table {4: 2}, a group-4 entry
        /// becomes level "2". Entries whose group is not in the table stay on "Group", and the same
        /// three early exits apply.
        /// </summary>
        private void updateReferLicense()
        {
            if (m_WriteReferLicence)
            {
                return;
            }

            if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting == null)
            {
                return;
            }

            if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Count == 0)
            {
                return;
            }

            Hashtable groupList = new Hashtable();
            foreach (CReferLicenceGroup obj in m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList)
            {
                groupList[obj.ReferGroupNo] = obj.ReferPossibleLevel;
            }

            foreach (CAbbr obj in m_Device.DeviceDataB02.Address.AbbrCollection)
            {
                if ("Group".Equals(obj.ReferLicence.UseReferLicence) && groupList.Contains(obj.ReferLicence.ReferGroupNo))
                {
                    obj.ReferLicence.ReferPossibleLevel = Convert.ToString(groupList[obj.ReferLicence.ReferGroupNo]);
                    obj.ReferLicence.UseReferLicence = "Level";
                }
            }

            foreach (CGroupAbbr obj in m_Device.DeviceDataB02.Address.GroupAbbrCollection)
            {
                if ("Group".Equals(obj.ReferLicence.UseReferLicence) && groupList.Contains(obj.ReferLicence.ReferGroupNo))
                {
                    obj.ReferLicence.ReferPossibleLevel = Convert.ToString(groupList[obj.ReferLicence.ReferGroupNo]);
                    obj.ReferLicence.UseReferLicence = "Level";
                }
            }

            foreach (CProgramKey obj in m_Device.DeviceDataB02.Address.ProgramKeyCollection)
            {
                if ("Group".Equals(obj.ReferLicence.UseReferLicence) && groupList.Contains(obj.ReferLicence.ReferGroupNo))
                {
                    obj.ReferLicence.ReferPossibleLevel = Convert.ToString(groupList[obj.ReferLicence.ReferGroupNo]);
                    obj.ReferLicence.UseReferLicence = "Level";
                }
            }
        }

        /// <summary>
        /// Applied when SysOID matches the second Zeus5 check. It sets AuthAndPrintAction to
        /// Single, removes print counter limits and opens function limits for each existing user
        /// and track, and for the public user when public user mode is on. A fax send restriction
        /// of BlackOnly is widened to All with fax send re-enabled, and the limit action becomes
        /// Passing. Execute ignores the false result.
        /// </summary>
        private bool updateForZeus5_2nd()
        {
            //認証の単票
            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.AuthAndPrintAction = "Single";
            for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
            {
                // Only entries whose IsExist() is true are changed; other slots keep their values.
                // Each limit flag is cleared together with its Limit text, so no leftover count
                // remains.
                if (m_Device.DeviceDataB02.Authentication.UserCollection[i].IsExist())
                {
                    //ユーザー認証にカウンター制限をかけない
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.BwPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.BwPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.ColorPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.ColorPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.TotalPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.TotalPrint.Limit = "";

                    //ユーザー認証にファンクションをかける
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnablePrintSend = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableScanToUsb = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableAddressManualInput = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableAuthDevice = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableUsbRead = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableMobilePrint = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableWebBrowser = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableBox = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnablePrintSend2 = "All";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableScanToUsb = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableAddressManualInput = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableAuthDevice = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableUsbRead = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableMobilePrint = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableWebBrowser = "On";

                    //大将はモノクロがあるので、戻した
                    if (m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableFaxSend2 == "BlackOnly")
                    {
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFaxSend = true;
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableFaxSend2 = "All";
                    }

                }
            }
            // Tracks lose their counter limits but gain only the print-send function, not the full
            // set given to users, plus the same BlackOnly fax widening.
            for (int i = 0, loopTo1 = m_Device.DeviceDataB02.Authentication.TrackCollection.Count - 1; i <= loopTo1; i++)
            {
                if (m_Device.DeviceDataB02.Authentication.TrackCollection[i].IsExist())
                {
                    //ユーザー認証にカウンター制限をかけない
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.BwPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.BwPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.ColorPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.ColorPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.TotalPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.TotalPrint.Limit = "";

                    //ユーザー認証にファンクションをかける
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.FunctionLimit.IsEnablePrintSend = true;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.FunctionLimit.EnablePrintSend2 = "All";

                    //大将はモノクロがあるので、戻した
                    if (m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.FunctionLimit.EnableFaxSend2 == "BlackOnly")
                    {
                        m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.FunctionLimit.IsEnableFaxSend = true;
                        m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.FunctionLimit.EnableFaxSend2 = "All";
                    }
                }
            }

            // The public user is adjusted only when public user mode is on, with the same function
            // set as users.
            if (m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser)
            {
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnablePrintSend = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableScanToUsb = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableAddressManualInput = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableAuthDevice = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableUsbRead = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableMobilePrint = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableWebBrowser = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableBox = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrintSend2 = "All";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScanToUsb = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAuthDevice = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableUsbRead = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableMobilePrint = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableWebBrowser = "On";

                //大将はモノクロがあるので、戻した
                if (m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend2 == "BlackOnly")
                {
                    m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableFaxSend = true;
                    m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend2 = "All";
                }

            }
            m_Device.DeviceDataB02.Authentication.AuthSetting.CommonMode.LimitAction = "Passing";
            //ログアウトの表示設定は触らない。大将→魂は、自分で追加する新方式優先の考えだから。

            return false;
        }

        /// <summary>
        /// Same as updateForZeus5_2nd, except that fax send restrictions and the limit action are
        /// left untouched.
        /// </summary>
        private bool updateForZeus5_1st()
        {
            //認証の単票
            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.AuthAndPrintAction = "Single";
            for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
            {
                if (m_Device.DeviceDataB02.Authentication.UserCollection[i].IsExist())
                {
                    //ユーザー認証にカウンター制限をかけない
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.BwPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.BwPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.ColorPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.ColorPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.TotalPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.TotalPrint.Limit = "";

                    //ユーザー認証にファンクションをかける
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnablePrintSend = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableScanToUsb = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableAddressManualInput = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableAuthDevice = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableUsbRead = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableMobilePrint = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableWebBrowser = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableBox = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnablePrintSend2 = "All";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableScanToUsb = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableAddressManualInput = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableAuthDevice = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableUsbRead = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableMobilePrint = "On";
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableWebBrowser = "On";

                }
            }
            for (int i = 0, loopTo1 = m_Device.DeviceDataB02.Authentication.TrackCollection.Count - 1; i <= loopTo1; i++)
            {
                if (m_Device.DeviceDataB02.Authentication.TrackCollection[i].IsExist())
                {
                    //ユーザー認証にカウンター制限をかけない
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.BwPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.BwPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.ColorPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.ColorPrint.Limit = "";
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.TotalPrint.IsLimitOn = false;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.TotalPrint.Limit = "";

                    //ユーザー認証にファンクションをかける
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.FunctionLimit.IsEnablePrintSend = true;
                    m_Device.DeviceDataB02.Authentication.TrackCollection[i].TrackSetting.FunctionLimit.EnablePrintSend2 = "All";
                }
            }

            if (m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser)
            {
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnablePrintSend = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableScanToUsb = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableAddressManualInput = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableAuthDevice = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableUsbRead = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableMobilePrint = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableWebBrowser = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableBox = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrintSend2 = "All";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScanToUsb = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAuthDevice = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableUsbRead = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableMobilePrint = "On";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableWebBrowser = "On";

            }
            //ログアウトの表示設定は触らない。大将→魂は、自分で追加する新方式優先の考えだから。

            return false;
        }

        /// <summary>
        /// For SysOIDs matched by IsCitrineS when IsOverVersionCommon(51, 1) holds: disables
        /// printer job storing and authentication-and-print, sets color management to Color, turns
        /// easy print authentication off, sets the limit action to Passing, and sets logout display
        /// and limited-function login to Off. With the InternetFax simple mode, track
        /// authentication is also combined with user authentication.
        /// </summary>
        private bool updateForCitrineS()
        {
            var authSetting = m_Device.DeviceDataB02.Authentication.AuthSetting;

            //ジョブ保存と認証＆プリントを無効にする
            m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;
            authSetting.AuthAndPrintSetting.IsAuthAndPrintEnable = false;
            if (authSetting.SimpleAuthenticateMode == CAuthSetting.EAuthModeSimple.InternetFax)
            {
                authSetting.TrackMode.IsWithUserAuthentication = true;
            }
            authSetting.UserAndTrack.ColorManage = "Color";
            authSetting.PrintEasyAuthentication.IsEnable = false;
            authSetting.CommonMode.LimitAction = "Passing";
            authSetting.CommonMode.LogoutDisplaySetting = "Off";
            authSetting.CommonMode.SelectLimitFunctionLogin = "Off";

            //パブリックユーザのファンクション制限を解除する
            if (authSetting.AuthMode.IsPublicUser)
            {
                // Public user limits are opened only when public user mode is on. The server
                // limits below are opened unconditionally, list display is turned on and the send
                // address limit is removed.
                var publicLimit = authSetting.PublicUserSetting.FunctionLimit;
                publicLimit.IsEnableScan = true;
                publicLimit.IsEnableCopy = true;
                publicLimit.IsEnableFaxSend = true;
                publicLimit.IsEnableBox = true;
                publicLimit.IsEnableScanToUsb = true;
                publicLimit.IsEnableAddressManualInput = true;
                publicLimit.IsEnablePrintColorJobLimit = true;
                publicLimit.IsEnableWebBrowser = true;
                publicLimit.IsEnableAuthDevice = true;
                publicLimit.EnableMobilePrint = "On";
                publicLimit.IsEnableUsbRead = true;
                publicLimit.EnablePrintSend2 = "All";
                publicLimit.EnableScan2 = "All";
                publicLimit.EnableCopy2 = "All";
                publicLimit.EnableFaxSend2 = "All";
                authSetting.PublicUserSetting.ColorSend.IsSend = true;
            }

            //外部サーバのファンクション制限を解除する
            authSetting.AuthMode.IsListOn = true;
            var serverLimit = authSetting.AuthMode.ServerSetting.FunctionLimit;
            serverLimit.IsEnablePrint = true;
            serverLimit.IsEnableScan = true;
            serverLimit.IsEnableCopy = true;
            serverLimit.IsEnableFaxSend = true;
            serverLimit.IsEnableBox = true;
            serverLimit.IsEnableScanToUsb = true;
            serverLimit.IsEnableAddressManualInput = true;
            serverLimit.IsEnablePrintColorJobLimit = true;
            serverLimit.IsEnableWebBrowser = true;
            serverLimit.IsEnableAuthDevice = true;
            serverLimit.EnableMobilePrint = "On";
            serverLimit.IsEnableUsbRead = true;
            serverLimit.EnablePrint2 = "On";
            serverLimit.EnablePrintSend2 = "On";
            serverLimit.EnableScan2 = "On";
            serverLimit.EnableCopy2 = "On";
            serverLimit.EnableFaxSend2 = "On";
            authSetting.AuthMode.IsSendAddressLimit = false;

            return true;
        }

        /// <summary>
        /// Opens print-send, box, scan-to-USB and manual address input for existing users, and for
        /// the public user when enabled, then opens every server-side function limit. Unlike
        /// updateForCitrineS, several server limits are written through their string properties
        /// rather than the boolean ones. It also sets the ticket ReusableTime to "60" and disables
        /// the home address option.
        /// </summary>
        private bool updateForCitrineSAIO()
        {
            var authSetting = m_Device.DeviceDataB02.Authentication.AuthSetting;

            //ユーザー認証のファンクション制限を解除する
            foreach (CUserInfo user in m_Device.DeviceDataB02.Authentication.UserCollection)
            {
                if (user.IsExist())
                {
                    user.AuthUserSetting.FunctionLimit.IsEnablePrintSend = true;
                    user.AuthUserSetting.FunctionLimit.IsEnableBox = true;
                    user.AuthUserSetting.FunctionLimit.EnablePrintSend2 = "All";
                    user.AuthUserSetting.FunctionLimit.EnableScanToUsb = "On";
                    user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "On";
                }
            }

            // The public user changes only when public user mode is on; no IsExist check applies
            // to it.
            if (authSetting.AuthMode.IsPublicUser)
            {
                var publicLimit = authSetting.PublicUserSetting.FunctionLimit;
                publicLimit.IsEnablePrintSend = true;
                publicLimit.IsEnableBox = true;
                publicLimit.EnablePrintSend2 = "All";
                publicLimit.EnableScanToUsb = "On";
                publicLimit.EnableAddressManualInput = "On";
            }

            //外部サーバのファンクション制限を解除する
            var serverLimit = authSetting.AuthMode.ServerSetting.FunctionLimit;
            serverLimit.IsEnablePrint = true;
            serverLimit.IsEnableScan = true;
            serverLimit.IsEnableCopy = true;
            serverLimit.IsEnableFaxSend = true;
            serverLimit.IsEnableBox = true;
            serverLimit.EnableMobilePrint = "On";
            serverLimit.EnablePrintColorJobLimit = "On";
            serverLimit.EnableWebBrowser = "On";
            serverLimit.EnableAuthDevice = "On";
            serverLimit.EnableUsbRead = "On";
            serverLimit.EnableAddressManualInput = "On";
            serverLimit.EnablePrint2 = "All";
            serverLimit.EnablePrintSend2 = "All";
            serverLimit.EnableScanToUsb = "On";
            serverLimit.EnableScan2 = "On";
            serverLimit.EnableCopy2 = "On";
            serverLimit.EnableFaxSend2 = "On";

            // ReusableTimeV2 is not set here. UpdateForZeusSZX0 runs later in the chain and,
            // outside its 6.4 window, copies this "60" into ReusableTimeV2.
            authSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = "60";
            authSetting.AuthMode.IsEnableHomeAddress = false;

            return true;
        }

        /// <summary>
        /// When IsOverVersionCommon(5, 5) holds, the card type ExtraCardType_143 is rewritten to
        /// Multiple, both on the device card setting and on every user whose auth data carries it.
        /// Users without UserAuthData are skipped. The two parts sit in separate try blocks that
        /// discard exceptions, so a failure in the device part does not stop the user part.
        /// </summary>
        private bool UpdateCardTypeForMnvZeus5th()
        {
            //IT5.0まではカードタイプ3で書き込み
            //IT5.1からはカードタイプ2で書き込み。
            //5500はいくつを取っても５でした
            if (IsOverVersionCommon(5, 5))
            {
                try
                {
                    //これはオプションでできない。
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType == "ExtraCardType_143")
                    {
                        m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Multiple";
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    foreach (CUserInfo obj in m_Device.DeviceDataB02.Authentication.UserCollection)
                    {
                        if ((obj.UserAuthData != null) && (obj.UserAuthData.CardType == "ExtraCardType_143"))
                        {
                            obj.UserAuthData.CardType = "Multiple";   //messageboxは使わず一括書き込みの認証すべてで書き換わるようにする
                        }
                    }
                }
                catch (Exception ex)
                {
                }
            }
            return false;
        }

        /// <summary>
        /// Applies only in the window where IsOverVersionCommon(6, 0) holds and
        /// IsOverVersionCommon(51) does not, and then only if the HDD Installed value equals
        /// bool.FalseString, "False", ignoring case. Each of the six blocks repeats that check
        /// inside its own try. An exception, for instance from a null Installed value, skips that
        /// block alone while the others still run.
        /// </summary>
        private bool UpdateForPsdnPh10()
        {
            if (IsOverVersionCommon(6, 0) & !IsOverVersionCommon(51))
            {
                //hdd搭載してない機種でタブ非表示=trueが送信機能を使うことになって認証がされないから書き換えて送信機能を無効に
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {

                        //public
                        m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableFaxSend = true;
                        m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableBox = true;
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {
                        //user
                        for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
                        {
                            m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFaxSend = true;
                            m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableBox = true;
                        }
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {
                        //server
                        m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFaxSend = true;
                        m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableBox = true;
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {
                        //格安出力に設定変更(送信機能を使った場合起こりうる)
                        m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable = false;
                        m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.PublicUserJob = "Print";
                        m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.AuthAndPrintAction = "Single";
                        //認証の確認画面表示+安心安全機能
                        m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction = "MainDisplay";
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {
                        //送信設定とアドレス入力、Sメールの修正
                        for (int i = 0, loopTo1 = m_Device.DeviceDataB02.Address.AbbrCollection.Count - 1; i <= loopTo1; i++)
                        {
                            // All abbreviations here, and all program keys in the next block, get
                            // overseas mode off and ECM switched off; IsExist is not checked.
                            m_Device.DeviceDataB02.Address.AbbrCollection[i].FaxConfiguration.FaxCommonMode.IsOverseas = false;
                            m_Device.DeviceDataB02.Address.AbbrCollection[i].FaxConfiguration.FaxCommonMode.IsEcmOFF = true;
                        }
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {
                        for (int i = 0, loopTo2 = m_Device.DeviceDataB02.Address.ProgramKeyCollection.Count - 1; i <= loopTo2; i++)
                        {
                            m_Device.DeviceDataB02.Address.ProgramKeyCollection[i].FaxConfiguration.FaxCommonMode.IsOverseas = false;
                            m_Device.DeviceDataB02.Address.ProgramKeyCollection[i].FaxConfiguration.FaxCommonMode.IsEcmOFF = true;
                        }
                    }
                }
                catch (Exception ex)
                {
                }
            }

            return false;
        }

        /// <summary>
        /// Runs outside the UpdateForPsdnPh10 window: when IsOverVersionCommon(6, 0) is false or
        /// IsOverVersionCommon(51) is true, with both checks evaluated by |. For the public user,
        /// each user and the server, file upload and download are enabled only where the web
        /// browser function is already on. Each of the three scopes has its own
        /// exception-discarding try.
        /// </summary>
        private bool UpdateForFileUploadDownload()
        {
            if (!IsOverVersionCommon(6, 0) | IsOverVersionCommon(51))
            {
                try
                {
                    {
                        if (m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableWebBrowser)
                        {
                            //web転送(パブリックユーザ)
                            m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableFileUpload = true;
                            m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableFileDownload = true;

                        }
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    {
                        //web転送(ユーザ認証)
                        for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
                        {
                            if (m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableWebBrowser)
                            {
                                m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFileUpload = true;
                                m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFileDownload = true;
                            }
                        }
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    {
                        // web転送(外部認証サーバー)
                        if (m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser)
                        {
                            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileUpload = true;
                            m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileDownload = true;
                        }
                    }
                }
                catch (Exception ex)
                {
                }
            }
            return false;
        }

        /// <summary>
        /// Applies when IsOverVersionCommon(6, 1) is false or IsOverVersionCommon(51) is true. It
        /// turns off NFC and Bluetooth LE authentication, authority permission, strengthened
        /// authentication and all three alternative-server settings. It sets every user's admin
        /// fields to Off with AdminType NoAdmin, and sets NoBalanceJobExecution to AllJobRestrict
        /// only for the DeviceAndExtServer authentication type.
        /// </summary>
        private bool UpdateForZeusS()
        {
            if (!IsOverVersionCommon(6, 1) | IsOverVersionCommon(51))
            {
                // 存在質ニCCA S ZS5.5の外部サーバはNFcOFF入れるとエラー落ちするため
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsNfcAuthentication = false;

                //外部連携時
                if (m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndExtServer")
                {
                    //外部連携サーバを使用時の、整合性の解除（設定の認証状態取得で見えない場合、予期せぬエラーになる予感。空白の場合でも、エラーになるかもしれません。）
                    m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.NoBalanceJobExecution = "AllJobRestrict";
                }

                //ライセンス参照権限のオフ対決
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthorityPermission = "Off";
                // Only the user loop is guarded. An exception there is discarded and the
                // alternative-server changes below still run, whereas an exception in the
                // unguarded assignments reaches the catch in Execute.
                try
                {
                    for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
                    {
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.EmpowermentAuthority.Admin = "Off";
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.EmpowermentAuthority.BoxAdmin = "Off";
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = "Off";
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = "Off";
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = "Off";
                        m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = "NoAdmin";
                    }
                }
                catch (Exception ex)
                {
                }

                //マップを外部サーバなしにする
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;

                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication = false;
                m_Device.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.Enable = "Off";
            }
            return false;
        }

        /// <summary>
        /// &amp; binds tighter than &amp;&amp;, so the condition is !IsOverVersionCommon(6, 2)
        /// &amp;&amp; (IsOverVersionCommon(6, 0) &amp; !IsOverVersionCommon(51)): (6, 0) must hold
        /// while (6, 2) and (51) do not. Inside that window, and only without an HDD as in
        /// UpdateForPsdnPh10, scan-to-USB is enabled for the public user, each user and the server,
        /// each in its own guarded block.
        /// </summary>
        private bool UpdateForHeliosL()
        {
            if (!IsOverVersionCommon(6, 2) && IsOverVersionCommon(6, 0) & !IsOverVersionCommon(51))
            {
                //hdd搭載してない機種でタブ非表示=trueが送信機能を使うことになって認証がされないから書き換えて送信機能を無効に
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {

                        //public
                        m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableScanToUsb = true;
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {
                        //user
                        for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
                        {
                            m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableScanToUsb = true;
                        }
                    }
                }
                catch (Exception ex)
                {
                }
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(bool.FalseString.ToUpper()))
                    {
                        //server
                        m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableScanToUsb = true;
                    }
                }
                catch (Exception ex)
                {
                }
            }
            return false;
        }

        /// <summary>
        /// Applies when IsOverVersionCommon(6, 3) is false or IsOverVersionCommon(51) is true. It
        /// disables card information writing and sets every LDAP search range to EntireTree,
        /// emptying the second and third search bases, in the data search server and its
        /// alternative, in easy print authentication and its alternative, and in every
        /// authentication server. The first search base is never changed.
        /// </summary>
        private bool UpdateForMinervsSBK()
        {
            if (!IsOverVersionCommon(6, 3) | IsOverVersionCommon(51))
            {
                //カードタイプ2 コピーカード情報書き込み整合性未対応機種向け　カードタイプの整合性であるサーバーの検索範囲を血に統一
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.Enable = "Off";
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange2 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange3 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase2 = string.Empty;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase3 = string.Empty;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.AlternativeServerSetting.Detail.ServerSetting.SearchRange = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.AlternativeServerSetting.Detail.ServerSetting.SearchRange2 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.AlternativeServerSetting.Detail.ServerSetting.SearchRange3 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.AlternativeServerSetting.Detail.ServerSetting.SearchBase2 = string.Empty;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.AlternativeServerSetting.Detail.ServerSetting.SearchBase3 = string.Empty;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange2 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange3 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase2 = string.Empty;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase3 = string.Empty;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.SearchRange = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.SearchRange2 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.SearchRange3 = "EntireTree";
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.SearchBase2 = string.Empty;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.SearchBase3 = string.Empty;
                // Each authentication server's LDAP info gets the same changes; an empty server
                // list skips the loop.
                foreach (CAuthenticationServerInfo obj in m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList)
                {
                    obj.LdapServerInfo.SearchRange = "EntireTree";
                    obj.LdapServerInfo.SearchRange2 = "EntireTree";
                    obj.LdapServerInfo.SearchRange3 = "EntireTree";
                    obj.LdapServerInfo.SearchBase2 = string.Empty;
                    obj.LdapServerInfo.SearchBase3 = string.Empty;
                }
            }
            return false;
        }

        /// <summary>
        /// Enables URL destinations and clears IsAuthActionForceToBasicDisplay when
        /// IsOverVersionCommon(6, 4) is false or (51) is true. It then syncs the two ticket reuse
        /// times in one direction: where (6, 4) holds and (51) does not, ReusableTime takes
        /// ReusableTimeV2; in every other case ReusableTimeV2 takes ReusableTime.
        /// </summary>
        private bool UpdateForZeusSZX0()
        {
            if (!IsOverVersionCommon(6, 4) | IsOverVersionCommon(51))
            {
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsEnableURLDestination = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay = false;
            }
            //XMLのみに対応
                if (IsOverVersionCommon(6, 4) && !IsOverVersionCommon(51))
                {
                    m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2;
                }
                else
                {
                    m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2 = m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime;
                }
            return true;
        }

        /// <summary>
        /// For SysOIDs matched by IsIcarus, grants web browser, file upload and file download to
        /// every user regardless of IsExist, to the public user and to the server limits; other
        /// devices are untouched. It is called on the local path and again in the network
        /// adjustment chain.
        /// </summary>
        private bool UpdateForIcarus()
        {
            if (IsIcarus(SysOID))
            {
                // コピーWebの権限を追加
                for (int i = 0, loopTo = m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i <= loopTo; i++)
                {
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableWebBrowser = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFileUpload = true;
                    m_Device.DeviceDataB02.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFileDownload = true;
                }
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableWebBrowser = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableFileDownload = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableFileUpload = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileDownload = true;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileUpload = true;
            }
            return false;
        }
        /// <summary>
        /// ICARU-Sの機種判定方法
        /// </summary>
        /// <param name="strOid"></param>
        /// <returns></returns>
        public static bool IsIcarus(string strOid)
        {
            // Tries each pattern from the last table entry to the first as a whole-string regex,
            // ^pattern$, and stops at the first match. The dots are not escaped, so each matches
            // any character, and the trailing .* lets any text follow the final digit. A null OID
            // makes Regex.IsMatch throw; the exception is discarded and the result is false.
            bool bRet = false;

            try
            {
                for (int i = mySysOidTblIsIcarus.Length - 1, loopTo = 0; i >= loopTo; i += -1)
                {
                    if (Regex.IsMatch(strOid, "^" + mySysOidTblIsIcarus[i] + "$"))
                    {
                        bRet = true;
                    }
                    if (bRet)
                    {
                        break;
                    }
                }
            }
            catch (Exception ex)
            {
            }
            return bRet;
        }

        /// <summary>
        /// Patterns tested by IsIcarus. Entries are regular expressions, not literal identifiers,
        /// so a new entry must be written in regex syntax.
        /// </summary>
        private static string[] mySysOidTblIsIcarus = new string[]
        {
            "1.3.6.1.4.1.18334.1.1.1.2.1.154.2.*",
            "1.3.6.1.4.1.18334.1.1.1.2.1.155.2.*",
            "1.3.6.1.4.1.18334.1.2.1.2.1.154.2.*",
            "1.3.6.1.4.1.18334.1.2.1.2.1.155.2.*"
        };

        /// <summary>
        /// Where IsOverVersionCommon(6, 9) holds and (51) does not, every authentication server is
        /// removed and the three alternative-server settings are disabled. In every other case only
        /// DefaultServerGroup changes, to the text of Int32.MaxValue, "2147483647".
        /// </summary>
        private bool UpdateForIT5_4_0()
        {
            //やはり5.4で対応すると、4.0.9が使えなくなるから、一定の措置が必要。
            if (IsOverVersionCommon(6, 9) & !IsOverVersionCommon(51))
            {
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Clear();
                //マップを外部サーバなしにする
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
                m_Device.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            }
            else
            {
                //コピーカード情報書き込みの整合性を保つために、デフォルトサーバーの整合性は魂に保っておく
                m_Device.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup = System.Convert.ToString(Int32.MaxValue);
            }
        return false;
        }

        /// <summary>
        /// 数値だけかを判定(新規)
        /// </summary>
        /// <param name="sCheck"></param>
        /// <returns>数値なら True</returns>
        /// <remarks></remarks>
        private static bool IsNumeric(string sCheck)
        {

            // Accepts whatever double.TryParse accepts under the current culture: "12" passes,
            // while "", null and "abc" fail. Fractional and signed text also pass, and the parsed
            // value is discarded.
            double result;
            return double.TryParse(sCheck, out result);
        }




        #endregion
    }
}
