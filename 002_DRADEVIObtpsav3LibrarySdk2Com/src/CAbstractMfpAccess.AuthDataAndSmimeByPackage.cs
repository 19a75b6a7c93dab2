/*
 * Deletes user authentication records on the device and uploads user authentication data and
 * address-book S/MIME data to it. Each operation builds a request from the shared device data
 * model and sends it through m_Req. The delete methods walk UserCollection, build XML with
 * string.Format, send one request per qualifying user, stop at the first rejection, and report the
 * number of acknowledged deletions through a ref parameter set in a finally block. The upload
 * methods serialize a CAppReqSetPackageData message, increment the shared m_FileID, build a CSV
 * package file and send it as an encrypted attachment, then delete that file in a finally block.
 * All methods store the last raw response in m_Response and any parsed fault in m_Fault, and they
 * log request XML only after MaskAuthKey has hidden the auth key.
 */
using System;
using System.IO;
using System.Text.RegularExpressions;
using System.Xml.Serialization;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// セットアップ処理の基底クラス
    /// </summary>
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// ユーザー認証情報を削除します。
        /// </summary>
        public bool DeleteUserAuthData(CAppOption.BioOptionEnum bioAuthDataArea, ref int executedCount, double dProgressValue = 0.0)
        {
            //ユーザー情報機能はサポートしているかどうか
            if(!isSupportUser())
            {
                // These early returns come before the try block, so its finally does not run and
                // executedCount keeps the value the caller passed in, with true reported as if
                // nothing needed deleting.
                return true;
            }

            //認証デバイスの設定はサポートしているかどうか
            if(!isSupportAuthDevice())
            {
                // An unsupported authentication device is treated the same way: true, no request
                // sent, executedCount left untouched.
                return true;
            }

            //認証デバイスの情報取得処理
            CAuthDeviceSetting.AuthDataTypeEnum local_AuthDataType = GetAuthDataType();
            // The auth data type is read once before the loop, so every user in this call is
            // deleted with the same DeviceAuthMethod.
            string response = null;
            string xmlDeleteUserAuthData = null;
            int iConnectionTimeOutMsec = 0;
            // A connection timeout of 0 and a receive timeout of 1000 ms are passed unchanged to
            // every request here; every method in this file uses the same pair.
            int iDataReceiveTimeOutMsec = 1000;

            CUserInfo userinfo = null;

            string deviceAuthMethod = null;
            // Counts only acknowledged deletions; the finally block copies it into executedCount
            // whether the method succeeds, fails or throws.
            int iDeleteUserAuthDataCounter = 0;

            try
            {
                //ユーザー認証情報の削除
                for(int i = 0; i < m_Device.DeviceData.Authentication.UserCollection.Count; i++)
                {
                    // userinfo is reused on each pass, and the loop walks the collection by index
                    // in its stored order.
                    userinfo = m_Device.DeviceData.Authentication.UserCollection[i];

                    // Selects users that stay on the device but whose authentication data alone is
                    // marked for deletion; users flagged Delete as a whole are handled by
                    // DeleteUserAuthSetting instead.
                    if((userinfo.EditFlag != CEnumDefine.EEditFlag.Delete) && (userinfo.UserAuthData.EditFlag == CEnumDefine.EEditFlag.Delete))
                    {
                        // A user gets a request only if biometric or card data exists; when both
                        // fields equal "NoExist" the user is skipped and not counted.
                        if(!userinfo.AuthUserSetting.BiometricAuthData.Equals("NoExist") || !userinfo.AuthUserSetting.CardAuthData.Equals("NoExist"))
                        {
                            // Reset for each user so a value from a previous pass cannot leak; if
                            // it stays empty, the check further down skips the request.
                            deviceAuthMethod = "";
                            // Only Biometric maps to BiometricAuth; every listed card type and
                            // both none values map to CardAuth. For example, TypeC gives
                            // "CardAuth".
                            switch(local_AuthDataType)
                            {
                                case CAuthDeviceSetting.AuthDataTypeEnum.Biometric:
                                    deviceAuthMethod = "BiometricAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Card:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeA:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeA_Reserve1:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeB:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeB_Reserve1:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeC:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeC_Reserve1:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeD:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeE:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeF:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.TypeG:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.none:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.none_reserve1:
                                    deviceAuthMethod = "CardAuth";
                                    break;
                                // An enum value not listed above leaves deviceAuthMethod empty, so
                                // no user gets a request and the method returns true with
                                // executedCount 0.
                                default:
                                    break;
                            }

                            // Empty by default, so the {4} placeholder contributes nothing when
                            // the OAP major version is below 5.
                            string sAuthFunctionArea = "";
                            // Example: major version 5 with AppOption adds the SecondArea element,
                            // and any other option adds FirstArea; with major version 4 no area
                            // element is sent, whatever bioAuthDataArea says.
                            if(m_OapVersion.Major >= 5)
                            {
                                if(bioAuthDataArea == CAppOption.BioOptionEnum.AppOption)
                                {
                                    //アプリの顔認証領域
                                    sAuthFunctionArea = "<AuthDataArea>SecondArea</AuthDataArea>";
                                }
                                else
                                {
                                    // 本体の顔認証領域
                                    sAuthFunctionArea = "<AuthDataArea>FirstArea</AuthDataArea>";
                                }
                            }
                            //ユーザー認証情報の削除
                            if(!deviceAuthMethod.Equals(""))
                            {
                                // Placeholders 0 to 4 are the auth key, the lock key, the user's
                                // AuthNo, the device method and the optional area element,
                                // inserted as given into a fixed element order.
                                xmlDeleteUserAuthData = string.Format(
                                    "<AppReqDeleteUserAuthData>" +
                                    "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                    "<LockKey>{1}</LockKey><AuthNo>{2}</AuthNo>" +
                                    "<DeviceAuthMethod>{3}</DeviceAuthMethod>" +
                                    "{4}" +
                                    "</AppReqDeleteUserAuthData>",
                                    m_AuthKey, m_LockKey, userinfo.AuthUserSetting.AuthNo, deviceAuthMethod, sAuthFunctionArea);
                                // Only the logged copy is masked; the request itself carries the
                                // real auth key.
                                myLogger.XmlLog("DeleteUserAuthData_In", MaskAuthKey(xmlDeleteUserAuthData));
                                response = m_Req.Request("AppReqDeleteUserAuthData", iConnectionTimeOutMsec, iDataReceiveTimeOutMsec, xmlDeleteUserAuthData);
                                // Overwritten on each request, so after the loop m_Response holds
                                // the response for the last user who was sent one.
                                m_Response = response;
                                myLogger.XmlLog("DeleteUserAuthData_Out", response);
                                if(CMessageUtility.IsAck(response, m_MessageNamespace))
                                {
                                    // The counter rises only on an ack, so executedCount never
                                    // includes a rejected or skipped user.
                                    iDeleteUserAuthDataCounter++;
                                    myLogger.UserLog(string.Format(GetMessageResource("DeleteUserAuthData") + "({0})", userinfo.AuthUserSetting.UserName), "I");
                                }
                                else
                                {
                                    // Parsing the fault has its own try so that an unparseable
                                    // response still gets a user log entry and a plain false, with
                                    // m_Fault cleared to null rather than left from an earlier
                                    // call.
                                    try
                                    {
                                        m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                                    }
                                    catch(Exception)
                                    {
                                        m_Fault = null;
                                    };
                                    string errorDatails = "";
                                    if(m_Fault != null)
                                    {
                                        // When a fault was parsed, its error details follow the
                                        // user name after a colon; without one the log reads
                                        // "(name:)".
                                        errorDatails = m_Fault.detail.Result.ErrorDetails;
                                    }

                                    myLogger.UserLog(string.Format(GetMessageResource("DeleteUserAuthData") + "({0}:{1})", userinfo.AuthUserSetting.UserName, errorDatails), "E");
                                    // Stops at the first rejection, so later users are not tried.
                                    // For example, with three qualifying users and the second
                                    // rejected, the result is false with executedCount 1.
                                    return false;
                                }
                            }
                        }
                    }
                }

                return true;
            }
            catch(Exception)
            {
                // Any exception, whether from the request, logging or data access, becomes false;
                // the finally block still reports the count reached so far.
                return false;
            }
            finally
            {
                executedCount = iDeleteUserAuthDataCounter;
            }
        }

        /// <summary>
        /// 認証デバイスのユーザー認証情報の書き込み処理 WriteUserAuthDataWithCardReaderSave
        /// </summary>
        public bool WriteUserAuthDataByPackage()
        {
            //ユーザー情報機能はサポートしているかどうか
            if(!isSupportUser())
            {
                // Returns before the package file name is requested or anything is built, so no
                // temporary file exists to clean up.
                return true;
            }

            //認証デバイスの設定はサポートしているかどうか
            if(!isSupportAuthDevice())
            {
                return true;
            }

            //認証デバイスの情報取得処理
            CAuthDeviceSetting.AuthDataTypeEnum local_AuthDataType = GetAuthDataType();
            // The second auth data type and the card auth setting are used only by the package
            // builder, not by the request message.
            CAuthDeviceSetting.AuthDataTypeEnum local_AuthDataType2 = GetAuthDataType2();
            CCardAuthSetting local_CardAuthSetting = GetCardAuthSetting();

            string xmlSetPackageData = null;
            string response = null;
            int iConnectionTimeOutMsec = 0;
            int iDataReceiveTimeOutMsec = 1000;
            // Asks the request layer to encrypt the attached package file.
            bool bEncrypt = true;

            CAppReqSetPackageData local_Message = new CAppReqSetPackageData();
            // A fixed temporary name for the package file; the finally block deletes it after
            // success, rejection or exception.
            string pkgFile = getAttachFileName("tmppkgz0");  //パッケージファイルのファイル名

            try
            {
                //認証情報の書き込み
                {
                    //データメッセージ作成
                    local_Message.OperatorInfo.AuthKey = m_AuthKey;
                    // The lock key is always sent here; unlike the S/MIME methods there is no
                    // active-job option.
                    local_Message.LockKey = m_LockKey;

                    // Same mapping as in DeleteUserAuthData: Biometric selects BiometricAuthData,
                    // and the listed card and none types select CardAuthData. An unlisted value
                    // leaves RequestItem at the message's constructed default.
                    switch(local_AuthDataType)
                    {
                        case CAuthDeviceSetting.AuthDataTypeEnum.Biometric:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.BiometricAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.Card:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeA:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeA_Reserve1:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeB:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeB_Reserve1:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeC:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeC_Reserve1:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeD:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeE:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeF:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.TypeG:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.none:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        case CAuthDeviceSetting.AuthDataTypeEnum.none_reserve1:
                            local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                            break;
                        default:
                            break;
                    }
                    // Enables reporting back to this host's address on the current callback port.
                    local_Message.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                    local_Message.ReportInfo.Address = m_MyAddress;
                    local_Message.ReportInfo.PortNo = m_CurrentCallbackPort;
                    // Operation Add, CSV format and StartFlag Off are fixed for every package
                    // upload in this file.
                    local_Message.Operation = CAppReqSetPackageData.OperationEnum.Add;
                    local_Message.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                    local_Message.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                    // Incremented before use so each package request in this file gets a new ID;
                    // for example, an m_FileID of 7 becomes 8 and 8 is sent. The counter is shared
                    // by all package methods.
                    m_FileID++;
                    local_Message.FileID = m_FileID;
                    // The message is serialized before the package file is built, since it does
                    // not depend on the file's content.
                    xmlSetPackageData = CXmlSerializeUtility.GetSerializedXml(local_Message, typeof(CAppReqSetPackageData), m_MessageNamespace);

                    //MessageHeaderのHDDStatus設定処理
                    SetHDDStatusInMessageHeader();

                    //パッケージファイル作成
                    CMessageUtility.MakeAuthDataPackageData(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, pkgFile, m_Device.DeviceData.Authentication.UserCollection, local_AuthDataType, GetBioType(), local_CardAuthSetting, local_AuthDataType2);

                    // The request XML is logged with the auth key masked.
                    myLogger.XmlLog("WriteUserAuthDataByPackage_In", MaskAuthKey(xmlSetPackageData));
                    // The serialized XML is sent together with the package file as an attachment.
                    response = m_Req.Request("AppReqSetPackageData", iConnectionTimeOutMsec, iDataReceiveTimeOutMsec, xmlSetPackageData, pkgFile, bEncrypt);
                    m_Response = response;
                    myLogger.XmlLog("WriteUserAuthDataByPackage_Out", response);
                    // The attachment is logged here, before the finally block deletes it.
                    myLogger.log(pkgFile, "WriteUserAuthDataByPackage_AttachmentFile", "");
                    if(CMessageUtility.IsAck(response, m_MessageNamespace))
                    {
                        myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "I");
                    }
                    else
                    {
                        // This GetFault call is not wrapped in its own try; if it throws, the
                        // outer catch still returns false, but the error user log entry is
                        // skipped.
                        m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                        myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "E");

                        // A rejected upload returns false, unlike the S/MIME methods below, which
                        // carry on.
                        return false;
                    }
                }

                return true;
            }
            catch(Exception)
            {
                return false;
            }
            finally
            {
                // Deletes the temporary package only if it exists, which covers an exception
                // thrown before the builder created it.
                if(File.Exists(pkgFile))
                {
                    File.Delete(pkgFile);
                }
            }
        }

        /// <summary>
        /// 認証デバイスのユーザー認証情報の書き込み処理 WriteUserAuthDataWithCardReaderSave
        /// </summary>
        public bool WriteUserAuthDataByPackageWithAuthData2()
        {
            //ユーザー情報機能はサポートしているかどうか
            if(!isSupportUser())
            {
                // The unsupported-feature returns match WriteUserAuthDataByPackage: true, and
                // nothing built or sent.
                return true;
            }

            //認証デバイスの設定はサポートしているかどうか
            if(!isSupportAuthDevice())
            {
                return true;
            }

            //認証デバイスの情報取得処理
            CAuthDeviceSetting.AuthDataTypeEnum local_AuthDataType = GetAuthDataType();

            string xmlSetPackageData = null;
            string response = null;
            int iConnectionTimeOutMsec = 0;
            int iDataReceiveTimeOutMsec = 1000;
            bool bEncrypt = true;

            CAppReqSetPackageData local_Message = new CAppReqSetPackageData();
            string pkgFile = getAttachFileName("tmppkgz0");  //パッケージファイルのファイル名

            try
            {
                //認証情報の書き込み
                {
                    //データメッセージ作成
                    local_Message.OperatorInfo.AuthKey = m_AuthKey;
                    local_Message.LockKey = m_LockKey;

                    // Only a biometric device continues; this variant has no card path.
                    if(local_AuthDataType == CAuthDeviceSetting.AuthDataTypeEnum.Biometric)
                    {
                        local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.BiometricAuthData;
                    }
                    else
                    {
                        // Any non-biometric type returns true without incrementing m_FileID or
                        // sending anything; the finally block still runs its file check.
                        return true;
                    }

                    local_Message.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                    local_Message.ReportInfo.Address = m_MyAddress;
                    local_Message.ReportInfo.PortNo = m_CurrentCallbackPort;
                    local_Message.Operation = CAppReqSetPackageData.OperationEnum.Add;
                    local_Message.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                    local_Message.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                    // Shares m_FileID with the other package methods, so calling this after
                    // WriteUserAuthDataByPackage sends the next ID.
                    m_FileID++;
                    local_Message.FileID = m_FileID;
                    xmlSetPackageData = CXmlSerializeUtility.GetSerializedXml(local_Message, typeof(CAppReqSetPackageData), m_MessageNamespace);

                    //MessageHeaderのHDDStatus設定処理
                    SetHDDStatusInMessageHeader();

                    //パッケージファイル作成
                    CMessageUtility.MakeAuthDataPackageDataWithAuthData2(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, pkgFile, m_Device.DeviceData.Authentication.UserCollection, local_AuthDataType, GetBioType());

                    // Logs under the same tags as WriteUserAuthDataByPackage, so the two methods
                    // cannot be told apart by log tag.
                    myLogger.XmlLog("WriteUserAuthDataByPackage_In", MaskAuthKey(xmlSetPackageData));
                    response = m_Req.Request("AppReqSetPackageData", iConnectionTimeOutMsec, iDataReceiveTimeOutMsec, xmlSetPackageData, pkgFile, bEncrypt);
                    m_Response = response;
                    myLogger.XmlLog("WriteUserAuthDataByPackage_Out", response);
                    myLogger.log(pkgFile, "WriteUserAuthDataByPackage_AttachmentFile", "");
                    if(CMessageUtility.IsAck(response, m_MessageNamespace))
                    {
                        myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "I");
                    }
                    else
                    {
                        m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                        myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "E");

                        // A rejection returns false and leaves the parsed fault in m_Fault.
                        return false;
                    }
                }

                return true;
            }
            catch(Exception)
            {
                return false;
            }
            finally
            {
                if(File.Exists(pkgFile))
                {
                    File.Delete(pkgFile);
                }
            }
        }

        /// <summary>
        /// アドレス帳のSMIME情報の書き込み処理
        /// </summary>
        public bool WriteAbbrSmimeByPackage(bool bActiveJobChk)
        {
            //アドレス帳機能はサポートしているかどうか
            if(!isSupportAbbr())
            {
                // The checks run from cheapest to most specific, and each returns true so a device
                // without the feature is not treated as a failure.
                return true;
            }

            //アドレス帳SMIME情報設定はサポートしているかどうか
            if(!isSupportSetSmime())
            {
                return true;
            }

            //アドレス帳SMIME件数が0件場合はスキップする。isSupportのタイミングではアドレス帳情報がないため
            if(m_Device.DeviceData.Address.AbbrCollection.GetSmimeDataCount() == 0)
            {
                return true;
            }

            string xmlSetPackageData = null;
            string response = null;
            int iConnectionTimeOutMsec = 0;
            int iDataReceiveTimeOutMsec = 1000;
            bool bEncrypt = true;

            //SMIME情報の書き込み
            CAppReqSetPackageData local_Message = new CAppReqSetPackageData();
            // A different temporary name from the ProgramKey S/MIME method, so the two uploads do
            // not use the same file name.
            string pkgFile = getAttachFileName("tmppkgsa0");  //パッケージファイルのファイル名
            try
            {
                //データメッセージ作成
                local_Message.OperatorInfo.AuthKey = m_AuthKey;
                // With the active-job check, the request carries no lock key and sets
                // ActiveJobCheck instead; otherwise the lock key is sent and the check is off.
                if(bActiveJobChk == true)
                {
                    local_Message.LockKey = null;
                    local_Message.ActiveJobCheck = true;
                }
                else
                {
                    local_Message.LockKey = m_LockKey;
                    local_Message.ActiveJobCheck = false;
                }
                // Selects the abbreviated-address S/MIME data item; the package below is built
                // from AbbrCollection.
                local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.AbbrSmime;
                local_Message.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                local_Message.ReportInfo.Address = m_MyAddress;
                local_Message.ReportInfo.PortNo = m_CurrentCallbackPort;
                local_Message.Operation = CAppReqSetPackageData.OperationEnum.Add;
                local_Message.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                local_Message.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                m_FileID++;
                local_Message.FileID = m_FileID;
                // Serialized after the lock key or active-job choice, so that choice is part of
                // the sent XML.
                xmlSetPackageData = CXmlSerializeUtility.GetSerializedXml(local_Message, typeof(CAppReqSetPackageData), m_MessageNamespace);

                //MessageHeaderのHDDStatus設定処理
                SetHDDStatusInMessageHeader();

                //パッケージファイル作成
                CMessageUtility.MakeAbbrSmimePackageData(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, pkgFile, m_Device.DeviceData.Address.AbbrCollection);

                // The request XML is logged with the auth key masked.
                myLogger.XmlLog("WriteAbbrSmimeByPackage_In", MaskAuthKey(xmlSetPackageData));
                response = m_Req.Request("AppReqSetPackageData", iConnectionTimeOutMsec, iDataReceiveTimeOutMsec, xmlSetPackageData, pkgFile, bEncrypt);
                m_Response = response;
                myLogger.XmlLog("WriteAbbrSmimeByPackage_Out", response);
                myLogger.log(pkgFile, "WriteAbbrSmimeByPackage_AttachmentFile", "");
                if(CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "I");
                }
                else
                {
                    // The fault is kept in m_Fault and an error is logged, but the method still
                    // returns true.
                    m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "E");

                    //初回起動時に実行するため、処理は継続
                }
                // Returns true after both an ack and a rejection; only an exception produces
                // false.
                return true;
            }
            catch(Exception)
            {
                return false;
            }
            finally
            {
                // Removes the temporary S/MIME package after every outcome.
                if(File.Exists(pkgFile))
                {
                    File.Delete(pkgFile);
                }
            }
        }

        /// <summary>
        /// アドレス帳のProgramKey-SMIME情報の書き込み処理
        /// </summary>
        public bool WriteProgramKeySmimeByPackage(bool bActiveJobChk)
        {
            //アドレス帳機能はサポートしているかどうか
            if(!isSupportAbbr())
            {
                // Returns true with nothing sent when the address book is unsupported.
                return true;
            }

            //アドレス帳ProgramKey-SMIME情報設定はサポートしているかどうか
            if(!isSupportSetSmimeForProramKey())
            {
                // The support check name is used as it stands.
                return true;
            }
            
            //アドレス帳ProgramKey-SMIME件数が0件場合はスキップする。isSupportのタイミングではアドレス帳情報がないため
            if(m_Device.DeviceData.Address.ProgramKeyCollection.GetSmimeDataCount() == 0)
            {
                // A collection with no S/MIME entries returns true without building a package or
                // using a file ID.
                return true;
            }

            string xmlSetPackageData = null;
            string response = null;
            int iConnectionTimeOutMsec = 0;
            int iDataReceiveTimeOutMsec = 1000;
            bool bEncrypt = true;

            //SMIME情報の書き込み
            CAppReqSetPackageData local_Message = new CAppReqSetPackageData();
            // A temporary name separate from the abbreviated-address S/MIME package.
            string pkgFile = getAttachFileName("tmppkgsp0");  //パッケージファイルのファイル名
            try
            {
                //データメッセージ作成
                local_Message.OperatorInfo.AuthKey = m_AuthKey;
                // The same lock key or active-job choice as WriteAbbrSmimeByPackage.
                if(bActiveJobChk == true)
                {
                    local_Message.LockKey = null;
                    local_Message.ActiveJobCheck = true;
                }
                else
                {
                    local_Message.LockKey = m_LockKey;
                    local_Message.ActiveJobCheck = false;
                }
                // Selects the ProgramKey S/MIME item; the package below is built from
                // ProgramKeyCollection.
                local_Message.RequestItem = CAppReqSetPackageData.RequestItemEnum.ProgramSmime;
                local_Message.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                local_Message.ReportInfo.Address = m_MyAddress;
                local_Message.ReportInfo.PortNo = m_CurrentCallbackPort;
                local_Message.Operation = CAppReqSetPackageData.OperationEnum.Add;
                local_Message.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                local_Message.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                m_FileID++;
                local_Message.FileID = m_FileID;
                xmlSetPackageData = CXmlSerializeUtility.GetSerializedXml(local_Message, typeof(CAppReqSetPackageData), m_MessageNamespace);

                //MessageHeaderのHDDStatus設定処理
                SetHDDStatusInMessageHeader();

                //パッケージファイル作成
                CMessageUtility.MakeProgramKeySmimePackageData(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, pkgFile, m_Device.DeviceData.Address.ProgramKeyCollection);

                // The request XML is logged with the auth key masked.
                myLogger.XmlLog("WriteProgramKeySmimeByPackage_In", MaskAuthKey(xmlSetPackageData));
                response = m_Req.Request("AppReqSetPackageData", iConnectionTimeOutMsec, iDataReceiveTimeOutMsec, xmlSetPackageData, pkgFile, bEncrypt);
                m_Response = response;
                myLogger.XmlLog("WriteProgramKeySmimeByPackage_Out", response);
                myLogger.log(pkgFile, "WriteProgramKeySmimeByPackage_AttachmentFile", "");
                if(CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime")), "I");
                }
                else
                {
                    // As with the abbreviated-address upload, a rejection is logged and stored in
                    // m_Fault but does not change the return value.
                    m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime")), "E");

                    //初回起動時に実行するため、処理は継続
                }
                // Returns true after an ack or a rejection; only an exception yields false.
                return true;
            }
            catch(Exception)
            {
                return false;
            }
            finally
            {
                // Removes the temporary package after every outcome.
                if(File.Exists(pkgFile))
                {
                    File.Delete(pkgFile);
                }
            }
        }

        /// <summary>
        /// ユーザー認証情報を削除します。
        /// </summary>
        public bool DeleteUserAuthSetting(ref int executedCount, double dProgressValue = 0.0)
        {
            //ユーザー情報機能はサポートしているかどうか
            if(!isSupportUser())
            {
                // Returns before the try block, so executedCount keeps the caller's value. Unlike
                // DeleteUserAuthData, there is no authentication device check here.
                return true;
            }

            string response = null;
            string xmlDeleteUserAuthSetting = null;
            int iConnectionTimeOutMsec = 0;
            int iDataReceiveTimeOutMsec = 1000;

            CUserInfo userinfo = null;

            // Copied into executedCount by the finally block on every exit from the try.
            int iDeleteUserCounter = 0;

            try
            {
                //ユーザー情報の削除
                for(int i = 0; i < m_Device.DeviceData.Authentication.UserCollection.Count; i++)
                {
                    userinfo = m_Device.DeviceData.Authentication.UserCollection[i];

                    // Users flagged Delete as a whole are removed by AuthNo; the auth-data-only
                    // case is handled by DeleteUserAuthData.
                    if(userinfo.EditFlag == CEnumDefine.EEditFlag.Delete)
                    {
                        // Progress advances before the request, so it moves even for a user whose
                        // deletion then fails. m_ProgressValue accumulates across calls; for
                        // example, four flagged users with dProgressValue 2.5 add 10.
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // AllItem false restricts the deletion to the single AuthNo given.
                        xmlDeleteUserAuthSetting = string.Format("<AppReqDeleteUserAuthSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AllItem>false</AllItem><AuthNo>{2}</AuthNo></AppReqDeleteUserAuthSetting>", m_AuthKey, m_LockKey, userinfo.AuthUserSetting.AuthNo);
                        myLogger.XmlLog("DeleteUserAuthSetting_In", MaskAuthKey(xmlDeleteUserAuthSetting));
                        response = m_Req.Request("AppReqDeleteUserAuthSetting", iConnectionTimeOutMsec, iDataReceiveTimeOutMsec, xmlDeleteUserAuthSetting);
                        m_Response = response;
                        myLogger.XmlLog("DeleteUserAuthSetting_Out", response);
                        // Only acknowledged deletions are counted.
                        if(CMessageUtility.IsAck(response, m_MessageNamespace))
                        {
                            iDeleteUserCounter++;
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteUser"), userinfo.AuthUserSetting.UserName), "I");
                        }
                        else
                        {
                            // This GetFault call is not guarded; if it throws, the outer catch
                            // returns false without the error user log entry.
                            m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteUser"), userinfo.AuthUserSetting.UserName), "E");
                            // The first rejection ends the loop; for example, a failure on the
                            // third flagged user after two successes gives false with
                            // executedCount 2.
                            return false;
                        }
                    }
                }

                return true;
            }
            catch(Exception)
            {
                // Any exception returns false, and the finally block still reports the count
                // reached.
                return false;
            }
            finally
            {
                executedCount = iDeleteUserCounter;
            }
        }

        /// <summary>
        /// ログ出力用に認証キーを伏せ字にします。
        /// </summary>
        private static string MaskAuthKey(string xml)
        {
            // Null or empty input is returned unchanged, which keeps null away from Regex.Replace,
            // since it throws on a null input string.
            if(string.IsNullOrEmpty(xml))
            {
                return xml;
            }
            // Replaces the content of every AuthKey element, even an empty one; for example,
            // "<AuthKey>k1</AuthKey>" becomes "<AuthKey>****</AuthKey>", and the rest of the XML
            // is left as it was.
            return Regex.Replace(xml, "<AuthKey>[^<]*</AuthKey>", "<AuthKey>****</AuthKey>");
        }
    }
}
