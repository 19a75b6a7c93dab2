/*
 * Loads a device's authentication settings into m_Device.DeviceDataB02 by running a chain of
 * device API calls inside one logged-in session. Execute checks the API version, sends InitAppReq
 * and Login, then fills m_AppNameList (and, for BulkmaintenanceVLAN, m_VLANRequestsList) with
 * public method names chosen by IsOverVersionCommon and the operation type, and invokes each by
 * reflection in list order. Afterwards it reshapes per-user card and biometric data through the
 * two edit-flag helpers and UpdateCardTypeForMnvZeus5th. m_Result and m_ResultVLAN carry the
 * outcome, m_LastErrorApi names the failing step, and the static
 * CAbstractMfpAccess.VLANDeviceSource is shared with every other instance.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Reflection;
using System.Security.Cryptography.X509Certificates;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using AppOptionCls = DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using CAuthSetting = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting;
using CUserAuthData = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData;
using System.Xml.Serialization;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// 認証情報取得
    /// </summary>
    public class CGetAuthentication : CAbstractMfpAccess
    {
        /// <summary>
        /// 実行中のAPI名
        /// </summary>
        private string m_CurrentApiName;

        /// <summary>
        /// 操作種別
        /// </summary>
        private CDevice.VLANCase m_eTypeOfOperation;

        /// <summary>
        /// 実行するAPI名リスト
        /// </summary>
        private StringCollection m_AppNameList = new StringCollection();

        /// <summary>
        /// VLAN用に実行するAPI名リスト
        /// </summary>
        private StringCollection m_VLANRequestsList = new StringCollection();

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="logFolder">ログフォルダ</param>
        public CGetAuthentication(string logFolder, CDevice.VLANCase TypeOfOperation) : base(logFolder)
        {
            // The operation type stored here decides which name lists Execute builds, how a failed
            // step is handled, which of m_Result and m_ResultVLAN is set, and which footer lines
            // are logged.
            m_eTypeOfOperation = TypeOfOperation;
            // m_Result starts false, so an early return from Execute still reads as failure. So
            // does a first invoked method that returns null, because it leaves this value in
            // place.
            m_Result = false;
            // Stays empty until a step fails. Execute then stores the name of that step, or the
            // name of the method it was running when an exception was caught.
            m_LastErrorApi = "";
        }

        /// <summary>
        ///  認証情報取得
        /// </summary>
        public override void Execute()
        {
            // Set only after EnterDeviceLock succeeds, so the inner finally releases the lock only
            // when this run actually holds it.
            bool isDeviceLock = false;
            // The log file name is built from the host address and the "Load" tag.
            m_LogFileName = CLogUtility.GetLogfileName(HostAddress, "Load");
            try
            {
                // The logger is created inside the outer try. If creation throws, the outer
                // finally writes a footer only when myLogger is not null.
                myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
                myLogger.LogHeader(CAbstractMfpAccess.GetMessageResource("BulkMaintenance"), m_Device.HostAddress, m_RegisteredMfpName);


                // Progress restarts at 0 for each run. The per-step increment below is computed
                // from m_ProgressValue, not from the literal 3 sent after the version check.
                m_ProgressValue = 0;
                RaiseProgressEvent(m_ProgressValue);



                //OpenAPIバージョン取得
                if (false == GetOpenApiVersionByHttp())
                {
                    // Each early return leaves m_Result false and records the failing step. The
                    // outer finally still writes the footer and closes the log.
                    m_LastErrorApi = "GetOpenApiVersionByHttp";
                    return;
                }
                //プログレスバー更新
                RaiseProgressEvent(3);



                //機種情報要求
                if (false == InitAppReq())
                {
                    // This return comes before Login, so there is no session to end. Logout is
                    // reached only through the finally that wraps the steps after a successful
                    // Login.
                    m_LastErrorApi = "InitAppReq";
                    return;
                }

                try
                {


                    //認証要求
                    if (false == Login())
                    {
                        // A failed Login returns before the try whose finally calls Logout, so no
                        // logout is sent for a session that was never opened.
                        m_LastErrorApi = "Login";

                        return;
                    }
                    try
                    {
                        try
                        {
                            // VLANDeviceSource is a static member of CAbstractMfpAccess. It is
                            // cleared here on every run and read later in this method to choose
                            // between the plain and VLAN variants of the card requests.
                            CAbstractMfpAccess.VLANDeviceSource = false;

                            //API要求文列挙
                            if (IsOverVersionCommon(51, 1))
                            {
                                //デバイスロック取得
                                if (false == EnterDeviceLock())
                                {
                                    //デバイスロックの取得失敗はAPI要求失敗扱いにする
                                    m_LastErrorApi = "DeviceLock";
                                    // This return still runs the inner finally, which calls
                                    // Logout. ExitDeviceLock is skipped because isDeviceLock is
                                    // still false.
                                    return;
                                }
                                isDeviceLock = true;

                                // On this branch the name list comes only from GetDataByPacket and
                                // m_eTypeOfOperation is not consulted. Nothing is added to
                                // m_VLANRequestsList, so the second loop below has no steps to
                                // run.
                                GetDataByPacket();
                            }
                            else
                            {
                                // Otherwise the six common requests go first, then a user-data set
                                // chosen by operation type.
                                GetCommonData();
                                switch (m_eTypeOfOperation)
                                {
                                    // Other and BulkMaintenance share GetUserData, and
                                    // DestinationSetting uses only the VLAN names.
                                    // BulkmaintenanceVLAN puts the plain user names in
                                    // m_AppNameList and the VLAN names in the separate
                                    // m_VLANRequestsList, which runs later.
                                    case CDevice.VLANCase.Other:
                                    case CDevice.VLANCase.BulkMaintenance:
                                        GetUserData();
                                        break;
                                    case CDevice.VLANCase.DestinationSetting:
                                        GetUserDataVLAN();
                                        break;
                                    case CDevice.VLANCase.BulkmaintenanceVLAN:
                                        GetUserData();
                                        GetUserDataVLANBoth();
                                        break;
                                    // Any other operation value gets only the six common requests.
                                    default:
                                        break;
                                }
                            }
                            // Methods are looked up on the runtime type, so public methods with
                            // the listed names that are declared on a subclass are found as well.
                            Type tp = this.GetType();
                            MethodInfo method;
                            object resultVal = null;

                            //一つにまとめるため%加算しない
                            double progressValue = (98.0 - m_ProgressValue) / m_AppNameList.Count;

                            //API送信
                            for (int i = 0; i <= m_AppNameList.Count - 1; i++)
                            {
                                //プログレスバー更新
                                m_ProgressValue += progressValue;
                                // The increment (98 - start) / count is computed once. From 0 with
                                // the seven GetDataByPacket names (nine when
                                // IsOverVersionCommon(51, 2) holds), each step adds 14 and the
                                // last step reports 98. The count is never zero because both
                                // branches add at least six names. The VLAN loop reuses the same
                                // increment: with 13 names (about 7.54 each) plus a five-name VLAN
                                // list, the value passes 98 before the fixed 99 at the end.
                                RaiseProgressEvent(m_ProgressValue);

                                //アプリケーション名取得
                                m_CurrentApiName = (string)m_AppNameList[i];

                                //チェック用アプリケーションメソッドオブジェクトの取得
                                method = tp.GetMethod(m_CurrentApiName);

                                // Type.GetMethod(string) searches only public methods, so a name
                                // with no public method is skipped without touching m_Result. If
                                // several public overloads share a name, it throws
                                // AmbiguousMatchException, which the catch below turns into a
                                // failure.
                                if (method != null)
                                {

                                    // m_AppNameListで定義されたメソッドをDynamicに実行する         
                                    resultVal = method.Invoke(this, null);
                                    // Invoke passes no arguments, so each listed method must be
                                    // parameterless. An exception inside it arrives wrapped in
                                    // TargetInvocationException and goes to the catch below. A
                                    // null return, as from a void method, leaves m_Result at its
                                    // previous value for the check that follows.
                                    if (resultVal != null)
                                    {
                                        // Each non-null result overwrites m_Result, so the value
                                        // after the loop reflects only the last method that
                                        // returned something.
                                        m_Result = Convert.ToBoolean(resultVal);
                                    }

                                    if (false == m_Result)
                                    {
                                        // Failure handling depends on the operation. Other and
                                        // BulkMaintenance stop at once. DestinationSetting also
                                        // marks m_ResultVLAN false and stops. BulkmaintenanceVLAN
                                        // records the name and keeps going. Any other value moves
                                        // on to the next name.
                                        switch (m_eTypeOfOperation)
                                        {
                                            case CDevice.VLANCase.Other:
                                            case CDevice.VLANCase.BulkMaintenance:
                                                m_LastErrorApi = m_CurrentApiName;

                                                return;
                                            case CDevice.VLANCase.DestinationSetting:
                                                m_LastErrorApi = m_CurrentApiName;
                                                m_ResultVLAN = false;
                                                return;
                                            case CDevice.VLANCase.BulkmaintenanceVLAN:
                                                m_LastErrorApi = m_CurrentApiName;
                                                // Here break leaves only the switch, so the loop
                                                // continues. Since m_Result is set true once the
                                                // loops are done, a failed step in this mode is kept
                                                // only in m_LastErrorApi.
                                                break;
                                            default:
                                                // continue has the same effect as break here,
                                                // because nothing follows the switch in the loop
                                                // body.
                                                continue;
                                        }

                                    }

                                }
                            }
                            // Only BulkmaintenanceVLAN runs a second pass. The authentication
                            // settings read in the first pass decide how much of that pass is
                            // needed.
                            if (m_eTypeOfOperation.Equals(CDevice.VLANCase.BulkmaintenanceVLAN))
                            {
                                // The first group tests the box-type simple authentication modes,
                                // and the second tests the device-side auth types in upper case,
                                // so letter case in the stored string does not matter. The single
                                // & evaluates both groups. A null AuthType would throw here and
                                // end in the catch below.
                                if ((m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode == CAuthSetting.EAuthModeSimple.UserBox ||
                                    m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode == CAuthSetting.EAuthModeSimple.ExBox) &
                                    (m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.ToUpper() == "DEVICE" ||
                                    m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.ToUpper() == "DeviceAndServer".ToUpper() ||
                                    m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.ToUpper() == "DeviceAndExtServer".ToUpper()))
                                {
                                    // When both groups hold, four of the five VLAN names are
                                    // removed, leaving only
                                    // GetDevicePermanentSetting_AuthenticationVLANDestinationCheck
                                    // to run. StringCollection.Remove drops the first match and
                                    // does nothing if the name is absent.
                                    m_VLANRequestsList.Remove("GetAuthCapabilityVLAN");
                                    m_VLANRequestsList.Remove("GetDevicePermanentSetting_AuthDeviceVLAN");
                                    m_VLANRequestsList.Remove("GetUserAuthSettingBulkMaintenanceVLAN");
                                    m_VLANRequestsList.Remove("GetConfigFile");
                                    // The device is then treated as plain bulk maintenance and the
                                    // static VLAN flag stays cleared, so the card re-requests
                                    // below use the non-VLAN calls.
                                    m_Device.TypeOfOperation = CDevice.VLANCase.BulkMaintenance;
                                    CAbstractMfpAccess.VLANDeviceSource = false;
                                }
                                else
                                {
                                    // Otherwise the full five-name VLAN list runs, and the static
                                    // flag switches the later card requests to their VLAN
                                    // variants.
                                    CAbstractMfpAccess.VLANDeviceSource = true;
                                    m_Device.TypeOfOperation = CDevice.VLANCase.DestinationSetting;
                                }

                                // Unlike the first loop, any failed step here ends the run at
                                // once.
                                for (int i = 0; i <= m_VLANRequestsList.Count - 1; i++)
                                {
                                    //プログレスバー更新
                                    m_ProgressValue += progressValue;
                                    RaiseProgressEvent(m_ProgressValue);

                                    //アプリケーション名取得
                                    m_CurrentApiName = (string)m_VLANRequestsList[i];

                                    //チェック用アプリケーションメソッドオブジェクトの取得
                                    method = tp.GetMethod(m_CurrentApiName);

                                    if (method != null)
                                    {

                                        // m_VLANRequestsListで定義されたメソッドをDynamicに実行する         
                                        resultVal = method.Invoke(this, null);
                                        // The lookup and null-return rules are the same as in the
                                        // first loop, but the result goes to m_ResultVLAN, which
                                        // the BulkmaintenanceVLAN footer reports separately.
                                        if (resultVal != null)
                                        {
                                            m_ResultVLAN = Convert.ToBoolean(resultVal);
                                        }

                                        if (false == m_ResultVLAN)
                                        {
                                            // This return skips the final m_Result = true, so
                                            // m_Result keeps whatever the last step of the first
                                            // loop left in it.
                                            m_LastErrorApi = m_CurrentApiName;
                                            return;
                                        }

                                    }
                                }
                            }
                            // MNVzeus5th場合、カードタイプを整理
                            UpdateCardTypeForMnvZeus5th();

                            // Only DestinationSetting can pass this test, since that value already
                            // excludes BulkmaintenanceVLAN. With IsOverVersionCommon(51, 1) true
                            // and isSupportBox() false, the auth and track types are forced to
                            // "None".
                            if (IsOverVersionCommon(51, 1) && !isSupportBox() && !m_eTypeOfOperation.Equals(CDevice.VLANCase.BulkmaintenanceVLAN) && m_eTypeOfOperation.Equals(CDevice.VLANCase.DestinationSetting))
                            {
                                m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "None";
                                m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType = "None";
                            }


                            //再認証の信任期間　Start
                             if (!IsOverVersionCommon(51,1) && IsOverVersionCommon(5, 0))
                            {
                                //全てTrueを保持
                                m_Device.DeviceDataB02.Authentication.ThreeWayFunctionSetting = true;
                                // For this version range the function flags are forced on at three
                                // levels: the authentication setting itself, the user collection's
                                // limit type, and each user entry.
                                m_Device.DeviceDataB02.Authentication.UserCollection.SetFunctionlimitType(true);

                                // The index loop visits every user. With zero users, only the two
                                // collection-level settings change.
                                int countUser = m_Device.DeviceDataB02.Authentication.UserCollection.Count;
                                for (int i= 0; i <= countUser - 1;i++)
                                {
                                    m_Device.DeviceDataB02.Authentication.UserCollection[i].ThreeWayFunctionSetting = true;
                                }

                                // Track entries are updated only when the static VLAN flag is
                                // false, that is, on non-VLAN loads.
                                if (!CAbstractMfpAccess.VLANDeviceSource)
                                {
                                    m_Device.DeviceDataB02.Authentication.TrackCollection.SetFunctionlimitType(true);

                                    int countTrack = m_Device.DeviceDataB02.Authentication.TrackCollection.Count;
                                    for (int i = 0; i <= countTrack - 1; i++)
                                    {
                                        m_Device.DeviceDataB02.Authentication.TrackCollection[i].ThreeWayFunctionSetting = true;
                                    }
                                }
                            }
                            //再認証の信任期間　End


                            //認証詳細方法がCard認証の場合、認証方法再要求
                            if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod == "CardAuth")
                            {
                                // This block re-requests per-user card data and runs only when
                                // IsOverVersionCommon(51, 2) is false. Whether or not it runs, the
                                // card types are then renamed again so that newly loaded data is
                                // normalized too, and updateUserAuthDataEditFlagEx reshapes each
                                // user.
                                if (!IsOverVersionCommon(51, 2))
                                {
                                    // The two arms match, except that the false arm calls the
                                    // plain methods and the true arm their VLAN variants. The
                                    // static flag was either set by the BulkmaintenanceVLAN branch
                                    // above or left false from the start of the run.
                                    if (!CAbstractMfpAccess.VLANDeviceSource)
                                    {
                                        // With multiple card types enabled, each enabled card type
                                        // is fetched through the package call when the device
                                        // lists AppReqGetPackageUserAuthData as supported;
                                        // otherwise one GetUserAuthData call is made. Nothing is
                                        // fetched when IsPKIModeDev() is true.
                                        if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable)
                                        {
                                            if (!IsPKIModeDev())
                                            {
                                                if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
                                                {
                                                    foreach (DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType item in m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
                                                    {
                                                        GetPackageUserAuthDataForMultipleCards(item.CardType);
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
                                            // With a single card type, both the selected data and
                                            // the second card-type request are fetched.
                                            GetUserAuthDataSelect();
                                            GetUserAuthDataSelectForCardType2();
                                        }
                                    }
                                    else
                                    {
                                        if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable)
                                        {
                                            if (!IsPKIModeDev())
                                            {
                                                if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
                                                {
                                                    foreach (DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType item in m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
                                                    {
                                                        GetPackageUserAuthDataForMultipleCardsVLAN(item.CardType);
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
                                // MNVzeus5th場合、カードタイプを整理
                                UpdateCardTypeForMnvZeus5th();

                                //カード認証の場合、認証情報に生体認証情報を追加する
                                updateUserAuthDataEditFlagEx();
                            }
                            else
                            {
                                // Without card authentication, the device-wide data type is
                                // applied to every user. With card authentication,
                                // updateUserAuthDataEditFlagEx above works from each user's own
                                // AuthDataType instead.
                                updateUserAuthDataEditFlag();
                            }


                            //Sysoidから8桁取得都市設定
                            if (!String.IsNullOrEmpty(m_Device.SysObjectId))
                            {
                                // m_Device.SysObjectId is preferred. When it is null or empty, the
                                // SysOID held by this object is used instead.
                                m_CanEightDigits = IsSupportEightDigits(m_Device.SysObjectId);
                            }
                            else
                            {
                                //m_Device.Sysoidはnullの可能性があるので再チェック
                                m_CanEightDigits = IsSupportEightDigits(this.m_SysOID);
                            }

                            //プログレスバー更新
                            RaiseProgressEvent(99);

                            //正常に要求が完了したらSUCCEEDEDを返す
                            switch (m_eTypeOfOperation)
                            {
                                case CDevice.VLANCase.DestinationSetting:
                                    // Both VLAN modes also report success on m_ResultVLAN. Other
                                    // and BulkMaintenance leave it untouched, because their
                                    // footers read only m_Result.
                                    m_ResultVLAN = true;
                                    break;
                                case CDevice.VLANCase.BulkmaintenanceVLAN:
                                    m_ResultVLAN = true;
                                    break;
                            }
                            // Reaching this line means no step returned early. m_Result becomes
                            // true even if, in BulkmaintenanceVLAN, a first-loop step failed and
                            // was recorded only in m_LastErrorApi.
                            m_Result = true;

                            // Every user receives the device's biometric device type. This runs
                            // after the results are set, so an exception here still sends both
                            // results to false through the catch below.
                            foreach (DataObjectV30B.Device.UserAuth.CUserInfo item in m_Device.DeviceDataB02.Authentication.UserCollection)//「-BioAuthDeviceType」の追加
                            {
                                item.UserAuthData.BiometricAuthDeviceType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
                            }


                        }

                        catch (Exception)
                        {
                            // Any exception from the steps above lands here, including one
                            // rethrown from a reflected method. m_CurrentApiName holds the last
                            // name either loop set, or null if neither loop had started.
                            m_LastErrorApi = m_CurrentApiName;
                            m_Result = false;
                            m_ResultVLAN = false;
                        }
                        finally
                        {
                            // Lock release and Logout run on every exit after a successful Login,
                            // including the early returns inside the try. The lock is released
                            // before Logout.
                            if (isDeviceLock)
                            {
                                ExitDeviceLock();
                            }

                            Logout();
                        }


                    }
                    catch (Exception)
                    {
                    }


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
                // The footer is written whatever path ended the run, as long as the logger was
                // created.
                if (myLogger != null)
                {
                    try
                    {
                        // The flag that decides the footer follows the operation type. Other and
                        // BulkMaintenance use m_Result, and DestinationSetting uses m_ResultVLAN.
                        // BulkmaintenanceVLAN checks both in turn and therefore writes two footer
                        // lines. Any other value writes no footer but still closes the log.
                        switch (m_eTypeOfOperation)
                        {
                            case CDevice.VLANCase.Other:
                            case CDevice.VLANCase.BulkMaintenance:
                                if (m_Result)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                break;
                            case CDevice.VLANCase.DestinationSetting:
                                if (m_ResultVLAN)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                break;
                            case CDevice.VLANCase.BulkmaintenanceVLAN:
                                if (m_Result)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                if (m_ResultVLAN)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                break;

                        }

                        // Close runs after the footer. An exception from either is swallowed so
                        // that it cannot escape Execute.
                        myLogger.Close();
                    }
                    catch (Exception)
                    {
                    }
                }
            }
        }


        /// <summary>
        /// 取得
        /// </summary>
        private void GetDataByPacket()
        {
            //パッケージAPI
            m_AppNameList.Add("GetDataByPackage_DeviceInfo");                //デバイス情報取得
            // Names run in the order they are added. Each must match a public parameterless
            // method, or Execute skips it.
            m_AppNameList.Add("GetDataByPackage_LogStatus");                 //ログ状態取得
            m_AppNameList.Add("GetDataByPackage_ReferLicenceSetting");       //参照設定とライセンス設定
            // GetAuthCapability is the only name in this list without the GetDataByPackage_
            // prefix.
            m_AppNameList.Add("GetAuthCapability");                          //認証機能取得
            m_AppNameList.Add("GetDataByPackage_UserAuth");                  //ユーザー認証
            m_AppNameList.Add("GetDataByPackage_Track");                     //部門管理
            m_AppNameList.Add("GetDataByPackage_AuthenticationSetting");     //認証設定

            //5.2以上なら追加
            if (IsOverVersionCommon(51, 2))
            {
                // These two names are added only when IsOverVersionCommon(51, 2) holds, giving
                // nine steps instead of seven. The same condition turns off the card re-request
                // block in Execute.
                m_AppNameList.Add("GetDataByPackage_AuthDevieSetting");      //認証デバイス設定
                m_AppNameList.Add("GetDataByPackage_UserAuthDataSelect");    //認証データ選択
            }
        }
        /// <summary>
        /// CsvExportApp共通データ取得
        /// </summary>
        private void GetCommonData()
        {
            // These six names always start the list on the non-package path, so m_AppNameList is
            // never empty when Execute divides by its count.
            m_AppNameList.Add("GetSupportMessage");//サポートメッセージ取得
            m_AppNameList.Add("GetLogStatus"); //ログ有効状態取得
            m_AppNameList.Add("GetDeviceInfo_SupportFunction"); //機種のサポート機能
            m_AppNameList.Add("GetDeviceInfo_Option"); //機種オプション
            m_AppNameList.Add("GetDeviceInfoDetail_MarketArea"); //市場
            m_AppNameList.Add("GetDevicePermanentSetting_Security"); //セキュリティ情報
        }

        /// <summary>
        /// ユーザー情報取得
        /// </summary>
        private void GetUserData()
        {
            // Seven names are appended after the common six, for 13 steps in total.
            m_AppNameList.Add("GetAuthCapability");
            m_AppNameList.Add("GetDevicePermanentSetting_Authentication");//認証設定の恒久設定情報取得
            m_AppNameList.Add("GetDevicePermanentSetting_AuthDevice");//認証デバイス設定の恒久設定情報取得
            m_AppNameList.Add("GetUserAuthSetting");     //ユーザー認証情報取得
            // GetConfigFile appears in all three user-data lists.
            m_AppNameList.Add("GetConfigFile");
            m_AppNameList.Add("GetTrackSetting"); //部門情報取得
            m_AppNameList.Add("GetPanelPatternSetting");    //パネルパターン情報取得
        }

        /// <summary>
        /// 宛先設定ユーザー情報取得
        /// </summary>
        private void GetUserDataVLAN()
        {
            // Five VLAN names follow the common six, giving 11 steps. This list replaces
            // GetUserData for DestinationSetting.
            m_AppNameList.Add("GetAuthCapabilityVLAN");
            m_AppNameList.Add("GetDevicePermanentSetting_AuthenticationVLAN");//認証設定の恒久設定情報取得
            m_AppNameList.Add("GetDevicePermanentSetting_AuthDeviceVLAN");//認証デバイス設定の恒久設定情報取得
            m_AppNameList.Add("GetUserAuthSettingVLAN");     //ユーザー認証情報取得
            m_AppNameList.Add("GetConfigFile");
        }

        /// <summary>
        /// 一括メンテナンス宛先設定ユーザー情報取得
        /// </summary>
        private void GetUserDataVLANBoth()
        {
            // These names go to m_VLANRequestsList rather than m_AppNameList, so they run in
            // Execute's second loop after the plain user data has been read. Four of them may be
            // removed there, leaving only the DestinationCheck request.
            m_VLANRequestsList.Add("GetAuthCapabilityVLAN");
            m_VLANRequestsList.Add("GetDevicePermanentSetting_AuthenticationVLANDestinationCheck");//認証設定の恒久設定情報取得
            m_VLANRequestsList.Add("GetDevicePermanentSetting_AuthDeviceVLAN");//認証デバイス設定の恒久設定情報取得
            m_VLANRequestsList.Add("GetUserAuthSettingBulkMaintenanceVLAN");     //ユーザー認証情報取得
            m_VLANRequestsList.Add("GetConfigFile");
        }

        /// <summary>
        /// ユーザー認証データEditFlag更新
        /// </summary>
        private void updateUserAuthDataEditFlag()
        {
           
            // The type comes from the device-wide setting, so every user gets the same card type
            // and auth method.
            CAuthDeviceSetting.AuthDataTypeEnum authDataType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType;
            if (authDataType == CAuthDeviceSetting.AuthDataTypeEnum.Invalid)
            {
                // Invalid means there is nothing to update, and every user keeps its flags and
                // fields.
                return;
            }
            // Edit flags change only where the registration value is "Exist". CardType and
            // DeviceAuthMethod are overwritten for each user in every listed case.
            foreach (DataObjectV30B.Device.UserAuth.CUserInfo item in m_Device.DeviceDataB02.Authentication.UserCollection)
            {
                switch (authDataType)
                {
                    case CAuthDeviceSetting.AuthDataTypeEnum.BioAuth:
                        // Au101 devices set BioEditFlag and Au102 devices set BioEditFlag2. Any
                        // other device type sets no flag but still marks the user as biometric.
                        if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType == "Au101")
                        {
                            //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                            if ("Exist" .Equals(item.AuthUserSetting.BiometricAuthData))
                            {
                                // "Exist".Equals puts the literal first, so a null
                                // BiometricAuthData simply compares false. The match is
                                // case-sensitive.
                                item.UserAuthData.BioEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                            }
                        }
                        else if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType == "Au102")
                        {
                            // With Major 5 or higher and the type-2 bio format option, the second
                            // biometric field replaces the first before the check, so the flag
                            // follows BiometricAuthData2.
                            if (m_OapVersion.Major >= 5 && AppOption.GetBioOption() == DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.BioOptionEnum.BIO_FORMAT_TYPE2)
                            {
                                item.AuthUserSetting.BiometricAuthData = item.AuthUserSetting.BiometricAuthData2;
                            }

                            //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                            if ("Exist" .Equals(item.AuthUserSetting.BiometricAuthData))
                            {
                                item.UserAuthData.BioEditFlag2 = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                            }
                        }
                        item.UserAuthData.DeviceAuthMethod = "BiometricAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.Felica:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            // Each card case follows one pattern: set that card's own edit flag
                            // when CardAuthData is "Exist", then write the card type name and
                            // "CardAuth".
                            item.UserAuthData.FelicaEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Felica";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.Mifare:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.MifareEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Mifare";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.Hid:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.HidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Hid";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.Ssfc:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.SsfcEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Ssfc";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.FcfCampus:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.Fcf_CamEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "FcfCampus";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.FcfGeneral:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.Fcf_GenEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "FcfGeneral";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.HidIClass:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.HidiClassEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "HidIClass";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.Multiple:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.MultipleEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Multiple";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.MifarePid:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.MifarePidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "MifarePid";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.LegicPid:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.LegicPidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "LegicPid";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.FelicaPrivate:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.FelicaPrivateEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "FelicaPrivate";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.Android:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.AndroidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Android";
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CAuthDeviceSetting.AuthDataTypeEnum.Other:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.ExtraCardEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        // Other is the only card case that takes its name from the device's
                        // CardAuthSetting.CardType rather than from a literal.
                        item.UserAuthData.CardType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    // Unlisted types leave the user untouched.
                    default:
                        break;
                }
            }
        }

        /// <summary>
        /// ユーザー認証データEditFlag更新
        /// </summary>
        private void updateUserAuthDataEditFlagEx()
        {
            // Unlike updateUserAuthDataEditFlag, the device-wide type only decides whether this
            // method runs at all. Each user's own UserAuthData.AuthDataType picks the case.
            CAuthDeviceSetting.AuthDataTypeEnum authDataType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType;
            if (authDataType == CAuthDeviceSetting.AuthDataTypeEnum.Invalid)
            {
                return;
            }
            foreach (DataObjectV30B.Device.UserAuth.CUserInfo item in m_Device.DeviceDataB02.Authentication.UserCollection)
            {
                // Each recognized card case also copies the generic AuthData into that card's own
                // field before AuthData is cleared at the end of the loop body.
                switch (item.UserAuthData.AuthDataType)
                {
                    case CUserAuthData.AuthDataTypeEnum.BioAuth:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.BiometricAuthData))
                        {
                            // BioAuth users get only BioEditFlag, never BioEditFlag2, and their
                            // CardType is not changed.
                            item.UserAuthData.BioEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }
                        item.UserAuthData.DeviceAuthMethod = "BiometricAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Felica:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.FelicaEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Felica";
                        // For example, a Felica user with AuthData "X" ends with AuthDataFelica
                        // "X", CardType "Felica" and an empty AuthData.
                        item.UserAuthData.AuthDataFelica = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Mifare:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.MifareEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Mifare";
                        item.UserAuthData.AuthDataMifare = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Hid:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.HidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Hid";
                        item.UserAuthData.AuthDataHid = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Ssfc:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.SsfcEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Ssfc";
                        item.UserAuthData.AuthDataSsfc = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.FcfCampus:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.Fcf_CamEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "FcfCampus";
                        item.UserAuthData.AuthDataFcfCam = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.FcfGeneral:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.Fcf_GenEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "FcfGeneral";
                        item.UserAuthData.AuthDataFcf = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.HidIClass:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.HidiClassEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "HidIClass";
                        item.UserAuthData.AuthDataHidiClass = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Multiple:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.MultipleEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Multiple";
                        item.UserAuthData.AuthDataMultiple = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.MifarePid:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.MifarePidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "MifarePid";
                        item.UserAuthData.AuthDataMifarePid = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.LegicPid:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.LegicPidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "LegicPid";
                        item.UserAuthData.AuthDataLegicPid = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.FelicaPrivate:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.FelicaPrivateEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "FelicaPrivate";
                        item.UserAuthData.AuthDataFelicaPrivate = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Android:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.AndroidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        item.UserAuthData.CardType = "Android";
                        item.UserAuthData.AuthDataAndroid = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Other:
                        //認証CSV項目登録フラグが「EXIST」の場合は「3=更新」にする
                        if ("Exist" .Equals(item.AuthUserSetting.CardAuthData))
                        {
                            item.UserAuthData.ExtraCardEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.EditData;
                        }

                        // Other copies the data to AuthDataOther but, unlike the other card cases,
                        // leaves CardType as loaded.
                        item.UserAuthData.AuthDataOther = item.UserAuthData.AuthData;
                        item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        break;
                    case CUserAuthData.AuthDataTypeEnum.Invalid:
                        // A user with no type of their own inherits the device-wide card type. The
                        // first test was already passed at the early return, so only a BioAuth
                        // device type skips this block and leaves such users unchanged.
                        if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType != CAuthDeviceSetting.AuthDataTypeEnum.Invalid && authDataType != CAuthDeviceSetting.AuthDataTypeEnum.BioAuth)
                        {
                            switch (authDataType)
                            {
                                case CAuthDeviceSetting.AuthDataTypeEnum.FcfCampus:
                                    item.UserAuthData.CardType = "FcfCampus";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.FcfGeneral:
                                    item.UserAuthData.CardType = "FcfGeneral";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Felica:
                                    item.UserAuthData.CardType = "Felica";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.FelicaPrivate:
                                    item.UserAuthData.CardType = "FelicaPrivate";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Hid:
                                    item.UserAuthData.CardType = "Hid";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.HidIClass:
                                    item.UserAuthData.CardType = "HidIClass";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.LegicPid:
                                    item.UserAuthData.CardType = "LegicPid";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Mifare:
                                    item.UserAuthData.CardType = "Mifare";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.MifarePid:
                                    item.UserAuthData.CardType = "MifarePid";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Ssfc:
                                    item.UserAuthData.CardType = "Ssfc";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Multiple:
                                    item.UserAuthData.CardType = "Multiple";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Other:
                                    // As in updateUserAuthDataEditFlag, Other takes its name from
                                    // the device's CardAuthSetting.CardType.
                                    item.UserAuthData.CardType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Android:
                                    item.UserAuthData.CardType = "Android";
                                    break;
                                // Device types not listed here leave CardType as it is, but the
                                // user still gets "CardAuth" below.
                                default:
                                    break;
                            }
                            item.UserAuthData.DeviceAuthMethod = "CardAuth";
                        }
                        break;
                    default:
                        break;
                }
                // AuthData is cleared for every user, including BioAuth, Invalid and unlisted
                // types, after any case that copies it has done so.
                item.UserAuthData.AuthData = "";
            }
        }


        /// <summary>
        /// MNVzeus5th場合、カードタイプを整理
        /// </summary>
        private bool UpdateCardTypeForMnvZeus5th()
        {
            // Only when IsOverVersionCommon(5, 5) holds is the card type "ExtraCardType_143"
            // renamed to "Multiple", both on the device setting and on each user. Any other value
            // is left alone.
            if (IsOverVersionCommon(5, 5))
            {
                // Each part has its own empty catch, so an exception in the device-level rename,
                // such as a null along the setting chain, does not stop the per-user pass.
                try
                {
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType == "ExtraCardType_143")
                    {
                        m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Multiple";
                    }
                }
                catch (Exception)
                {
                }

                try
                {
                    foreach (DataObjectV30B.Device.UserAuth.CUserInfo item in m_Device.DeviceDataB02.Authentication.UserCollection)
                    {
                        // Users without UserAuthData are skipped rather than throwing.
                        if (item.UserAuthData != null)
                        {
                            if (item.UserAuthData.CardType == "ExtraCardType_143")
                            {
                                item.UserAuthData.CardType = "Multiple";
                            }
                        }
                    }
                }
                catch (Exception)
                {
                }
            }
            // The method returns false on every path. Execute calls it as a statement and does not
            // read the value.
            return false;
        }

    }
}
