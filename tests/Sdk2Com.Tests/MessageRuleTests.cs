/*
 * Exercises CMessageUtility's reading of SOAP replies and package files and
 * CVersionConvertUtility's conversion of settings between device versions. Each test builds its
 * input in memory or in a temporary file and asserts on the result. Replies share one envelope
 * template whose body is filled by string.Format, and each reply element is declared in the
 * namespace held in Ns, which is also passed to each parsing call. Tests that need a file delete
 * it in a finally block, so a failed assertion leaves no file behind. The tests share no state.
 */
using System.Linq;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using Xunit;

namespace Sdk2Com.Tests
{
    /// <summary>Rules of the reply parsing and the function-limit conversion the jobs rest on.</summary>
    public class MessageRuleTests
    {
        /// <summary>
        /// Used both as the xmlns of every reply element and as the namespace argument of every
        /// parsing call, so the two stay identical.
        /// </summary>
        private const string Ns = "http://www.dradevio.com/service/OpenAPI-6-9";
        /// <summary>
        /// Envelope with a single {0} placeholder inside Body, where string.Format puts the reply
        /// element.
        /// </summary>
        private const string Env = "<SOAP-ENV:Envelope xmlns:SOAP-ENV=\"http://schemas.xmlsoap.org/soap/envelope/\"><SOAP-ENV:Body>{0}</SOAP-ENV:Body></SOAP-ENV:Envelope>";

        [Fact]
        public void AResultOtherThanSuccessIsNoAckAndItsErrorListIsRead()
        {
            // A Result of Success inside ResultInfo is the form expected to count as an
            // acknowledgement.
            string ok = string.Format(Env, "<m:AppResGetAbbr xmlns:m=\"" + Ns + "\"><ResultInfo><Result>Success</Result></ResultInfo></m:AppResGetAbbr>");
            // Same shape, but Result is SetError and a SetErrorList carries one entry with ID 12
            // and code Duplicate.
            string failed = string.Format(Env, "<m:AppResSyncSetPackageData xmlns:m=\"" + Ns + "\"><ResultInfo><Result>SetError</Result>"
                + "<SetErrorList><SetErrorInfo><ID>12</ID><SetErrorCode>Duplicate</SetErrorCode></SetErrorInfo></SetErrorList></ResultInfo></m:AppResSyncSetPackageData>");

            Assert.True(CMessageUtility.IsAck(ok, Ns));
            Assert.False(CMessageUtility.IsAck(failed, Ns));
            // The Result text is expected back as faultcode and each SetErrorInfo as an ErrorList
            // item, with ID kept as the string "12".
            var fault = CMessageUtility.GetFault(failed, Ns);
            Assert.Equal("SetError", fault.faultcode);
            Assert.Equal("12", fault.ErrorList[0].ID);
            Assert.Equal("Duplicate", fault.ErrorList[0].SetErrorCode);
        }

        [Fact]
        public void APackageFaultMarksTheEntriesItsErrorListNamesAsFailedDuringAJob()
        {
            // Here the error arrives as a SOAP Fault whose detail holds ErrorDetails and the
            // SetErrorList rather than a ResultInfo; the only entry named is ID 2 with
            // GeneralDuringJobExist.
            string fault = string.Format(Env, "<SOAP-ENV:Fault><faultcode>SOAP-ENV:Server</faultcode><detail><m:Result xmlns:m=\"" + Ns + "\"><ErrorDetails>SetError</ErrorDetails>"
                + "<SetErrorList><SetErrorInfo><ID>2</ID><SetErrorCode>GeneralDuringJobExist</SetErrorCode></SetErrorInfo></SetErrorList></m:Result></detail></SOAP-ENV:Fault>");
            var list = new CAbbrCollection();
            list.Add(new CAbbr { AbbrNo = "1" });
            list.Add(new CAbbr { AbbrNo = "2" });

            // The list is passed by ref and changed in place; only the entry whose AbbrNo matches
            // the listed ID 2 is flagged, so list[0] with AbbrNo 1 stays unflagged.
            Assert.True(CMessageUtility.SetWriteFailedStatusForAbbrForPackage(fault, Ns, ref list));
            Assert.False(list[0].IsWriteFailDuringJobExecution);
            Assert.True(list[1].IsWriteFailDuringJobExecution);
        }

        [Fact]
        public void AnEntryNamedAfterTheFirstInTheFailedListIsFoundThere()
        {
            // AbbrNgList names entries 3 and 5; 5 is second, so the lookup has to go past the
            // first entry to find it.
            string reply = string.Format(Env, "<m:AppResSetAbbr xmlns:m=\"" + Ns + "\"><AbbrNgList><Abbr><AbbrNo>3</AbbrNo></Abbr><Abbr><AbbrNo>5</AbbrNo></Abbr></AbbrNgList></m:AppResSetAbbr>");

            Assert.True(CMessageUtility.CheckFailedAbbrForActiveJob(reply, Ns, "5"));
            // 4 is not in the list, so the answer is false.
            Assert.False(CMessageUtility.CheckFailedAbbrForActiveJob(reply, Ns, "4"));
        }

        [Fact]
        public void TheProgramKeyPackageLeavesOutAKeyTheBulkCopyDropped()
        {
            var keys = new CProgramKeyCollection();
            // EditFlag NEW marks the key expected to appear in the written package.
            keys.Add(new CProgramKey { KeyNo = "1", Name = "KeptKey", EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NEW });
            // EditFlag DELETE marks the key expected to be left out of the written text.
            keys.Add(new CProgramKey { KeyNo = "2", Name = "DroppedKey", EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.DELETE });
            // GetTempFileName creates an empty file that the package writer fills; the finally
            // block deletes it whatever the assertions do.
            string file = System.IO.Path.GetTempFileName();
            try
            {
                // The check is then on the raw text, so a key counts as written when its Name
                // appears anywhere in the file.
                Assert.True(CMessageUtility.MakeProgramPackageData("6", "9", "Model", file, keys));
                string text = System.IO.File.ReadAllText(file);
                Assert.Contains("KeptKey", text);
                Assert.DoesNotContain("DroppedKey", text);
            }
            finally
            {
                System.IO.File.Delete(file);
            }
        }

        [Fact]
        public void AReplyWithoutEntriesGivesAnEmptyList()
        {
            // A Success reply with no entry elements at all.
            string empty = string.Format(Env, "<m:AppResGetAbbr xmlns:m=\"" + Ns + "\"><ResultInfo><Result>Success</Result></ResultInfo></m:AppResGetAbbr>");
            var list = new CAbbrCollection();
            // The return is the number of entries added, 0 here, and the passed list stays empty.
            Assert.Equal(0, CMessageUtility.SetAbbrList(empty, Ns, list));
            Assert.Equal(0, list.Count);
        }

        [Fact]
        public void AUsersReferGroupsAreReadFromTheUserPackageWithTheirEnableValues()
        {
            string file = System.IO.Path.GetTempFileName();
            try
            {
                // A #UserAuth header, a tab-separated column line, one data row and an @End
                // marker; ReferGroupNoList 2:5 and ReferGroupEnableList true:false are
                // colon-separated and paired by position, so group 2 gets true and group 5 gets
                // false.
                System.IO.File.WriteAllText(file, "#UserAuth\r\nAuthNo\tUserType\tUserName\tEnableReferGroup\tReferGroupNoList\tReferGroupEnableList\r\n"
                    + "1\tNormal\tuser_0001\tOn\t2:5\ttrue:false\r\n@End\r\n");
                var users = new CUserInfoCollection();
                var publicUser = new CAuthUserSetting();

                // The file path and public user are passed by ref; the return counts the user rows
                // read, 1 here.
                Assert.Equal(1, CMessageUtility.SetAuthData_CSV("", ref file, users, ref publicUser, new CAppOption(), "1.3.6.1.4.1.18334.1.1.1.2.1.169.2.1"));

                var groups = users[0].AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Cast<CUserReferLicenceGroup>();
                // Groups are expected in the order the list columns give them.
                Assert.Equal(new[] { "2 true", "5 false" }, groups.Select(g => g.ReferGroupNo + " " + g.Enable).ToArray());
            }
            finally
            {
                System.IO.File.Delete(file);
            }
        }

        [Fact]
        public void ASourcesCardAuthenticationBecomesNoneForATargetWithoutDeviceAuthentication()
        {
            // The target device has no device authentication.
            var target = new CAuthDeviceSetting { DeviceAuthMethod = "None" };
            var source = new CAuthDeviceSetting { DeviceAuthMethod = "CardAuth" };
            source.CardAuthSetting.CardType = "Felica";

            // The source setting is the one changed: with the target at None, the source's
            // CardAuth becomes None and its card type is cleared to an empty string.
            CVersionConvertUtility.UpdateAuthDeviceSetting(new CEnableCardType(), target, source, new DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion { Major = 6, Minor = 9 });

            Assert.Equal("None", source.DeviceAuthMethod);
            Assert.Equal("", source.CardAuthSetting.CardType);
        }

        [Fact]
        public void MonochromeDevicesGetBlackOnlyAsAllAndUnknownLimitsOff()
        {
            var track = new CTrackInfo();
            // BlackOnly, Off and a value the conversion does not keep cover its three outcomes.
            track.TrackSetting.FunctionLimit.EnableCopy2 = "BlackOnly";
            track.TrackSetting.FunctionLimit.EnablePrint2 = "Off";
            track.TrackSetting.FunctionLimit.EnablePrintSend2 = "Colour";

            // On a monochrome device BlackOnly becomes All, Off stays Off, and Colour becomes Off.
            CVersionConvertUtility.updateTrackFunctionLimitForV5Monochrom(track);

            Assert.Equal("All", track.TrackSetting.FunctionLimit.EnableCopy2);
            Assert.Equal("Off", track.TrackSetting.FunctionLimit.EnablePrint2);
            Assert.Equal("Off", track.TrackSetting.FunctionLimit.EnablePrintSend2);
        }

        // The card authentication package (#CardAuthData) and the package-write result report.

        private static int ReadCardPackage(string rows, CUserInfoCollection users)
        {
            // Writes the rows under a #CardAuthData header and column line, closes them with @End
            // and parses the file against the given users, returning the count of rows read; each
            // row passed in must end with CRLF.
            string file = System.IO.Path.GetTempFileName();
            try
            {
                System.IO.File.WriteAllText(file, "#CardAuthData\r\nUserNo\tDeviceAuthMethod\tCardType\tAuthDataSize\tAuthData\r\n" + rows + "@End\r\n");
                // The users collection is filled in place, each row going to the user whose AuthNo
                // equals its UserNo.
                return CMessageUtility.SetUserAuthData_CSV_Card("", ref file, users, "Felica");
            }
            finally
            {
                System.IO.File.Delete(file);
            }
        }

        private static CUserInfoCollection CardUsers(params string[] numbers)
        {
            // Users carry only an AuthNo, one per number and in the given order, so test rows can
            // be matched to them.
            var users = new CUserInfoCollection();
            foreach (string no in numbers)
            {
                var user = new CUserInfo();
                user.AuthUserSetting.AuthNo = no;
                users.Add(user);
            }
            return users;
        }

        [Fact]
        public void CardRowsWithAnEmptyOrNumericDeviceAuthMethodAreStillRead()
        {
            var users = CardUsers("1", "2");

            // Row 1 has an empty DeviceAuthMethod and row 2 the number 7; both rows are still
            // counted and their AuthData stored.
            Assert.Equal(2, ReadCardPackage("1\t\tFelica\t8\tAQIDBAUGBwg=\r\n2\t7\tFelica\t8\tCAcGBQQDAgE=\r\n", users));
            Assert.Equal("0102030405060708", users[0].UserAuthData.AuthData);
            Assert.Equal("0807060504030201", users[1].UserAuthData.AuthData);
            // A user whose row carries card data is marked Exist.
            Assert.Equal("Exist", users[1].AuthUserSetting.CardAuthData);
        }

        [Fact]
        public void ACardRowsDeviceAuthMethodIsReadAsTheMethodName()
        {
            var users = CardUsers("1", "2");

            // Row 2 has AuthDataSize 0 and an empty AuthData field.
            Assert.Equal(2, ReadCardPackage("1\tCardAuth\tFelica\t8\tAQIDBAUGBwg=\r\n2\tBiometricAuth\tFelica\t0\t\r\n", users));
            Assert.Equal("0102030405060708", users[0].UserAuthData.AuthData);
            // The method text is kept on the user's auth data as written in the row.
            Assert.Equal("CardAuth", users[0].UserAuthData.DeviceAuthMethod);
            Assert.Equal("BiometricAuth", users[1].UserAuthData.DeviceAuthMethod);
            // With no card data the user is marked NoExist.
            Assert.Equal("NoExist", users[1].AuthUserSetting.CardAuthData);
        }

        [Fact]
        public void ACardRowForAnUnknownUserCountsTowardsTheRowsOfThePage()
        {
            var users = CardUsers("1");

            // The reader of the paged package ends the paging at a count below the page size.
            Assert.Equal(2, ReadCardPackage("9\tCardAuth\tFelica\t8\tCAcGBQQDAgE=\r\n1\tCardAuth\tFelica\t8\tAQIDBAUGBwg=\r\n", users));
            Assert.Equal("0102030405060708", users[0].UserAuthData.AuthData);
        }

        [Fact]
        public void APackageWriteResultForARequestItemAfterProgramSmimeIsRead()
        {
            // RequestItem is read into a typed value whose ToString returns the element text, and
            // FileID text 3 becomes the integer 3.
            string report = "<m:DevRptSetPackageDataResult xmlns:m=\"" + Ns + "\"><RequestItem>DateTimeSetting</RequestItem><FileID>3</FileID>"
                + "<ResultInfo><Result>Success</Result></ResultInfo></m:DevRptSetPackageDataResult>";

            var result = CMessageUtility.SetDevRptSetPackageDataResult(report, Ns);

            Assert.NotNull(result);
            Assert.Equal("DateTimeSetting", result.RequestItem.ToString());
            Assert.Equal(3, result.FileID);
        }

        // The version conversion of authentication data with parts left unset.

        [Fact]
        public void AUserSelectTrackTypeBecomesAccountPasswordWithoutConversionWhenNoUsersArePresent()
        {
            // UserCollection is null, so there are no users to convert.
            var auth = new CAuthentication { UserCollection = null };
            auth.AuthSetting.TrackMode.TrackType = "UserSelect";

            // With no users, a TrackType of UserSelect is expected to become AccountPassword.
            CVersionConvertUtility.UpdateAuth(auth, new DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion { Major = 4, Minor = 2 }, false, "");

            Assert.Equal("AccountPassword", auth.AuthSetting.TrackMode.TrackType);
        }

        [Fact]
        public void AnUnsetNoAuthPrintBecomesEmptyWhenAMonochromeSourcesLimitsAreMadeColour()
        {
            var setting = new CAuthSetting();
            // NoAuthPrintOn is left null to check that it comes back as an empty string.
            setting.CommonMode.NoAuthPrintOn = null;
            setting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = "All";
            setting.PublicUserSetting.FunctionLimit.EnablePrint2 = "On";

            // Moving a monochrome source's limits to colour turns All on EnableCopy and On on
            // EnablePrint2 into BlackOnly.
            CVersionConvertUtility.updateAuthSettingFunctionLimitForV5ColorFromMonochrome(setting, new CAppOption());

            Assert.Equal("", setting.CommonMode.NoAuthPrintOn);
            Assert.Equal("BlackOnly", setting.AuthMode.ServerSetting.FunctionLimit.EnableCopy);
            Assert.Equal("BlackOnly", setting.PublicUserSetting.FunctionLimit.EnablePrint2);
        }

        // The bulk-copy writer's per-entry conversion.

        [Fact]
        public void AnEntrysFaxFlagsAreMadeLowerCaseBesideItsUnsetLanguage()
        {
            var entry = new CAbbr();
            // Language is left null to check that the fax flags are still converted beside it.
            entry.Language = null;
            entry.SendConfiguration.AddressInfo.SendMode = "Fax";
            entry.FaxConfiguration.FaxCommonMode.Overseas = "True";
            entry.FaxConfiguration.FaxCommonMode.Ecm = "FALSE";

            // Overseas True and Ecm FALSE are both expected in lower case, whatever their casing.
            CVersionConvertUtility.UpdateAbbr(entry, new DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion { Major = 4, Minor = 2 });

            Assert.Equal("true", entry.FaxConfiguration.FaxCommonMode.Overseas);
            Assert.Equal("false", entry.FaxConfiguration.FaxCommonMode.Ecm);
        }
    }
}
