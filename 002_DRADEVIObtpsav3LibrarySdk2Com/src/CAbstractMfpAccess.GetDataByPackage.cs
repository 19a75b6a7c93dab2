/*
 * Fetches data sets from a device through a synchronous AppReqSyncGetPackageData request and
 * copies the parsed CSV results into the shared m_Device model. Each GetDataByPackage_* method
 * builds the XML request from m_AuthKey and m_LockKey, names a temporary .bin file under
 * m_DataFolder, sends the request through GetDataByPackage, passes the reply text and the file to
 * a CMessageUtility parser, and then deletes the file. Paged items loop over offset ranges until a
 * short page or a page cap is reached. Single-shot items request one range starting at offset 1.
 * GetDataByPackage leaves the raw reply in m_Response and, when the reply is not an
 * acknowledgement, a fault in m_Fault, so callers can read both after a false result.
 */
using System;
using System.Security.Cryptography.X509Certificates;
using System.Text.RegularExpressions;
using System.Transactions;
using System.Management;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using System.IO;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using System.Security.Principal;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// Sends one prepared request message and reports whether the device acknowledged it. The
        /// request name passed to m_Req.Request is always AppReqSyncGetPackageData. _RequestItem is
        /// used only to label the three log entries. _ResFile is handed to the request and to the
        /// log unchanged; this method never reassigns it. _Responce receives the raw reply text.
        /// </summary>
        public bool GetDataByPackage(string _MESSAGE, ERequest_Itmes _RequestItem, ref string _Responce, ref string _ResFile)
        {

            string _strRequest = null;
            string _strMessage = _MESSAGE;
            // These two values are passed positionally to m_Req.Request as its second and third
            // arguments.
            int _IllSecond = 0;
            int _Time_OutMiliSecond = 1000;
            int _Start = 0x000000;
            int _IllLength = CERT_IN_HDD;
            try
            {
                // Replaces the content of every AuthKey and LockKey element with asterisks before
                // logging, so the request's credentials are not written to the XML log. The \1
                // backreference makes the closing tag match the opening one; for example
                // "<LockKey>abc</LockKey>" is logged as "<LockKey>****</LockKey>". A null message
                // is logged as null.
                string _strLogMessage = (_strMessage == null) ? null : Regex.Replace(_strMessage, "<(AuthKey|LockKey)>[^<]*</\\1>", "<$1>****</$1>");
                myLogger.XmlLog("GetDataByPackage_" + Enum.GetName(typeof(ERequest_Itmes), _RequestItem) + "_In", _strLogMessage);
                // The unmasked message is what is sent. The file path and the final false argument
                // are passed through as given.
                _strRequest = m_Req.Request("AppReqSyncGetPackageData", _IllSecond, _Time_OutMiliSecond, _strMessage, _ResFile, false);
                // The reply is stored in both the shared m_Response field and the caller's ref
                // argument before it is checked, so even a fault reply reaches the caller.
                m_Response = _strRequest;
                _Responce = _strRequest;
                myLogger.XmlLog("GetDataByPackage_" + Enum.GetName(typeof(ERequest_Itmes), _RequestItem) + "_Out", _strRequest);
                myLogger.log(_ResFile, "GetDataByPackage_" + Enum.GetName(typeof(ERequest_Itmes), _RequestItem) + "_AttachmentFile", "");

                // An acknowledgement in m_MessageNamespace means success. Any other reply is
                // parsed as a fault and kept in m_Fault so the caller can inspect it after false.
                if (CMessageUtility.IsAck(_strRequest, m_MessageNamespace))
                {
                    return true;
                }
                m_Fault = CMessageUtility.GetFault(_strRequest, m_MessageNamespace);
                return false;
            }
            catch (Exception)
            {


                // An exception from the request, the logging or the fault parsing ends here as
                // false, and m_Fault keeps whatever value it already had.
                return false;
            }

        }


        /// <summary>
        /// Device Infoの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_DeviceInfo()
        {
            //要求電文
            string srequest = "";
            // Fetches the device information in a single request, parses it into
            // DeviceAdminSetting and AdminDeviceInfo, and then copies the product name into
            // m_ProductName. Unlike the paged fetches, it makes no second request however many
            // records come back.
            string Responce = "";
            //Result Code
            int retCode = 0;

            // Sent as the Length of the only range. Start is fixed at 1.
            int _MaxStep = CERT_IN_HDD;

            string _ResFile = "";
            string _ObjectIP = string.Empty;


            // ConvHost supplies the host part of the temporary file name, so fetches from
            // different hosts get different names. The random number from m_rnd separates repeated
            // fetches from the same host.
            _ObjectIP = ConvHost(m_HostAddress);
            try
            {
                _ResFile = m_DataFolder + "\\DeviceInfo" + _ObjectIP + "_" + m_rnd.Next().ToString() + ".bin";
                srequest = "<AppReqSyncGetPackageData>"
                + "<OperatorInfo>"
                + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                + "</OperatorInfo>"
                + "<LockKey>" + m_LockKey + "</LockKey>"
                + "<RequestItem>DeviceInfo</RequestItem>"
                + "<ObtainCondition>"
                + "<Type>OffsetList</Type>"
                + "<OffsetRange>"
                + "<Start>" + 1 + "</Start>"
                + "<Length>" + _MaxStep + "</Length>"
                + "</OffsetRange>"
                + "</ObtainCondition>"
                + "<BackUp>On</BackUp>"
                + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                + "<FileFormat>Csv</FileFormat>"
                + "</AppReqSyncGetPackageData>";
                //取得可能件数を取るためにデータを取得し、解析
                if (GetDataByPackage(srequest, ERequest_Itmes.DeviceInfo, ref Responce, ref _ResFile))
                {
                    // A negative retCode means the parse failed. Zero or more counts as success.
                    retCode = CMessageUtility.SetDeviceInfo_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.DeviceAdminSetting, m_Device.AdminDeviceInfo);

                }
                else
                {
                    myLogger.UserLog(GetMessageResource("GetDataByPackage_DeviceInfo"), "E");
                    return false;
                }

                // The file is removed before the result is checked, so both a good parse and a
                // failed parse clean it up. The early return after a failed request and the
                // exception path do not reach this line.
                if (File.Exists(_ResFile)) File.Delete(_ResFile);

                if (retCode < 0)
                {
                    myLogger.UserLog(GetMessageResource("GetDataByPackage_DeviceInfo"), "E");
                    return false;
                }
                else
                {
                    myLogger.UserLog(GetMessageResource("GetDataByPackage_DeviceInfo"), "I");
                }
                // Read only after a successful parse, because the value comes from the object the
                // parser has just filled.
                m_ProductName = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.ProductName;
            }
            catch (Exception)
            {
                // Any exception, whether from building the path, from the parser or from reading
                // ProductName, is logged as the same error and reported as false.
                myLogger.UserLog(GetMessageResource("GetDataByPackage_DeviceInfo"), "E");
                return false;
            }
            return true;

        }

        /// <summary>
        /// UserAuthの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_UserAuth()
        {
            //要求電文
            string srequest = "";
            // Pages through user authentication records into UserCollection and PublicUserSetting.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;


            string _ResFile = "";

            // When isSupportBox() returns false, no request is made and the method reports
            // success.
            if (!isSupportBox())
            {
                return true;
            }
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);

            try
            {
                // Page i asks for Start (i - 1) * L + 1 and Length L, where L is CERT_IN_HDD. With
                // L = 100, pages start at 1, 101 and 201. At most PACKAGEDATA_COUNT pages are
                // fetched.
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    // Each page gets its own file name, built from the host part, the page number
                    // and a fresh random value.
                    _ResFile = m_DataFolder + "\\UserAuth_" + _ObjectIP + "_" + i + "_" + m_rnd.Next().ToString() + ".bin";
                    srequest = "<AppReqSyncGetPackageData>"
                    + "<OperatorInfo>"
                    + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                    + "</OperatorInfo>"
                    + "<LockKey>" + m_LockKey + "</LockKey>"
                    + "<RequestItem>UserAuth</RequestItem>"
                    + "<ObtainCondition>"
                    + "<Type>OffsetList</Type>"
                    + "<OffsetRange>"
                    + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                    + "<Length>" + _IllLength + "</Length>"
                    + "</OffsetRange>"
                    + "</ObtainCondition>"
                    + "<BackUp>On</BackUp>"
                    + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                    + "<FileFormat>Csv</FileFormat>"
                    + "</AppReqSyncGetPackageData>";
                    //取得可能件数を取るためにデータを取得し、解析
                    if (GetDataByPackage(srequest, ERequest_Itmes.UserAuth, ref Responce, ref _ResFile))
                    {

                        // Here an acknowledged reply that did not produce a file is treated as an
                        // error, before any parsing.
                        if (!File.Exists(_ResFile))
                        {
                            myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "E");
                            return false;
                        }
                        // PublicUserSetting is passed by ref, so the parser may replace that
                        // object and not only its contents. m_AppOption and SysOID are passed
                        // through for the parser's use.
                        retCode = CMessageUtility.SetAuthData_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.Authentication.UserCollection
                                                                                         , ref m_Device.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting
                                                                                         , m_AppOption, SysOID);
                        if (retCode < 0)
                        {
                            myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "E");
                            return false;
                        }
                        else
                        {
                            myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "I");
                        }
                        // retCode is compared with the page length. A value below it is read as a
                        // short, final page and ends the loop; an equal value moves on to the next
                        // page. With L = 100, a return of 100 leads to a request at offset 101,
                        // while a return of 37 stops.
                        if (retCode < _IllLength)
                        {
                            break;
                        }
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "E");
                        return false;
                    }

                    // The page's file is deleted before the next iteration reassigns _ResFile,
                    // because the finally block only sees the last path.
                    if (File.Exists(_ResFile)) File.Delete(_ResFile);
                }
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "E");
                return false;
            }
            finally
            {
                // Runs on every exit, including the early returns and the break, and removes
                // whatever file the last iteration left.
                if (File.Exists(_ResFile)) File.Delete(_ResFile);
            }
            return true;
        }

        /// <summary>
        /// BiometricAuthData
        /// </summary>
        /// <returns></returns>
        public bool GetDataByPackage_BiometricAuthData()
        {
            // Requests BiometricAuthData pages with the same offset scheme as the other paged
            // fetches but does not parse the replies. It only checks that each request is
            // acknowledged and deletes that page's file. With no short-page check, it always makes
            // PACKAGEDATA_COUNT requests unless one of them fails.
            string srequest = "";
            string Responce = "";
            string _ResFile = "";

            // Page length, used both for the Length value and for computing each page's Start.
            int _IllLength = CERT_IN_HDD;


            for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
            {
                // The file name carries the page number and a random value but no host part.
                _ResFile = m_DataFolder + "\\BiometricAuthData_" + i + "_" + m_rnd.Next().ToString() + ".bin";

                srequest = "<AppReqSyncGetPackageData>"
                + "<OperatorInfo>"
                + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                + "</OperatorInfo>"
                + "<LockKey>" + m_LockKey + "</LockKey>"
                + "<RequestItem>BiometricAuthData</RequestItem>"
                + "<ObtainCondition>"
                + "<Type>OffsetList</Type>"
                + "<OffsetRange>"
                + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                + "<Length>" + _IllLength + "</Length>"
                + "</OffsetRange>"
                + "</ObtainCondition>"
                + "<BackUp>On</BackUp>"
                + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                + "<FileFormat>Csv</FileFormat>"
                + "</AppReqSyncGetPackageData>";
                //取得可能件数を取るためにデータを取得し、解析
                if (!GetDataByPackage(srequest, ERequest_Itmes.BiometricAuthData, ref Responce, ref _ResFile))
                {
                    // A failed page returns false at once, and no user log entry is written here.
                    return false;
                }

                // There is no try block in this method, so an exception from this deletion
                // propagates to the caller instead of becoming false.
                if (File.Exists(_ResFile)) File.Delete(_ResFile);
            }

            return true;
        }

        /// <summary>
        /// Chooses which authentication data to fetch based on the device's configured
        /// authentication method.
        /// </summary>
        public bool GetDataByPackage_UserAuthDataSelect()
        {

            // If the setting is missing, an empty CAuthDeviceSetting is installed so that later
            // code sees a non-null object. The method then reports false without making any
            // request.
            if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting == null)
            {
                m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = new CAuthDeviceSetting();
                return false;
            }
            else if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod == "CardAuth")
            {
                // Only the method value "CardAuth" triggers a fetch; any other value returns true
                // with nothing fetched. The card fetch reads CardAuthSetting.CardType from this
                // same AuthDeviceSetting.
                if (!GetDataByPackage_CardAuthData())
                {
                    return false;
                }
            }

            return true;
        }

        /// <summary>
        /// CardAuthData
        /// </summary>
        /// <returns></returns>
        public bool GetDataByPackage_CardAuthData()
        {
            //要求電文
            string srequest = "";
            // Pages through card authentication data and merges it into UserCollection, the same
            // collection that GetDataByPackage_UserAuth fills. It needs
            // AuthDeviceSetting.CardAuthSetting to be set; a null anywhere on that path throws an
            // exception, which the catch turns into false.
            string Responce = "";
            //Result Code
            int retCode = 0;
            string resfile = "";

            int _IllLength = CERT_IN_HDD;

            try
            {
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    resfile = m_DataFolder + "\\CardAuthData" + i + "_" + m_rnd.Next().ToString() + ".bin";
                    srequest = "<AppReqSyncGetPackageData>"
                    + "<OperatorInfo>"
                    + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                    + "</OperatorInfo>"
                    + "<LockKey>" + m_LockKey + "</LockKey>"
                    + "<RequestItem>CardAuthData</RequestItem>"
                    + "<ObtainCondition>"
                    + "<Type>OffsetList</Type>"
                    + "<OffsetRange>"
                    + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                    + "<Length>" + _IllLength + "</Length>"
                    + "</OffsetRange>"
                    + "</ObtainCondition>"
                    + "<BackUp>On</BackUp>"
                    + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                    + "<FileFormat>Csv</FileFormat>"
                    + "</AppReqSyncGetPackageData>";
                    //取得可能件数を取るためにデータを取得し、解析
                    if (GetDataByPackage(srequest, ERequest_Itmes.CardAuthData, ref Responce, ref resfile))
                    {
                        // The information entry is written as soon as a page is acknowledged,
                        // before its parse result is known, so an error entry for the same page
                        // can follow it.
                        myLogger.UserLog(GetMessageResource("GetUserAuthData"), "I");
                        // The card type is passed to the parser along with the reply text and the
                        // file.
                        retCode = CMessageUtility.SetUserAuthData_CSV_Card(Responce, ref resfile, m_Device.DeviceDataB02.Authentication.UserCollection, m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType);
                        if (retCode < 0)
                        {
                            myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                            return false;
                        }
                        // Same short-page rule as the other paged fetches: a count below
                        // CERT_IN_HDD ends the loop.
                        if (retCode < _IllLength)
                        {
                            break;
                        }
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                        return false;
                    }

                    // Deletes the page's file before the next iteration reassigns resfile.
                    if (File.Exists(resfile)) File.Delete(resfile);
                }
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                return false;
            }

            finally
            {
                // Removes the last page's file on every exit, including the early returns.
                if (File.Exists(resfile)) File.Delete(resfile);
            }
            return true;

        }


        /// <summary>
        /// Trackの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_Track()
        {
            //要求電文
            string srequest = "";
            // Pages through track records into TrackCollection, passing SysOID to the parser.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;

            string _ResFile = "";

            // As with the user authentication fetch, the method reports success without any
            // request when isSupportBox() returns false.
            if (!isSupportBox())
            {
                return true;
            }
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);

            try
            {
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    _ResFile = m_DataFolder + "\\Track" + _ObjectIP + "_" + i + "_" + m_rnd.Next().ToString() + ".bin";
                    srequest = "<AppReqSyncGetPackageData>"
                    + "<OperatorInfo>"
                    + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                    + "</OperatorInfo>"
                    + "<LockKey>" + m_LockKey + "</LockKey>"
                    + "<RequestItem>Track</RequestItem>"
                    + "<ObtainCondition>"
                    + "<Type>OffsetList</Type>"
                    + "<OffsetRange>"
                    + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                    + "<Length>" + _IllLength + "</Length>"
                    + "</OffsetRange>"
                    + "</ObtainCondition>"
                    + "<BackUp>On</BackUp>"
                    + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                    + "<FileFormat>Csv</FileFormat>"
                    + "</AppReqSyncGetPackageData>";
                    //取得可能件数を取るためにデータを取得し、解析
                    if (GetDataByPackage(srequest, ERequest_Itmes.Track, ref Responce, ref _ResFile))
                    {

                        // A negative retCode is an error. Any other value is the count checked
                        // against the page length below.
                        retCode = CMessageUtility.SetTrackData_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.Authentication.TrackCollection, SysOID);
                        if (retCode < 0)
                        {
                            myLogger.UserLog(GetMessageResource("GetTrackSetting"), "E");
                            return false;
                        }
                        else
                        {
                            myLogger.UserLog(GetMessageResource("GetTrackSetting"), "I");
                        }
                        // A count below the page length means the last page has been read.
                        if (retCode < _IllLength)
                        {
                            break;
                        }
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("GetTrackSetting"), "E");
                        return false;
                    }

                    if (File.Exists(_ResFile)) File.Delete(_ResFile);
                }
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("GetTrackSetting"), "E");
                return false;
            }
            finally
            {
                // Removes the file of the last page fetched, whichever way the method exits.
                if (File.Exists(_ResFile)) File.Delete(_ResFile);
            }
            return true;
        }

        /// <summary>
        /// Abbrの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_Abbr()
        {
            //要求電文
            string srequest = "";
            // Pages through address book entries into AbbrCollection.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;


            string _ResFile = "";
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);

            // The page cap here is this local value of 20 rather than PACKAGEDATA_COUNT, so at
            // most 20 * CERT_IN_HDD records are requested.
            int USER_COUNT = 20;

            try
            {
                for (int i = 1; i <= USER_COUNT; i++)
                {
                    _ResFile = m_DataFolder + "\\Abbr" + _ObjectIP + "_" + i + "_" + m_rnd.Next().ToString() + ".bin";
                    srequest = "<AppReqSyncGetPackageData>"
                    + "<OperatorInfo>"
                    + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                    + "</OperatorInfo>"
                    + "<LockKey>" + m_LockKey + "</LockKey>"
                    + "<RequestItem>Abbr</RequestItem>"
                    + "<ObtainCondition>"
                    + "<Type>OffsetList</Type>"
                    + "<OffsetRange>"
                    + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                    + "<Length>" + _IllLength + "</Length>"
                    + "</OffsetRange>"
                    + "</ObtainCondition>"
                    + "<BackUp>On</BackUp>"
                    + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                    + "<FileFormat>Csv</FileFormat>"
                    + "</AppReqSyncGetPackageData>";
                    //取得可能件数を取るためにデータを取得し、解析
                    if (GetDataByPackage(srequest, ERequest_Itmes.Abbr, ref Responce, ref _ResFile))
                    {

                        // The parser adds to AbbrCollection, the same collection that
                        // GetDataByPackage_AbbrSmime writes into.
                        retCode = CMessageUtility.SetAbbrData_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.Address.AbbrCollection);
                        if (retCode < 0)
                        {
                            myLogger.UserLog(GetMessageResource("Get_Abbr"), "E");
                            return false;
                        }
                        else
                        {
                            myLogger.UserLog(GetMessageResource("Get_Abbr"), "I");
                        }
                        // Ends the loop on a short page before the 20-page cap is reached.
                        if (retCode < _IllLength)
                        {
                            break;
                        }
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("Get_Abbr"), "E");
                        return false;
                    }

                    if (File.Exists(_ResFile)) File.Delete(_ResFile);
                }
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("Get_Abbr"), "E");
                return false;
            }
            finally
            {
                if (File.Exists(_ResFile)) File.Delete(_ResFile);
            }
            return true;
        }


        /// <summary>
        /// GroupAbbrの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_GroupAbbr()
        {

            string srequest = "";
            // Pages through group entries into GroupAbbrCollection, with the PACKAGEDATA_COUNT cap
            // and the short-page stop.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;


            string _ResFile = "";
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);

            try
            {
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    _ResFile = m_DataFolder + "\\GroupAbbr" + _ObjectIP + "_" + i + "_" + m_rnd.Next().ToString() + ".bin";
                    srequest = "<AppReqSyncGetPackageData>"
                    + "<OperatorInfo>"
                    + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                    + "</OperatorInfo>"
                    + "<LockKey>" + m_LockKey + "</LockKey>"
                    + "<RequestItem>GroupAbbr</RequestItem>"
                    + "<ObtainCondition>"
                    + "<Type>OffsetList</Type>"
                    + "<OffsetRange>"
                    + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                    + "<Length>" + _IllLength + "</Length>"
                    + "</OffsetRange>"
                    + "</ObtainCondition>"
                    + "<BackUp>On</BackUp>"
                    + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                    + "<FileFormat>Csv</FileFormat>"
                    + "</AppReqSyncGetPackageData>";
                    //取得可能件数を取るためにデータを取得し、解析
                    if (GetDataByPackage(srequest, ERequest_Itmes.GroupAbbr, ref Responce, ref _ResFile))
                    {

                        // A negative retCode is an error. Otherwise the count decides, below,
                        // whether another page is requested.
                        retCode = CMessageUtility.SetGroupData_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.Address.GroupAbbrCollection);
                        if (retCode < 0)
                        {
                            myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
                            return false;
                        }
                        else
                        {
                            myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "I");
                        }
                        if (retCode < _IllLength)
                        {
                            break;
                        }
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
                        return false;
                    }

                    if (File.Exists(_ResFile)) File.Delete(_ResFile);
                }
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
                return false;
            }
            finally
            {
                if (File.Exists(_ResFile)) File.Delete(_ResFile);
            }
            return true;
        }


        /// <summary>
        /// ProgramKeyの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_ProgramKey()
        {
            string srequest = "";
            // Pages through program key entries into ProgramKeyCollection.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;


            string _ResFile = "";
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);

            try
            {
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    _ResFile = m_DataFolder + "\\ProgramKey" + _ObjectIP + "_" + i + "_" + m_rnd.Next().ToString() + ".bin";
                    srequest = "<AppReqSyncGetPackageData>"
                    + "<OperatorInfo>"
                    + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                    + "</OperatorInfo>"
                    + "<LockKey>" + m_LockKey + "</LockKey>"
                    + "<RequestItem>ProgramKey</RequestItem>"
                    + "<ObtainCondition>"
                    + "<Type>OffsetList</Type>"
                    + "<OffsetRange>"
                    + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                    + "<Length>" + _IllLength + "</Length>"
                    + "</OffsetRange>"
                    + "</ObtainCondition>"
                    + "<BackUp>On</BackUp>"
                    + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                    + "<FileFormat>Csv</FileFormat>"
                    + "</AppReqSyncGetPackageData>";
                    //取得可能件数を取るためにデータを取得し、解析
                    if (GetDataByPackage(srequest, ERequest_Itmes.ProgramKey, ref Responce, ref _ResFile))
                    {

                        // The parser receives m_Device.SysObjectId, whereas the user and track
                        // fetches pass SysOID.
                        retCode = CMessageUtility.SetProgramKeyData_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.Address.ProgramKeyCollection, m_Device.SysObjectId);
                        if (retCode < 0)
                        {
                            myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
                            return false;
                        }
                        else
                        {
                            myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "I");
                        }

                        // Stops after a page that returned fewer records than requested.
                        if (retCode < _IllLength)
                        {
                            break;
                        }
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
                        return false;
                    }

                    if (File.Exists(_ResFile)) File.Delete(_ResFile);
                }
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
                return false;
            }
            finally
            {
                if (File.Exists(_ResFile)) File.Delete(_ResFile);
            }

            return true;
        }

        /// <summary>
        /// GetAbbrSmime
        /// </summary>
        /// <returns></returns>
        public bool GetDataByPackage_AbbrSmime()
        {

            string srequest = "";
            // Pages through S/MIME data for address book entries into AbbrCollection, the
            // collection GetDataByPackage_Abbr also fills. Its log entries use the literal text
            // "GetAbbrSmime" rather than a GetMessageResource lookup.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;


            string _ResFile = "";

            try
            {
                string _ObjectIP = string.Empty;


                _ObjectIP = ConvHost(m_HostAddress);
                // Caps the loop at 20 pages, as in GetDataByPackage_Abbr.
                int USER_COUNT = 20;

                for (int i = 1; i <= USER_COUNT; i++)
                {
                    _ResFile = m_DataFolder + "\\AbbrSmime" + _ObjectIP + "_" + i + "_" + m_rnd.Next().ToString() + ".bin";
                    srequest = "<AppReqSyncGetPackageData>"
                    + "<OperatorInfo>"
                    + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                    + "</OperatorInfo>"
                    + "<LockKey>" + m_LockKey + "</LockKey>"
                    + "<RequestItem>AbbrSmime</RequestItem>"
                    + "<ObtainCondition>"
                    + "<Type>OffsetList</Type>"
                    + "<OffsetRange>"
                    + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                    + "<Length>" + _IllLength + "</Length>"
                    + "</OffsetRange>"
                    + "</ObtainCondition>"
                    + "<BackUp>On</BackUp>"
                    + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                    + "<FileFormat>Csv</FileFormat>"
                    + "</AppReqSyncGetPackageData>";
                    //取得可能件数を取るためにデータを取得し、解析
                    if (GetDataByPackage(srequest, ERequest_Itmes.AbbrSmime, ref Responce, ref _ResFile))
                    {

                        // A negative result is an error, and a result below the page length ends
                        // the loop.
                        retCode = CMessageUtility.SetAbbrSmime_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.Address.AbbrCollection);
                        if (retCode < 0)
                        {
                            myLogger.UserLog("GetAbbrSmime", "E");
                            return false;
                        }
                        else
                        {
                            myLogger.UserLog("GetAbbrSmime", "I");
                        }

                        if (retCode < _IllLength)
                        {
                            break;
                        }
                    }
                    else
                    {
                        myLogger.UserLog("GetAbbrSmime", "E");
                        return false;
                    }

                    if (File.Exists(_ResFile)) File.Delete(_ResFile);
                }



            }
            catch (Exception)
            {
                myLogger.UserLog("GetAbbrSmime", "E");
                return false;
            }
            finally
            {
                // Removes the last page's file on every exit path.
                if (File.Exists(_ResFile)) File.Delete(_ResFile);
            }
            return true;
        }

        /// <summary>
        /// GetProgramKeySmime
        /// </summary>
        /// <returns></returns>
        public bool GetDataByPackage_ProgramSmime()
        {

            string srequest = "";
            // Pages through S/MIME data for program keys into ProgramKeyCollection, which
            // GetDataByPackage_ProgramKey also fills, with the PACKAGEDATA_COUNT cap.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;


            string _ResFile = "";

            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);
            {

                try
                {
                    for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                    {
                        _ResFile = m_DataFolder + "\\ProgramSmime" + _ObjectIP + "_" + i + "_" + m_rnd.Next().ToString() + ".bin";
                        srequest = "<AppReqSyncGetPackageData>"
                        + "<OperatorInfo>"
                        + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                        + "</OperatorInfo>"
                        + "<LockKey>" + m_LockKey + "</LockKey>"
                        + "<RequestItem>ProgramSmime</RequestItem>"
                        + "<ObtainCondition>"
                        + "<Type>OffsetList</Type>"
                        + "<OffsetRange>"
                        + "<Start>" + ((i - 1) * _IllLength + 1) + "</Start>"
                        + "<Length>" + _IllLength + "</Length>"
                        + "</OffsetRange>"
                        + "</ObtainCondition>"
                        + "<BackUp>On</BackUp>"
                        + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                        + "<FileFormat>Csv</FileFormat>"
                        + "</AppReqSyncGetPackageData>";
                        //取得可能件数を取るためにデータを取得し、解析
                        if (GetDataByPackage(srequest, ERequest_Itmes.ProgramSmime, ref Responce, ref _ResFile))
                        {

                            // Same result rules as the other paged parsers: negative fails, and a
                            // count below the page length stops the loop.
                            retCode = CMessageUtility.SetProgramSmime_CSV(Responce, ref _ResFile, m_Device.DeviceDataB02.Address.ProgramKeyCollection);
                            if (retCode < 0)
                            {
                                myLogger.UserLog(GetMessageResource("GetProgramKeySmime"), "E");
                                return false;
                            }
                            else
                            {
                                myLogger.UserLog(GetMessageResource("GetProgramKeySmime"), "I");
                            }

                            if (retCode < _IllLength)
                            {
                                break;
                            }
                        }
                        else
                        {
                            myLogger.UserLog(GetMessageResource("GetProgramKeySmime"), "E");
                            return false;
                        }
                        if (File.Exists(_ResFile)) File.Delete(_ResFile);
                    }
                }
                catch (Exception)
                {
                    myLogger.UserLog(GetMessageResource("GetProgramKeySmime"), "E");
                    return false;
                }

                finally
                {
                    // Deletes whatever file the last iteration left, on every exit.
                    if (File.Exists(_ResFile)) File.Delete(_ResFile);
                }
            }
            return true;
        }


        /// <summary>
        /// LogStatusの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_LogStatus()
        {
            //要求電文
            string srequest = "";
            // Reads the audit log status in one request and turns it into a go or stop result. The
            // parser returns a status string instead of a count.
            string Responce = "";

            // Sent as the Length of the single range starting at 1.
            int _IllLength = CERT_IN_HDD;


            string resfile = "";
            //Result Code
            string retCode = "";
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);
            try
            {
                resfile = m_DataFolder + "\\LogStatus" + _ObjectIP + "_" + m_rnd.Next().ToString() + ".bin";


                srequest = "<AppReqSyncGetPackageData>"
                + "<OperatorInfo>"
                + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                + "</OperatorInfo>"
                + "<LockKey>" + m_LockKey + "</LockKey>"
                + "<RequestItem>LogStatus</RequestItem>"
                + "<ObtainCondition>"
                + "<Type>OffsetList</Type>"
                + "<OffsetRange>"
                + "<Start>" + 1 + "</Start>"
                + "<Length>" + _IllLength + "</Length>"
                + "</OffsetRange>"
                + "</ObtainCondition>"
                + "<BackUp>On</BackUp>"
                + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                + "<FileFormat>Csv</FileFormat>"
                + "</AppReqSyncGetPackageData>";
                //取得可能件数を取るためにデータを取得し、解析
                if (GetDataByPackage(srequest, ERequest_Itmes.LogStatus, ref Responce, ref resfile))
                {
                    retCode = CMessageUtility.SetLogStatus_CSV(Responce, ref resfile);
                    // The file is deleted right after parsing, so on these paths the finally block
                    // has nothing left to remove.
                    if (File.Exists(resfile)) File.Delete(resfile);
                    // "Full" always fails. "NearFull" fails only when m_AbortWithAuditLogNearFull
                    // is set, and any other status succeeds.
                    if ("Full".Equals(retCode))
                    {
                        myLogger.UserLog(GetMessageResource("GetLogStatusFull"), "E");
                        return false;
                    }
                    else if (m_AbortWithAuditLogNearFull && "NearFull".Equals(retCode))
                    {
                        myLogger.UserLog(GetMessageResource("GetLogStatusNearFull"), "E");
                        return false;
                    }
                    else if ("NearFull".Equals(retCode))
                    {
                        // Without the abort flag, a near-full log only produces a warning. Control
                        // leaves the if and reaches the return true at the end of the method.
                        myLogger.UserLog(GetMessageResource("GetLogStatusNearFull"), "W");
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("GetLogStatus"), "I");
                        return true;
                    }
                }
                else
                {
                    myLogger.UserLog(GetMessageResource("GetLogStatus"), "E");
                    // m_Fault is set again from the response. GetDataByPackage has already set it
                    // from the same text when the reply was not an acknowledgement.
                    m_Fault = CMessageUtility.GetFault(Responce, m_MessageNamespace);
                    return false;
                }
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("GetLogStatus"), "E");
                return false;
            }
            finally
            {
                if (File.Exists(resfile)) File.Delete(resfile);
            }

            return true;

        }


        /// <summary>
        /// AddressConfigurationの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_AddressConfiguration()
        {
            //要求電文
            string srequest = "";
            // Fetches the address book configuration with one request for item AbbrConfiguration.
            // The parser writes into m_Device.DeviceDataB02.Address, which is passed by ref so the
            // parser may replace that object. Success depends only on the request and the parser's
            // bool result, and no user log entries are written.
            string Responce = "";
            //Result Code
            int retCode = 0;

            int _IllLength = CERT_IN_HDD;


            string resfile = "";
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);
            try
            {
                resfile = m_DataFolder + "\\AbbrConfiguration" + _ObjectIP + "_" + m_rnd.Next().ToString() + ".bin";


                srequest = "<AppReqSyncGetPackageData>"
                + "<OperatorInfo>"
                + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                + "</OperatorInfo>"
                + "<LockKey>" + m_LockKey + "</LockKey>"
                + "<RequestItem>AbbrConfiguration</RequestItem>"
                + "<ObtainCondition>"
                + "<Type>OffsetList</Type>"
                + "<OffsetRange>"
                + "<Start>" + 1 + "</Start>"
                + "<Length>" + _IllLength + "</Length>"
                + "</OffsetRange>"
                + "</ObtainCondition>"
                + "<BackUp>On</BackUp>"
                + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                + "<FileFormat>Csv</FileFormat>"
                + "</AppReqSyncGetPackageData>";
                //取得可能件数を取るためにデータを取得し、解析
                if (GetDataByPackage(srequest, ERequest_Itmes.AbbrConfiguration, ref Responce, ref resfile))
                {
                    // A false result returns at once, and the finally block still deletes the
                    // file.
                    if (!CMessageUtility.SetAddressConfiguration_CSV(Responce, ref resfile, ref m_Device.DeviceDataB02.Address))
                    {
                        return false;
                    }
                }
                else
                {
                    return false;
                }

                if (File.Exists(resfile)) File.Delete(resfile);

                if (retCode == -1)
                {
                    return false;
                }

            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                if (File.Exists(resfile)) File.Delete(resfile);
            }

            return true;
        }



        /// <summary>
        /// ProgramKeyConfigurationの取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_ProgramKeyConfiguration()
        {
            //要求電文
            string srequest = "";
            // Fetches the program key configuration with one request. The parser receives the same
            // Address object by ref as the address configuration fetch, so both configuration
            // fetches act on one object.
            string Responce = "";

            int _IllLength = CERT_IN_HDD;


            string resfile = "";
            string _ObjectIP = string.Empty;


            _ObjectIP = ConvHost(m_HostAddress);

            try
            {
                resfile = m_DataFolder + "\\ProgramKeyConfiguration" + _ObjectIP + "_" + m_rnd.Next().ToString() + ".bin";


                srequest = "<AppReqSyncGetPackageData>"
                + "<OperatorInfo>"
                + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                + "</OperatorInfo>"
                + "<LockKey>" + m_LockKey + "</LockKey>"
                + "<RequestItem>ProgramKeyConfiguration</RequestItem>"
                + "<ObtainCondition>"
                + "<Type>OffsetList</Type>"
                + "<OffsetRange>"
                + "<Start>" + 1 + "</Start>"
                + "<Length>" + _IllLength + "</Length>"
                + "</OffsetRange>"
                + "</ObtainCondition>"
                + "<BackUp>On</BackUp>"
                + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                + "<FileFormat>Csv</FileFormat>"
                + "</AppReqSyncGetPackageData>";
                //取得可能件数を取るためにデータを取得し、解析
                if (GetDataByPackage(srequest, ERequest_Itmes.ProgramKeyConfiguration, ref Responce, ref resfile))
                {
                    // A false parse result returns at once, and the finally block removes the
                    // file.
                    if (!CMessageUtility.SetProgramConfiguration_CSV(Responce, ref resfile, ref m_Device.DeviceDataB02.Address))
                    {
                        return false;
                    }
                }
                else
                {
                    return false;
                }

                if (File.Exists(resfile)) File.Delete(resfile);


            }
            catch (Exception)
            {
                // Exceptions are reported as false without a log entry.
                return false;
            }
            finally
            {
                if (File.Exists(resfile)) File.Delete(resfile);
            }

            return true;
        }


        /// <summary>
        /// DateTimeSetting情報の取得
        /// </summary>
        /// <returns>成否</returns>
        public bool GetDataByPackage_DateTimeSetting()
        {
            //要求電文
            string srequest = "";
            // Fetches date and time settings with one request. The parser fills both
            // PermanentSetting.DateTimeSetting and NetworkSetting, and its bool result decides
            // both the log level and the return value.
            string Responce = "";

            int _IllLength = CERT_IN_HDD;


            string resfile = "";

            try
            {
                string _ObjectIP = string.Empty;


                _ObjectIP = ConvHost(m_HostAddress);
                resfile = m_DataFolder + "\\DateTimeSetting" + _ObjectIP + "_" + m_rnd.Next().ToString() + ".bin";


                srequest = "<AppReqSyncGetPackageData>"
                + "<OperatorInfo>"
                + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                + "</OperatorInfo>"
                + "<LockKey>" + m_LockKey + "</LockKey>"
                + "<RequestItem>DateTimeSetting</RequestItem>"
                + "<ObtainCondition>"
                + "<Type>OffsetList</Type>"
                + "<OffsetRange>"
                + "<Start>" + 1 + "</Start>"
                + "<Length>" + _IllLength + "</Length>"
                + "</OffsetRange>"
                + "</ObtainCondition>"
                + "<BackUp>On</BackUp>"
                + "<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>"
                + "<FileFormat>Csv</FileFormat>"
                + "</AppReqSyncGetPackageData>";
                //取得可能件数を取るためにデータを取得し、解析
                if (GetDataByPackage(srequest, ERequest_Itmes.DateTimeSetting, ref Responce, ref resfile))
                {
                    // Both targets are passed by ref, so the parser may replace either object
                    // rather than only fill it.
                    if (CMessageUtility.SetDateTimeSettingData_CSV(Responce, ref resfile, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting, ref m_Device.DeviceDataB02.DeviceAdminSetting.NetworkSetting))
                    {
                        myLogger.UserLog(GetMessageResource("GetDateTimeSetting"), "I");
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("GetDateTimeSetting"), "E");
                        return false;
                    }
                }
                else
                {
                    myLogger.UserLog(GetMessageResource("GetDateTimeSetting"), "E");
                    return false;
                }

                if (File.Exists(resfile)) File.Delete(resfile);


            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("GetDateTimeSetting"), "E");
                return false;
            }
            finally
            {
                // Runs on every exit, so the file is removed even after a failed parse or an
                // exception.
                if (File.Exists(resfile)) File.Delete(resfile);
            }

            return true;

        }

    }
}
