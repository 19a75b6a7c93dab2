/*
 * Exchanges user authentication and address-book data with a device through XML requests sent by
 * m_Req, and checks each response with CMessageUtility.IsAck. One method reads card authentication
 * data from the device-side user list (DeviceDataB02) into those user objects. The others push
 * data from m_Device.DeviceData, either as one CSV package file attached to an
 * AppReqSetPackageData request or, for user auth settings, as one AppReqSetUserAuthSetting request
 * per edited user. Shared state: every package request increments m_FileID, m_Response keeps the
 * latest response text, and m_Fault keeps the fault parsed from a rejected response. The user
 * writers change fields on the DeviceData user objects before sending, and those changes stay
 * after the call. Each method returns true without sending anything when its feature is not
 * supported.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.OpenAPISDK.BaseLayer;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System.IO;
using Microsoft.Win32;
using System.Windows.Forms;
using DataModelsVersion = DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
      #region メソッド
      #region バイオ認証メソッド VLAN対応追加* 
      /// <summary>
      /// バイオ認証データの取得処理を行います。
      /// </summary>
      /// <returns>処理結果</returns>
      public bool GetUserAuthDataForCardType2VLAN()
      {
          // Returns true without contacting the device when users or auth devices are not
          // supported, so callers treat "unsupported" the same as success.
          if (!isSupportUser())
          {
              // ユーザ情報をサポートしない場合は正常終了
              return true;
          }
          // This check runs only when users are supported, so either unsupported case ends the
          // method before the card type is read.
          if (!isSupportAuthDevice())
          {
              // 認証デバイスをサポートしない場合は正常終了
              return true;
          }
          // With an empty card type 2, the loop below sends no request for any user, and the
          // method returns true.
          string cardType2 = getCardType2(); // カードタイプ２を取得
          // リクエスト用パラメータ
          string strResponse = null;
          string strRequest = null;
          // startNum and timeout are the same for every request in this file, and each request is
          // passed a timeout of 1000.
          int startNum = 0;
          int timeout = 1000; // sec
          CUserInfo trageUser = null;
          string authKind = null;
          // Reassigned for each card user before use, so the finally block below always checks the
          // path of the current user's request.
          string attachmentTemp = "";
          // Passed to Request together with the attachment path. This method passes false, while
          // the package writers pass true.
          bool isCompleted = false;
          // Temporary files live under the per-user local application data folder plus this fixed
          // subpath.
          string directoryPath = Convert.ToString(Path.DirectorySeparatorChar) + "SYVOZA JALNEVO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
          // directoryPath begins with a separator, so plain string concatenation gives a path
          // nested under the local application data folder.
          string specialFolde = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
          specialFolde = specialFolde + directoryPath; // 弊社専用フォルダのパス

          // Exceptions raised outside the per-user try, such as while reading the collection or
          // cardType2.Length, reach the outer catch and return false.
          try
          {
              // Reads from DeviceDataB02, the device-side user list, and fills each user's auth
              // data from the response attachment.
              for (int index = 0; index < (m_Device.DeviceDataB02.Authentication.UserCollection).Count; index++)
              {
                  //--------------------------------------------------------------------------------------
                  trageUser = m_Device.DeviceDataB02.Authentication.UserCollection[index];  // バイオ認証情報 
                  //--------------------------------------------------------------------------------------

                  authKind = "";
                  // Biometric data takes precedence: a user with both biometric and card data is
                  // classed as BiometricAuth and so is not fetched by this method.
                  if ("Exist".Equals(trageUser.AuthUserSetting.BiometricAuthData))
                  {
                      // バイオ認証
                      authKind = "BiometricAuth";
                  }
                  else if ("Exist".Equals(trageUser.AuthUserSetting.CardAuthData))
                  {
                      // カード認証
                      authKind = "CardAuth";
                  }
                  // Only card-authenticated users are fetched, and only when a card type 2 is
                  // configured. Biometric users get authKind set but are skipped here.
                  if (authKind.Equals("CardAuth") && cardType2.Length > 0)
                  {
                      // Any exception for this user is swallowed and the loop moves on to the next
                      // user. Only a device response that is not an Ack ends the method with
                      // false.
                      try
                      {
                          // A random suffix keeps the name unique per call, so a file left from an
                          // earlier run with the same AuthNo is not reused. Any existing file with
                          // that name is deleted first so the request writes into an empty target.
                          attachmentTemp = string.Format(specialFolde + "\\Systemdata\\Data\\authtemp_{0}_{1}.bin",
                              trageUser.AuthUserSetting.AuthNo, m_rnd.Next());
                          // File.Exists returns false for a path that does not exist, so the
                          // delete runs only when a leftover file is found.
                          if (File.Exists(attachmentTemp))
                          {
                              File.Delete(attachmentTemp);
                          }

                          // authKind is always "CardAuth" at this point because of the check
                          // above. The hand-built requests in this file also carry m_NetworkType.
                          strRequest = string.Format("<AppReqGetUserAuthData>" +
                              "<OperatorInfo>" +
                              "<AuthKey>{0}</AuthKey>" +
                              "</OperatorInfo>" +
                              "<AuthNo>{1}</AuthNo>" +
                              "<DeviceAuthMethod>{2}</DeviceAuthMethod>" +
                              "<NetworkType>{3}</NetworkType>" +
                              "</AppReqGetUserAuthData>",
                              m_AuthKey, trageUser.AuthUserSetting.AuthNo, authKind, m_NetworkType);

                          // The request is logged before it is sent and the response after it, so
                          // a failing call still leaves its input in the log.
                          myLogger.XmlLog("GetUserAuthDataForCardType2VLAN_In", strRequest);

                          // The attachment path is passed so the data attached to the reply can be
                          // read from that file by SetAuthData below.
                          strResponse = m_Req.Request("AppReqGetUserAuthData", startNum, timeout, strRequest,
                              attachmentTemp, isCompleted);
                          // Overwritten for each card user, so after the loop m_Response holds the
                          // response for the last user that was requested.
                          m_Response = strResponse;
                          myLogger.XmlLog("GetUserAuthDataForCardType2VLAN_Out", strResponse);

                          // Logs the temporary file path before the finally block removes the
                          // file.
                          myLogger.log(attachmentTemp, "GetUserAuthDataForCardType2_AttachmentFile", "");

                          // A user's data is copied only on an Ack. Any other response is treated
                          // as a rejection.
                          if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
                          {
                              // The AuthNo is appended in parentheses to the resource text. For
                              // example, AuthNo 12 gives the message text followed by "(12)".
                              myLogger.UserLog(String.Format(GetMessageResource("GetUserAuthData")
                                  + "({0})", trageUser.AuthUserSetting.AuthNo), "I");
                              // Copies the authentication data from the response and attachment
                              // file into trageUser before the finally block deletes the file.
                              CMessageUtility.SetAuthData(strResponse, m_MessageNamespace,
                                  attachmentTemp, trageUser);
                          }
                          else
                          {
                              // If GetFault or the log call throws, the inner catch swallows it,
                              // the return false below is never reached, and the loop continues
                              // with the next user.
                              m_Fault = CMessageUtility.GetFault(strResponse, m_MessageNamespace);
                              myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                              return false;
                          }
                      }
                      catch (Exception)
                      {
                          // no process
                      }
                      finally
                      {
                          // Runs even after the early return false in the try block, so the
                          // temporary attachment never outlives one user's request.
                          if (File.Exists(attachmentTemp))
                          {
                              File.Delete(attachmentTemp);
                          }
                      }
                  }
              }
              // Reached after every user was handled. Users whose request threw are counted as
              // done, so true does not mean every card user was fetched.
              return true;
          }
          catch (Exception)
          {
              // Any exception that escapes the loop turns into a plain false. Nothing is stored in
              // m_Fault here.
              return false;
          }
      }
      #endregion バイオ認証メソッド VLAN対応追加* 

      #region ユーザ情報パッケージ登録メソッド VLAN対応追加*
      /// <summary>
      /// ユーザ情報パッケージ登録処理を行います。
      /// </summary>
      /// <param name="executedCount">実行回数</param>
      /// <returns>処理結果</returns>
      public bool WriteUserByPackageVLAN(ref int executedCount, double dProgressValue = 0.0)
      {
          // This return comes before the try, so the finally block never runs and executedCount
          // keeps whatever value the caller passed in.
          if (!isSupportUser())
          {
              // ユーザ情報をサポートしない場合は正常終了
              return true;
          }
          // リクエスト用パラメータ
          string strResponse = null;
          string strRequest = null;
          int startNum = 0;
          int timeout = 1000; // sec
          int count = 0;
          // True for every package request in this file, unlike the per-user auth data fetch.
          bool isCompleted = true;

          // パッケージ
          CAppReqSetPackageData req = new CAppReqSetPackageData();
          // Each package writer uses its own prefix, for example "tmppkgu0" for users and
          // "tmppkga0" for abbreviations. The finally block deletes the file.
          string attachment = getAttachFileName("tmppkgu0");

          // Set when the OAP version is below 4.2, and then used to rewrite
          // EnableAddressManualInput before the package file is built.
          bool bUseAuthUserStrictVer = false; // Support_LatinLetter_Auth対応 [Case:3501746]
          // Passed to MakeUserPackageDataVLAN together with the minor flag. Both are set further
          // down from the device version checks.
          bool bUseUserAuthExMajorVer = false; // Support_16512_V51FW機能強化対応 [Case:4040473]
          bool bUseUserAuthExMinorVer = false; // Support_16512_V51FW機能強化対応 [Case:4040473]

          // Exceptions from request building, file creation, sending or parsing all reach the
          // catch below, which returns false after the finally cleanup.
          try
          {
              // リクエスト情報作成
              req.OperatorInfo.AuthKey = m_AuthKey;
              // The user package always carries m_LockKey. It has no ActiveJobCheck option, unlike
              // the abbreviation, group and program key writers.
              req.LockKey = m_LockKey;

              // The XML request only describes the package: the item type, an Add operation, CSV
              // format and the callback for the report. The user data itself travels in the
              // attached file.
              req.RequestItem = CAppReqSetPackageData.RequestItemEnum.UserAuth;
              req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
              req.ReportInfo.Address = m_MyAddress;
              req.ReportInfo.PortNo = m_CurrentCallbackPort;
              // Add is the only operation used by the package writers in this file.
              req.Operation = CAppReqSetPackageData.OperationEnum.Add;
              req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
              // StartFlag Off with ReportInfo enabled means the result is reported back to
              // m_MyAddress on the callback port.
              req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
              // Each package request takes the next FileID, so every package sent through this
              // instance gets a distinct ID.
              m_FileID++;
              // m_FileID is read after the increment, so the first package sent by a fresh
              // instance with m_FileID at 0 gets FileID 1.
              req.FileID = m_FileID;
              // The request is serialized now, but the attachment it refers to is written only
              // after the user collection has been adjusted below.
              strRequest = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);

              //--- #33228 ExMajor暫定対応　START -------------
              if (((DataModelsVersion)this.m_OapVersion).Major < 4)
              {
                  // for V2 EnableAddressManualInput Off
                  bUseAuthUserStrictVer = true; // Support_LatinLetter_Auth対応 [Case:3501746]
              }
              else if ((((DataModelsVersion)this.m_OapVersion).Major == 4) & (((DataModelsVersion)this.m_OapVersion).Minor < 2))
              {
                  // for V34 EnableAddressManualInput Off
                  bUseAuthUserStrictVer = true; // Support_LatinLetter_Auth対応 [Case:3501746]
              }
              //--- #33228 ExMajor暫定対応 　ENDN  -------------

              //---Support_LatinLetter_Auth対応 [Case:3501746] 対応 START 
              if (bUseAuthUserStrictVer)
              {
                  // Older OAP versions (major below 4, or 4.0 and 4.1) are treated as not
                  // accepting "FaxOnly" for manual address input, so it is downgraded to "Off" in
                  // place on the shared collection before the package file is built.
                  foreach (CUserInfo userInfo in m_Device.DeviceData.Authentication.UserCollection)
                  {
                      // Example: at OAP version 4.1 the strict flag is set above and a user with
                      // "FaxOnly" is sent as "Off". At 4.2 or 5.0 the value is sent unchanged.
                      if (userInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                      {
                          // This changes the stored user object itself, not just the package text,
                          // so the value stays "Off" after the method returns.
                          userInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                      }
                  }
              }
              //---Support_LatinLetter_Auth対応 [Case:3501746] 対応 END

              //---Support_16512_V51FW機能強化対応 [Case:4040473] 対応 START 
              int intAuthNo = 0;
              // This rewrites AuthNo on the shared DeviceData collection itself, so later code
              // reading these users sees the adjusted numbers.
              foreach (CUserInfo userInfo in m_Device.DeviceData.Authentication.UserCollection)
              {
                  // Reset for each user. TryParse also sets it to 0 on failure, so a non-numeric
                  // AuthNo never reaches the range test.
                  intAuthNo = 0;
                  // A numeric AuthNo from 30000 to 31000 has 30000 subtracted, e.g. "30005" becomes "5",
                  // when the device version is below 6.0 or at least 51.0. Non-numeric AuthNo
                  // values are left unchanged.
                  if (!IsOverVersionCommon(6, 0) | IsOverVersionCommon(51, 0))
                  {
                      // The single | evaluates both version checks for every user. The result is
                      // the same for each iteration because it depends only on the device version.
                      if (Int32.TryParse(userInfo.AuthUserSetting.AuthNo, out intAuthNo))
                      {
                          // 数値型の場合はオフセットの30000に該当しているか調べる
                          if (intAuthNo > 29999 && intAuthNo < 31001)
                          {
                              // Boundaries: 29999 and 31001 stay as they are, 30000 becomes "0",
                              // and 31000 becomes "1000". Running the method twice does not shift
                              // the numbers again, because the results fall below 30000.
                              userInfo.AuthUserSetting.AuthNo = Convert.ToString(intAuthNo - 30000);
                          }
                      }
                  }
              }
              //---Support_16512_V51FW機能強化対応 [Case:4040473] 対応 END


              // Support_16512_V51FW機能強化対応 [Case:4040473]
              SetHDDStatusInMessageHeader();// #33228対応

              //---Support_16512_V51FW機能強化対応 [Case:4040473] 対応 START 
              if (IsOverVersionCommon(6, 13) & !IsOverVersionCommon(51, 0))
              {
                  // Set when IsOverVersionCommon(6, 13) holds and IsOverVersionCommon(51, 0) does
                  // not.
                  bUseUserAuthExMajorVer = true;
              }
              // Uses the same upper bound as the major flag, so a device that passes both lower
              // checks gets both flags.
              if (IsOverVersionCommon(7, 19) && !IsOverVersionCommon(51, 0))
              {
                  // Both flags go only to MakeUserPackageDataVLAN and change how the CSV is
                  // written. They do not change the XML request.
                  bUseUserAuthExMinorVer = true;
              } 
              //---Support_16512_V51FW機能強化対応 [Case:4040473] 対応 END 

              // ユーザ情報ファイル作成
              CMessageUtility.MakeUserPackageDataVLAN(
                  ((DataModelsVersion)this.m_OapVersion).Major.ToString(), 
                  ((DataModelsVersion)this.m_OapVersion).Minor.ToString(), 
                  m_ProductName,
                  attachment, 
                  m_Device.DeviceData.Authentication.UserCollection,
                  bUseUserAuthExMajorVer, //Support_16512_V51FW機能強化対応 [Case:4040473]
                  bUseUserAuthExMinorVer//Support_16512_V51FW機能強化対応 [Case:4040473]
                  );

              // The logged request is the XML serialized earlier. The CSV content is only
              // referenced through the attachment log below.
              myLogger.XmlLog("WriteUserByPackageVLAN_In", strRequest);

              // One request carries every user in DeviceData, whatever its edit flag, because the
              // whole collection was handed to the package builder.
              strResponse = m_Req.Request("AppReqSetPackageData", startNum, timeout,
                  strRequest, attachment, isCompleted);
              m_Response = strResponse;
              myLogger.XmlLog("WriteUserByPackageVLAN_Out", strResponse);

              // Logged before the finally block deletes the package file.
              myLogger.log(attachment, "WriteUserByPackage_AttachmentFile", "");

              // Any response other than an Ack counts as a failure of the whole package. There is
              // no per-user status for the user package.
              if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
              {
                  myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                      GetMessageResource("UserSetting")), "I");
              }
              else
              {
                  // If GetFault throws, the outer catch still returns false, but m_Fault then
                  // keeps its previous value.
                  m_Fault = CMessageUtility.GetFault(strResponse, m_MessageNamespace);
                  myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                      GetMessageResource("UserSetting")), "E");
                  return false;
              }

              // True means only that the device acknowledged the package request.
              return true;
          }
          catch (Exception)
          {
              // A false from here still runs the finally block, so executedCount is set and the
              // package file is removed.
              return false;
          }
          finally
          {
              // Set in finally so the caller always receives a value, even on exception.
              executedCount = count;
              // The package file is deleted whether the request succeeded, failed or threw.
              if (File.Exists(attachment))
              {
                  // A delete failure here propagates out of finally and replaces the method's
                  // result with an exception.
                  File.Delete(attachment);
              }
          }
      }
      #endregion ユーザ情報パッケージ登録メソッド VLAN対応追加* 

      #region ユーザ認証設定アップデート登録メソッド VLAN対応追加*
      /// <summary>
      /// ユーザ認証設定登録処理を行います。
      /// </summary>
      /// <param name="executedCount">実行回数</param>
      /// <returns>処理結果</returns>
      public bool WriteUserAuthSettingForCopyVLAN(ref int executedCount, double dProgressValue = 0.0)
      {
          // Returns before the try, so the finally block does not run and executedCount is left as
          // the caller passed it.
          if (!isSupportUser())
          {
              // ユーザ情報をサポートしない場合は正常終了
              return true;
          }
          // リクエスト用パラメータ
          string strResponse = null;
          string strRequest = null;
          int startNum = 0;
          int timeout = 1000; // sec

          // リクエスト情報作成
          bool autoCreate = false;
          // Both flags are written into CreateCondition in lowercase: ToString gives "False" and
          // ToLower turns it into "false", so the request carries Auto false and OverWrite true.
          bool overWrite = true;

          CUserInfo wkUser = null;
          string authUserStr = null;
          // Incremented only for users the device acknowledges, and copied to executedCount in the
          // finally block.
          int count = 0;

          // Starts true but is recomputed at the top of each iteration from the device-side
          // tracking setting.
          bool isShareData = true;
          CUserInfo destUser = null;
          int intAuthNo = 0;

          bool bEnableTrackName = false;
          CTrackInfo destTrackInfo = null;

          // Once set inside the loop it stays true for later users. The version test gives the
          // same answer on every pass anyway.
          bool bUseAuthUserStrictVer = false; // Support_LatinLetter_Auth対応 [Case:3501746]

          try
          {
              // Iterates the edited data in DeviceData, while password comparisons look up the
              // matching user in DeviceDataB02.
              for (int index = 0; index < (m_Device.DeviceData.Authentication.UserCollection).Count; index++)
              {
                  // Re-read for each user because the checks below may clear it for the previous
                  // one.
                  isShareData = m_Device.DeviceDataB02.Authentication.AuthSetting.IsTrackWithAuthentication;
                  // The user object is changed in place below (password, address input, admin
                  // fields), so these changes stay in DeviceData after the call.
                  wkUser = m_Device.DeviceData.Authentication.UserCollection[index];
                  // Only users marked for setting are sent. The others are neither counted nor
                  // reported in progress.
                  if (wkUser.EditFlag == CEnumDefine.EEditFlag.e_Set)
                  {
                      //---Support_LatinLetter_Auth対応 [Case:3501746] ラテン文字のみサポートかの判定 START
                      if (!isSupportedLatin(wkUser))
                      {
                          // A user whose data fails the Latin-letter check is skipped with a
                          // warning flag instead of failing the whole run.
                          m_DispWarning = true;
                          // Logged with the "I" level and the user name. The run's result is
                          // unaffected, and only m_DispWarning records the skip.
                          myLogger.UserLog(String.Format(GetMessageResource("NotSupportLatinAuth"), wkUser.AuthUserSetting.UserName), "I");
                          // Skipped users do not advance the progress value, so progress grows
                          // only for users that are actually sent.
                          continue;
                      }
                      //---Support_LatinLetter_Auth対応 [Case:3501746] 対応 END



                      m_ProgressValue += dProgressValue; // 進捗値を加算
                      // Example: with dProgressValue 0.5 and four users that are sent,
                      // m_ProgressValue grows by 2.0 over the call, and one event is raised per
                      // user.
                      RaiseProgressEvent(m_ProgressValue);// プログレスバーイベントの発生


                      // パスワードの値を比較し、差異がない場合は値をクリアしパスワードを引き継ぐ
                      if (Int32.TryParse(wkUser.AuthUserSetting.AuthNo, out intAuthNo))
                      {
                          // When the device already holds the same password for this AuthNo, the
                          // password is cleared so the request leaves the existing one unchanged.
                          destUser = m_Device.DeviceDataB02.Authentication.UserCollection.ItemByAuthNo(intAuthNo);
                          // A non-numeric AuthNo or an AuthNo missing on the device skips the
                          // comparison, so the password is sent as entered.
                          if (destUser != null)
                          {
                              if (destUser.AuthUserSetting.Password.Equals(wkUser.AuthUserSetting.Password))
                              {
                                  // Example: when the device holds "abc" and the edited user also
                                  // has "abc", the request goes out with no password value.
                                  wkUser.AuthUserSetting.Password = null;
                              } 
                          }
                      }

                      // アカウントトラック
                      // isShareDataがTRUEの場合はアカウントトラック情報をチェック
                      if (wkUser.AuthUserSetting.TrackName == null || wkUser.AuthUserSetting.TrackName.Length == 0)
                      {
                          // A user without a track name is sent without shared track data,
                          // whatever the device's tracking setting is.
                          isShareData = false;
                      }
                      else
                      {
                          // The track is looked up in the edited DeviceData tracks, not in the
                          // device-side DeviceDataB02 copy.
                          destTrackInfo = m_Device.DeviceData.Authentication.TrackCollection.ItemByTrackName(wkUser.AuthUserSetting.TrackName);
                          if (isShareData && destTrackInfo == null)
                          {
                              // Sharing stays on only when tracking with authentication is enabled
                              // and the named track exists. For example, tracking on with an
                              // unknown track name turns it off for this user.
                              isShareData = false;
                          }
                      }


                      //---Support_LatinLetter_Auth対応 [Case:3501746] 対応 START
                      //--- #33228 ExMajor暫定対応　START -------------
                      if (((DataModelsVersion)this.m_OapVersion).Major < 4)
                      {
                          // for V2 EnableAddressManualInput Off
                          bUseAuthUserStrictVer = true; // Support_LatinLetter_Auth対応 [Case:3501746]
                      }
                      else if ((((DataModelsVersion)this.m_OapVersion).Major == 4) & (((DataModelsVersion)this.m_OapVersion).Minor < 2))
                      {
                          // for V34 EnableAddressManualInput Off
                          bUseAuthUserStrictVer = true; // Support_LatinLetter_Auth対応 [Case:3501746]
                      }
                      //--- #33228 ExMajor暫定対応 　ENDN  -------------

                      if (bUseAuthUserStrictVer && wkUser.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                      {
                          // Applies the same downgrade as the user package writer, but only to the
                          // user being sent now.
                          wkUser.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                      }
                      //---Support_LatinLetter_Auth対応 [Case:3501746] 対応 END

                      //--- #33228 ExV51機能強化対応　START -------------
                      if (!(IsOverVersionCommon(7, 19) && !IsOverVersionCommon(51, 0)))
                      {
                          // Outside the range where IsOverVersionCommon(7, 19) holds and
                          // IsOverVersionCommon(51, 0) does not, the admin type is folded into
                          // IsAdmin and the AdminEx fields are always cleared.
                          if (wkUser.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)
                          {
                              // ファイルからAdmin情報が記述可能であれば、権限に合わせて所属情報を再作成
                              if (wkUser.AuthUserSetting.EmpowermentAuthority.Equals("AdminAll"))
                              {
                                  // 全て選択
                                  wkUser.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                              }
                              else if (wkUser.AuthUserSetting.EmpowermentAuthority.Equals("AdminIndividual"))
                              {
                                  // 機能個別選択
                                  if (wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication &&
                                      wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity &&
                                      wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
                                  {
                                      // すべて選択していればオールの権限と解釈
                                      wkUser.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                  }
                                  else
                                  {
                                      // Example: AdminIndividual with authentication and security
                                      // selected but network not selected gives IsAdmin false. All
                                      // three selected gives true.
                                      wkUser.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                  }
                              }
                              else
                              {
                                  // 指定なし
                                  wkUser.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                              }
                          }

                          // EmpowermentAuthorityForEx(機能個別)を削除して登録
                          wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                          // Clearing the detail fields after setting IsAdmin leaves IsAdmin as the
                          // only admin information available when the message is built.
                          wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                          wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                          wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;

                      }
                      else
                      {
                          // Within that range, a file that can describe admin types keeps AdminEx
                          // and drops the plain Admin value. Otherwise AdminEx is dropped.
                          if (wkUser.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)
                          {
                              // ファイルからAdmin情報が記述可能であれば、ファイルからの情報を採用
                              wkUser.AuthUserSetting.EmpowermentAuthority.Admin = null;
                          }
                          else
                          {
                              // EmpowermentAuthorityForEx(機能個別)を削除
                              wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                              // Same clearing as in the other branch, for users whose admin type
                              // cannot be edited from the file.
                              wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                              wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                              wkUser.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                          }
                      }

                      // The fragment is built after all the changes above, so it carries the
                      // cleared password and admin fields and honours the isShareData result for
                      // this user.
                      authUserStr = CMessageUtility.GetAuthUserSettingMessage(wkUser.AuthUserSetting, m_MessageNamespace, isShareData);
                      //--- #33228 ExMajor暫定対応 　ENDN  -------------

                      strRequest = string.Format("<AppReqSetUserAuthSetting>" +
                              "<OperatorInfo>" +
                              "<AuthKey>{0}</AuthKey>" +
                              "</OperatorInfo>" +
                              "<CreateCondition>" +
                              "<Auto>{1}</Auto>" +
                              "<OverWrite>{2}</OverWrite>" +
                              "</CreateCondition>" +
                              "<LockKey>{3}</LockKey>" +
                              "{4}" +
                              "<NetworkType>{5}</NetworkType>" +
                              "</AppReqSetUserAuthSetting>",
                              m_AuthKey, autoCreate.ToString().ToLower(),
                              overWrite.ToString().ToLower(),
                              m_LockKey, // LockKey
                              authUserStr,
                              m_NetworkType);

                      // The log tags say Update although the method is the copy variant. The
                      // request and response are still paired under the same tag.
                      myLogger.XmlLog("WriteUserAuthSettingForUpdateVLAN_In", strRequest);

                      // No attachment here: each user is sent as a separate request, and the
                      // device answers once per user.
                      strResponse = m_Req.Request("AppReqSetUserAuthSetting", startNum,
                          timeout, strRequest);
                      m_Response = strResponse;
                      myLogger.XmlLog("WriteUserAuthSettingForUpdateVLAN_Out", strResponse);

                      if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
                      {
                          // The count is only incremented after an Ack, so executedCount equals
                          // the number of users the device accepted.
                          count++;
                          myLogger.UserLog(String.Format(GetMessageResource(
                              "RegistUserAuthSetting"), wkUser.AuthUserSetting.UserName), "I");
                      }
                      else
                      {
                          // GetFault may throw on an unexpected response. The error is still
                          // logged with empty details in that case.
                          try
                          {
                              // GetFault may throw on an unexpected response. The catch below lets
                              // the error still be logged.
                              m_Fault = CMessageUtility.GetFault(strResponse, m_MessageNamespace);
                          }
                          catch (Exception)
                          {
                              // no process
                          }
                          // Stays empty when no fault is known, so the message then ends in "()".
                          string errorDetails = "";
                          // m_Fault may still hold a fault from an earlier call if GetFault threw
                          // here.
                          if (m_Fault != null)
                          {
                              // The detail text of the fault goes into the log message as
                              // placeholder {1}.
                              errorDetails = m_Fault.detail.Result.ErrorDetails;
                          }
                          // The resource text supplies {0} for the user name, and "({1})" is
                          // appended for the details. For example, user "A" with details "X" gives
                          // the resource text followed by "(X)".
                          myLogger.UserLog(String.Format(GetMessageResource(
                              "RegistUserAuthSetting") + "({1})", wkUser.AuthUserSetting.UserName, errorDetails), "E");
                          // The first rejected user stops the loop. executedCount then holds only
                          // the users acknowledged before it.
                          return false;
                      }
                  }
              }

              // Returns true even when every user was skipped or none was marked for setting.
              return true;
          }
          catch (Exception)
          {
              // Exceptions thrown while preparing or sending a user end the loop. executedCount
              // still reports the users acknowledged before the exception.
              return false;
          }
          finally
          {
              // Runs on every exit from the try, including the early return false for a rejected
              // user.
              executedCount = count;
          }
      }
      #endregion ユーザ認証設定アップデート登録メソッド VLAN対応追加*

      #region 短縮情報パッケージ登録メソッド VLAN対応追加*
      /// <summary>
      /// 短縮情報パッケージ登録処理を行います。
      /// </summary>
      /// <param name="executedCount">実行回数</param>
      /// <param name="bActiveJobChk">ActiveJobCheck有無</param>
      /// <returns>処理結果</returns>
      public bool WriteAbbrByPackageVLAN(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0.0)
      {
          // Returns before the try, so executedCount is left as the caller passed it and no file
          // is created.
          if (!isSupportAbbr())
          {
              // 短縮情報をサポートしない場合は正常終了
              return true;
          }
          // リクエスト用パラメータ
          string strResponse = null;
          string strRequest = null;
          int startNum = 0;
          int timeout = 1000; // sec
          int count = 0;
          bool isCompleted = true;

          // パッケージ
          CAppReqSetPackageData req = new CAppReqSetPackageData();
          // Created under the "tmppkga0" prefix and removed in the finally block whatever the
          // outcome.
          string attachment = getAttachFileName("tmppkga0");

          try
          {
              // リクエスト情報作成
              req.OperatorInfo.AuthKey = m_AuthKey;
              // ActiveJobCheck有無
              if (bActiveJobChk)
              {
                  // The two modes exclude each other: either the device is asked to check active
                  // jobs and no LockKey is sent, or m_LockKey is sent with the check off.
                  req.LockKey = null;
                  req.ActiveJobCheck = true;
              }
              else
              {
                  req.LockKey = m_LockKey;
                  req.ActiveJobCheck = false;
              }

              // Apart from the item type and the ActiveJobCheck choice, the request matches the
              // user package request field for field.
              req.RequestItem = CAppReqSetPackageData.RequestItemEnum.Abbr;
              req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
              req.ReportInfo.Address = m_MyAddress;
              req.ReportInfo.PortNo = m_CurrentCallbackPort;
              req.Operation = CAppReqSetPackageData.OperationEnum.Add;
              req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
              req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
              m_FileID++;
              // Shares the counter with the other package writers, so the FileID depends on how
              // many packages this instance has sent before.
              req.FileID = m_FileID;
              // Serialized before the package file is written. The XML refers to the package only
              // through its FileID and the attachment.
              strRequest = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);

              // Support_16512_V51FW機能強化対応 [Case:4040473]
              SetHDDStatusInMessageHeader(); // #33228対応

              // 個人短縮情報ファイル作成
              CMessageUtility.MakeAbbrPackageDataVLAN(
                  ((DataModelsVersion)this.m_OapVersion).Major.ToString(),
                  ((DataModelsVersion)this.m_OapVersion).Minor.ToString(),
                  m_ProductName,
                  attachment,
                  m_Device.DeviceData.Address.AbbrCollection, 
                  // Support_Japan_Model_seperation対応追加
                  // 使用可能なメモリ量取得関数の引数にドロップマーケット情報を渡す
                  m_Device.WhatIsMyMarketArea()
                  );

              // Logged after the package file exists, so the attachment log below names a complete
              // file.
              myLogger.XmlLog("WriteAbbrByPackageVLAN_In", strRequest);

              // The abbreviation collection travels only in the attached CSV, together with the
              // market area passed to the builder above.
              strResponse = m_Req.Request("AppReqSetPackageData", startNum, timeout,
                  strRequest, attachment, isCompleted);
              m_Response = strResponse;
              myLogger.XmlLog("WriteAbbrByPackageVLAN_Out", strResponse);

              // The path is logged before the finally block deletes the file.
              myLogger.log(attachment, "WriteAbbrByPackageVLAN_AttachmentFile", "");

              // An Ack logs success. Any other response first goes through the per-entry failure
              // mapping below.
              if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
              {
                  myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                      GetMessageResource("Abbr")), "I");
              }
              else
              {
                  // 短縮登録の結果によって、サブエレメントの状態を変更する
                  if (!CMessageUtility.SetWriteFailedStatusForAbbrForPackage(strResponse,
                          m_MessageNamespace, ref m_Device.DeviceData.Address.AbbrCollection))
                  {
                      // Reached only when the rejected response cannot be mapped onto entries.
                      // When it can, execution falls through to return true, with failure states
                      // marked in AbbrCollection.
                      m_Fault = CMessageUtility.GetFault(strResponse, m_MessageNamespace);
                      myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                          GetMessageResource("Abbr")), "E");
                      return false;
                  }
              }

              // Covers both a full Ack and a rejection that was mapped onto individual
              // abbreviation entries.
              return true;
          }
          catch (Exception)
          {
              // Any exception, including one thrown by the failure mapping or by GetFault, ends
              // here as false.
              return false;
          }
          finally
          {
              // Set on every exit path after the try starts, including exceptions.
              executedCount = count;
              if (File.Exists(attachment))
              {
                  // Deletion errors are swallowed here so that cleanup cannot replace the method's
                  // result.
                  try
                  {
                      // The delete is attempted only when the file exists, and an error from it is
                      // ignored.
                      File.Delete(attachment);
                  }
                  catch (Exception)
                  {
                      // no process
                  }
              }
          }
      }

      #endregion  短縮情報パッケージ登録メソッド VLAN対応追加*

      #region グループ短縮スキャナ設定情報パッケージ登録メソッド VLAN対応追加*
      /// <summary>
      /// グループ短縮情報パッケージ登録処理を行います。
      /// </summary>
      /// <param name="bActiveJobChk">ActiveJobCheck有無</param>
      /// <returns>処理結果</returns>
      public bool WriteGroupAbbrByPackageVLAN(bool bActiveJobChk)
      {
          // This method takes no executedCount and reports no progress. It returns only the
          // outcome of the single package request.
          if (!isSupportGroupAbbr())
          {
              // グループ短縮情報をサポートしない場合は正常終了
              return true;
          }
          // リクエスト用パラメータ
          string strResponse = null;
          string strRequest = null;
          int startNum = 0;
          int timeout = 1000; // sec
          bool isCompleted = true;

          // パッケージ
          CAppReqSetPackageData req = new CAppReqSetPackageData();
          // The "tmppkgg0" prefix keeps this package's file apart from the other package files.
          string attachment = getAttachFileName("tmppkgg0");

          try
          {
              // リクエスト情報作成
              req.OperatorInfo.AuthKey = m_AuthKey;
              // ActiveJobCheck有無
              if (bActiveJobChk)
              {
                  // Same choice as the abbreviation writer: ActiveJobCheck without a LockKey, or
                  // m_LockKey with the check off.
                  req.LockKey = null;
                  req.ActiveJobCheck = true;
              }
              else
              {
                  req.LockKey = m_LockKey;
                  req.ActiveJobCheck = false;
              }

              req.RequestItem = CAppReqSetPackageData.RequestItemEnum.GroupAbbr;
              req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
              req.ReportInfo.Address = m_MyAddress;
              req.ReportInfo.PortNo = m_CurrentCallbackPort;
              req.Operation = CAppReqSetPackageData.OperationEnum.Add;
              req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
              req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
              // Increments the FileID shared with the other package writers before it is placed in
              // the request.
              m_FileID++;
              req.FileID = m_FileID;
              // Describes only the package. The group abbreviations are written to the attachment
              // by MakeGroupAbbrPackageDataVLAN.
              strRequest = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);

              // Support_16512_V51FW機能強化対応 [Case:4040473]
              SetHDDStatusInMessageHeader();// #33228対応

              // グループ短縮情報ファイル作成
              CMessageUtility.MakeGroupAbbrPackageDataVLAN(
                  ((DataModelsVersion)this.m_OapVersion).Major.ToString(),
                  ((DataModelsVersion)this.m_OapVersion).Minor.ToString(),
                  m_ProductName,
                  attachment,
                  m_Device.DeviceData.Address.GroupAbbrCollection);

              // Logged before sending, so a request that throws is still in the log.
              myLogger.XmlLog("WriteGroupAbbrByPackageVLAN_In", strRequest);

              // Sends the whole GroupAbbrCollection in one request. A rejection fails all of it.
              strResponse = m_Req.Request("AppReqSetPackageData", startNum, timeout,
                  strRequest, attachment, isCompleted);
              m_Response = strResponse;
              myLogger.XmlLog("WriteGroupAbbrByPackageVLAN_Out", strResponse);

              myLogger.log(attachment, "WriteGroupAbbrByPackageVLAN_AttachmentFile", "");

              // There is no per-entry failure mapping here: any response other than an Ack returns
              // false.
              if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
              {
                  myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                      GetMessageResource("GroupAbbr")), "I");
              }
              else
              {
                  // If GetFault throws, the catch below returns false and m_Fault keeps its
                  // earlier value.
                  m_Fault = CMessageUtility.GetFault(strResponse, m_MessageNamespace);
                  myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                      GetMessageResource("GroupAbbr")), "E");
                  return false;
              }

              // True only when the device acknowledged the group package.
              return true;
          }
          catch (Exception)
          {
              // Exceptions from building, sending or parsing end here, and the finally cleanup
              // still runs.
              return false;
          }
          finally
          {
              // Unlike the abbreviation package, a delete failure here propagates out of finally.
              if (File.Exists(attachment))
              {
                  // Runs after the return value is fixed. An exception thrown here still escapes
                  // to the caller.
                  File.Delete(attachment);
              }
          }
      }
      #endregion グループ短縮スキャナ設定情報パッケージ登録メソッド VLAN対応追加*

      #region プログラムキー情報パッケージ登録メソッド VLAN対応追加*
      /// <summary>
      /// プログラムキー情報パッケージ登録処理を行います。
      /// </summary>
      /// <param name="bActiveJobChk">ActiveJobCheck有無</param>
      /// <returns>処理結果</returns>
      public bool WriteProgramKeyByPackageVLAN(bool bActiveJobChk)
      {
          // Returns true without creating a package file or incrementing m_FileID.
          if (!isSupportProgramKey())
          {
              // プログラムキーパッケージをサポートしない場合は正常終了
              return true;
          }
          // リクエスト用パラメータ
          string strResponse = null;
          string strRequest = null;
          int startNum = 0;
          int timeout = 1000; // sec
          bool isCompleted = true;

          // パッケージ
          CAppReqSetPackageData req = new CAppReqSetPackageData();
          // Each call gets its own file name from getAttachFileName with the "tmppkgp0" prefix.
          string attachment = getAttachFileName("tmppkgp0");

          try
          {
              // リクエスト情報作成
              req.OperatorInfo.AuthKey = m_AuthKey;
              // ActiveJobCheck有無
              if (bActiveJobChk)
              {
                  // ActiveJobCheck replaces the LockKey. The two are never sent together.
                  req.LockKey = null;
                  req.ActiveJobCheck = true;
              }
              else
              {
                  req.LockKey = m_LockKey;
                  req.ActiveJobCheck = false;
              }

              // Only the item type and the collection written to the file differ from the group
              // abbreviation request.
              req.RequestItem = CAppReqSetPackageData.RequestItemEnum.ProgramKey;
              req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
              req.ReportInfo.Address = m_MyAddress;
              req.ReportInfo.PortNo = m_CurrentCallbackPort;
              req.Operation = CAppReqSetPackageData.OperationEnum.Add;
              req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
              req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
              // Like the other writers, this consumes one FileID even if the request later fails.
              m_FileID++;
              req.FileID = m_FileID;
              // Serialized before MakeProgramPackageDataVLAN writes the program keys to the
              // attachment.
              strRequest = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);

              // Support_16512_V51FW機能強化対応 [Case:4040473]
              SetHDDStatusInMessageHeader();// #33228対応
              // プログラムキー情報ファイル作成
              CMessageUtility.MakeProgramPackageDataVLAN(
                  ((DataModelsVersion)this.m_OapVersion).Major.ToString(),
                  ((DataModelsVersion)this.m_OapVersion).Minor.ToString(),
                  m_ProductName,
                  attachment,
                  m_Device.DeviceData.Address.ProgramKeyCollection);

              // Request and response are logged under the program key tags, next to the attachment
              // path logged below.
              myLogger.XmlLog("WriteProgramKeyByPackageVLAN_In", strRequest);

              // All program keys in the collection go in one request, with the CSV attached.
              strResponse = m_Req.Request("AppReqSetPackageData", startNum, timeout, 
                  strRequest, attachment, isCompleted);
              m_Response = strResponse;
              myLogger.XmlLog("WriteProgramKeyByPackageVLAN_Out", strResponse);

              myLogger.log(attachment, "WriteProgramKeyByPackageVLAN_AttachmentFile", "");

              // An Ack logs success with the "ProgramKey" resource name. Any other response is a
              // failure.
              if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
              {
                  myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                      GetMessageResource("ProgramKey")), "I");
              }
              else
              {
                  // Stores the fault for the caller before false is returned.
                  m_Fault = CMessageUtility.GetFault(strResponse, m_MessageNamespace);
                  myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"),
                      GetMessageResource("ProgramKey")), "E");
                  return false;
              }

              // True only when the device acknowledged the program key package.
              return true;
          }
          catch (Exception)
          {
              // The catch returns false, and the finally block then removes the package file.
              return false;
          }
          finally
          {
              // Runs on success, rejection and exception alike. The file exists only if the
              // builder got far enough to create it.
              if (File.Exists(attachment))
              {
                  // As in the group abbreviation writer, a failed delete propagates out of the
                  // finally block.
                  File.Delete(attachment);
              }
          }
      }
      #endregion プログラムキー情報パッケージ登録メソッド VLAN対応追加*
      #endregion
    }
}
