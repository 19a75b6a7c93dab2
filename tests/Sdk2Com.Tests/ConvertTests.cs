/*
 * Checks how device data of older and newer versions is brought into the V30B form. Whole devices
 * of several versions are built, passed as the only element of the device array to
 * CDataObjectConverter.ConvertDevice together with an empty CDevice and a default CAppOption, and
 * the DeviceDataB02 it returns is checked member by member. Other tests call
 * CTransferByReflection.Transfer directly on small paired types that hold an older and a newer
 * shape. Two tests call CVersionConvertUtility.IsFaxAddress and CAuthConvert.ConvertItem on their
 * own. Every test builds its own objects and shares no state with the others.
 */
using System;
using DRADEVIO.bt.psa.v2.DataObject;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using System.Collections.Specialized;
using V30BAddress = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using Xunit;
using V711 = DRADEVIO.bt.psa.v4.DataObjectV711;
using V719 = DRADEVIO.bt.psa.v4.DataObjectV719;
using V751 = DRADEVIO.bt.psa.v4.DataObjectV751;
using V52 = DRADEVIO.bt.psa.v4.DataObjectV52;
using V30BParameter = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;

namespace Sdk2Com.Tests
{
    /// <summary>The version conversion: an older device's data brought to the common V30B form.</summary>
    public class ConvertTests
    {
        /// <summary>
        /// A V711 device gets two speed-dial entries, IP filter ranges, an Active Directory domain,
        /// a tracking type and card settings. After conversion the test expects the entry marked
        /// Del to be left out and every other value to reach its V30B member.
        /// </summary>
        [Fact]
        public void AV711DeviceIsConvertedToV30B()
        {
            var source = new V711.CDevice();
            var data = source.DeviceDataB02;
            // The Mod entry carries a reading and a language, and both must come out unchanged on
            // the single entry of the result.
            var kept = new V711.Device.Address.CAbbr { EditFlag = V711.Device.Common.CEnumDefine.EEditFlag.Mod, Furigana = "YAMADA", Language = "Japanese" };
            // Because this entry is marked Del, it is expected to be absent, so the result's
            // AbbrCollection holds one item, not two.
            var dropped = new V711.Device.Address.CAbbr { EditFlag = V711.Device.Common.CEnumDefine.EEditFlag.Del, Furigana = "SUZUKI" };
            data.Address.AbbrCollection.Add(kept);
            data.Address.AbbrCollection.Add(dropped);

            data.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = true;
            data.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth";
            data.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Felica";
            var auth = data.Authentication.AuthSetting;
            auth.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = true;
            for (int i = 1; i <= 5; i++)
            {
                auth.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(new V711.Device.UserAuth.CIPAddressRange { StartAddress = "10.0.0." + i, EndAddress = "10.0.0." + (i + 10) });
            }
            auth.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(new V711.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo { ActiveDirectoryDomain = "corp.example", Entry = "On", Index = "1" });
            auth.TrackMode.TrackType = "Department";

            var result = CDataObjectConverter.ConvertDevice(new CDevice(), new IDevice[] { source }, new CAppOption()).DeviceDataB02;

            Assert.Single(result.Address.AbbrCollection);
            Assert.Equal("YAMADA", result.Address.AbbrCollection[0].Furigana);
            Assert.Equal("Japanese", result.Address.AbbrCollection[0].Language);
            var ranges = result.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings;
            Assert.True(ranges.IsIPFilterAllow);
            Assert.Equal(5, ranges.IPAddressRangeList.Count);
            // The V30B list is read back through a cast to CAddressRange. Its Index is expected to
            // be "3", its position counted from 1, even though the source range set no index.
            var third = (V30BParameter.CAddressRange)ranges.IPAddressRangeList[2];
            Assert.Equal<object>("10.0.0.3", third.StartAddress);
            Assert.Equal<object>("10.0.0.13", third.EndAddress);
            Assert.Equal<object>("3", third.Index);
            var domains = result.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList;
            Assert.Equal(1, domains.Count);
            Assert.Equal<object>("corp.example", ((V30BParameter.CActiveDirectoryDomainInfo)domains[0]).ActiveDirectoryDomain);
            Assert.Equal("Department", result.Authentication.AuthSetting.TrackMode.TrackType);
            Assert.Equal("CardAuth", result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod);
            Assert.Equal("Felica", result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType);
        }

        /// <summary>
        /// PropToField copies the source's properties into the target's fields. Because TrackType
        /// sits two levels down, under TrackMode, its arrival shows that nested objects are copied
        /// member by member too, not only top-level values.
        /// </summary>
        [Fact]
        public void TheReflectionCopyCarriesANewerVersionsPropertiesIntoTheV30BFieldsNestedObjectsIncluded()
        {
            var source = new V711.Device.UserAuth.CAuthSetting();
            source.TrackMode.TrackType = "Department";
            object target = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting();

            // Transfer takes the target by ref as an object, so the target is declared as object
            // here and cast back when it is read.
            CTransferByReflection.Transfer(source, ref target, CTransferByReflection.CopyMethod.PropToField);

            Assert.Equal("Department", ((DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting)target).TrackMode.TrackType);
        }

        [Fact]
        public void ThePropertyCopyCarriesAnOlderVersionsPropertiesIntoTheV30Properties()
        {
            // Properties of a V23 group entry are copied into a V30 group entry. The three values
            // are joined so that one assertion shows all of them.
            var source = new DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CGroupAbbr { GroupAbbrNo = "3", Name = "Sales", SendGroup = "Fax" };
            object target = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr();

            CTransferByReflection.Transfer(source, ref target, CTransferByReflection.CopyMethod.PropToProp);

            var group = (DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr)target;
            Assert.Equal("3 Sales Fax", group.GroupAbbrNo + " " + group.Name + " " + group.SendGroup);
        }

        /// <summary>An older and a newer version of an object with a date field, as the field copy pairs them.</summary>
        public class DatedOld { public DateTime Changed = new DateTime(2031, 5, 6); public string Name = "Alpha"; }
        /// <summary>
        /// The newer shape has the same field names, with the date in the same position as in
        /// DatedOld.
        /// </summary>
        public class DatedNew { public DateTime Changed; public string Name = ""; }

        [Fact]
        public void TheFieldCopyCarriesTheFieldsBesideADateField()
        {
            object target = new DatedNew();

            // FieldToField pairs the fields by name. Only Name is checked, so the test shows that
            // the date field beside it does not keep the string from being copied.
            CTransferByReflection.Transfer(new DatedOld(), ref target, CTransferByReflection.CopyMethod.FieldToField);

            Assert.Equal("Alpha", ((DatedNew)target).Name);
        }

        /// <summary>An older and a newer version of an object with a number, a flag, an enum and a date, as properties and as
        /// fields; the enums are of different types that share their names, and the older one has a name the newer lacks.</summary>
        public enum OldMode { Off, Fax, Scan, Relay }
        /// <summary>
        /// The names come in another order than in OldMode. Fax is 1 in OldMode but 2 here, so a
        /// copy by number would turn Fax into Off (1). The expected Fax therefore proves the copy
        /// goes by name. Relay (3) has no counterpart here.
        /// </summary>
        public enum NewMode { Scan, Off, Fax }
        public class CountedOld
        {
            public int Count { get; set; } = 7;
            public bool IsOn { get; set; } = true;
            public OldMode Mode { get; set; } = OldMode.Fax;
            public OldMode Forward { get; set; } = OldMode.Relay;
            public DateTime Changed { get; set; } = new DateTime(2031, 5, 6);
            public string Name { get; set; } = "Alpha";
        }
        public class CountedNewProperties
        {
            public int Count { get; set; }
            public bool IsOn { get; set; }
            public NewMode Mode { get; set; }
            /// <summary>
            /// This starts at Off rather than at the default Scan, so a member left as it was shows
            /// up as Off in the expected text.
            /// </summary>
            public NewMode Forward { get; set; } = NewMode.Off;
            public DateTime Changed { get; set; }
            public string Name { get; set; } = "";
            /// <summary>
            /// Every member is joined into one line so each test can check all of them with a
            /// single assertion. The date is written year-month-day so the text does not depend on
            /// the culture.
            /// </summary>
            public override string ToString() { return Count + " " + IsOn + " " + Mode + " " + Forward + " " + Changed.ToString("yyyy-MM-dd") + " " + Name; }
        }
        public class CountedNewFields
        {
            /// <summary>
            /// This is a long while the source's Count is an int, and the test still expects 7 to
            /// arrive across the change of type.
            /// </summary>
            public long Count;
            public bool IsOn;
            public NewMode Mode;
            public NewMode Forward = NewMode.Off;
            public DateTime Changed;
            public string Name = "";
            public override string ToString() { return Count + " " + IsOn + " " + Mode + " " + Forward + " " + Changed.ToString("yyyy-MM-dd") + " " + Name; }
        }

        [Fact]
        public void ThePropertyCopyCarriesNumbersFlagsEnumsByNameAndDates()
        {
            object target = new CountedNewProperties();

            // Trace: Count 7 and IsOn True are copied as they are. Mode Fax goes by name to
            // NewMode.Fax. Forward Relay finds no matching name and stays Off. The date and Name
            // follow, which gives the expected text.
            CTransferByReflection.Transfer(new CountedOld(), ref target, CTransferByReflection.CopyMethod.PropToProp);

            // Relay, which the newer enum lacks, leaves its member as it was
            Assert.Equal("7 True Fax Off 2031-05-06 Alpha", target.ToString());
        }

        [Fact]
        public void ThePropertyToFieldCopyCarriesNumbersFlagsEnumsByNameAndDates()
        {
            object target = new CountedNewFields();

            CTransferByReflection.Transfer(new CountedOld(), ref target, CTransferByReflection.CopyMethod.PropToField);

            Assert.Equal("7 True Fax Off 2031-05-06 Alpha", target.ToString());
        }

        /// <summary>
        /// A V751 user marked Overwrite, with copy and scan allowed, is converted together with an
        /// entry that has ECM off. The test expects copy and scan to stay true, print to stay false
        /// because it was never set, the entry's fax flag to stay true, and the auth mode's
        /// public-user flag to carry over.
        /// </summary>
        [Fact]
        public void AV751DevicesUsersKeepTheirFunctionPermissionsAndItsEntriesTheirFaxFlags()
        {
            // plugin 001's data, as its bulk-copy task hands it over
            var source = new V751.CDevice();
            var data = source.DeviceDataB02;
            var user = new V751.Device.UserAuth.CUserInfo { EditFlag = V751.Device.Common.CEnumDefine.EEditFlag.Overwrite };
            user.AuthUserSetting.UserName = "user1";
            user.AuthUserSetting.FunctionLimit.IsEnableCopy = true;
            user.AuthUserSetting.FunctionLimit.IsEnableScan = true;
            data.Authentication.UserCollection.Add(user);
            var abbr = new V751.Device.Address.CAbbr { EditFlag = V751.Device.Common.CEnumDefine.EEditFlag.Overwrite, Name = "Alice" };
            abbr.FaxConfiguration.FaxCommonMode.IsEcmOFF = true;
            data.Address.AbbrCollection.Add(abbr);
            data.Authentication.AuthSetting.AuthMode.IsPublicUser = true;

            var result = CDataObjectConverter.ConvertDevice(new CDevice(), new IDevice[] { source }, new CAppOption()).DeviceDataB02;

            var limit = result.Authentication.UserCollection[0].AuthUserSetting.FunctionLimit;
            Assert.Equal("True True False", limit.IsEnableCopy + " " + limit.IsEnableScan + " " + limit.IsEnablePrint);
            Assert.True(result.Address.AbbrCollection[0].FaxConfiguration.FaxCommonMode.IsEcmOFF);
            Assert.True(result.Authentication.AuthSetting.AuthMode.IsPublicUser);
        }

        [Fact]
        public void AMemberNullOnEitherSideIsPassedOverAndTheMembersAfterItAreConverted()
        {
            // a V5.2 entry without a language (null in the source)
            var v52 = new V52.CDevice();
            var entry = new V52.Device.Address.CAbbr { EditFlag = V52.Device.Common.CEnumDefine.EEditFlag.ADD };
            // SmimeData is set so that the assertion shows the conversion went on past the entry's
            // null member and reached this one.
            entry.SendConfiguration.AddressInfo.SmimeData = "NotExist";
            v52.DeviceDataB02.Address.AbbrCollection.Add(entry);

            var fromV52 = CDataObjectConverter.ConvertDevice(new CDevice(), new IDevice[] { v52 }, new CAppOption()).DeviceDataB02;

            Assert.Equal("NotExist", fromV52.Address.AbbrCollection[0].SendConfiguration.AddressInfo.SmimeData);

            // plugin 004's authentication mode, whose IdP cache setting the V30B form holds as an empty member (null in the target)
            var v719 = new V719.CDevice();
            var mode = v719.DeviceDataB02.Authentication.AuthSetting.AuthMode;
            // Both are set to On, and one joined string checks that both were converted despite
            // the member the target holds as null.
            mode.PublicUser = "On";
            mode.SendAddressLimit = "On";

            var fromV719 = CDataObjectConverter.ConvertDevice(new CDevice(), new IDevice[] { v719 }, new CAppOption()).DeviceDataB02;

            Assert.Equal("On On", fromV719.Authentication.AuthSetting.AuthMode.PublicUser + " " + fromV719.Authentication.AuthSetting.AuthMode.SendAddressLimit);
        }

        [Fact]
        public void AV719UsersCardTypeIsConvertedBesideItsAuthenticationDataType()
        {
            // plugin 004's user with card data: the data type is held as text (the enum's number), the V30B form holds an enum
            var source = new V719.CDevice();
            var user = new V719.Device.UserAuth.CUserInfo { EditFlag = V719.Device.Common.CEnumDefine.EEditFlag.ADD };
            user.AuthUserSetting.UserName = "user1";
            // Only CardType is checked below, and its arrival shows that turning this text into
            // the V30B enum did not stop the conversion of the user.
            user.UserAuthData.AuthDataType = "2";
            user.UserAuthData.CardType = "Felica";
            source.DeviceDataB02.Authentication.UserCollection.Add(user);

            var result = CDataObjectConverter.ConvertDevice(new CDevice(), new IDevice[] { source }, new CAppOption()).DeviceDataB02;

            Assert.Equal("Felica", result.Authentication.UserCollection[0].UserAuthData.CardType);
        }

        [Fact]
        public void AProgramKeyIsAFaxKeyWhenItsSpeedDialOrGroupIsAFaxEntry()
        {
            // Speed dial 7 and group 3 are the entries that count as fax in the checks below.
            var faxAbbrs = new StringCollection { "7" };
            var faxGroups = new StringCollection { "3" };
            var key = new V30BAddress.CProgramKey();
            var address = key.SendConfiguration.AddressInfo;

            address.SendMode = "Abbr";
            // "007" is expected to match "7" in the list, so leading zeros do not count in the
            // comparison.
            address.AbbrNo = "007";
            Assert.True(CVersionConvertUtility.IsFaxAddress(key, faxAbbrs, faxGroups));
            // Speed dial 8 is not in the fax list, so a key in Abbr mode that points to it is not
            // a fax key.
            address.AbbrNo = "8";
            Assert.False(CVersionConvertUtility.IsFaxAddress(key, faxAbbrs, faxGroups));

            address.SendMode = "GroupAbbr";
            // In GroupAbbr mode the group number is looked up instead, and "03" matches "3" in the
            // same way.
            address.GroupAbbrNo = "03";
            Assert.True(CVersionConvertUtility.IsFaxAddress(key, faxAbbrs, faxGroups));

            address.SendMode = "Email";
            // An Email key is expected not to count as fax, even though the group number set above
            // still matches a fax group.
            Assert.False(CVersionConvertUtility.IsFaxAddress(key, faxAbbrs, faxGroups));
            address.SendMode = "SipFax";
            // A SipFax key is expected to count as fax.
            Assert.True(CVersionConvertUtility.IsFaxAddress(key, faxAbbrs, faxGroups));
        }

        [Fact]
        public void AV30PublicUsersPrintAndPrintSendLimitsAreConvertedEachToItsOwn()
        {
            var source = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthSetting();
            source.PublicUserSetting.FunctionLimit.EnablePrint = "On";
            source.PublicUserSetting.FunctionLimit.EnablePrintSend = "Off";

            // The V30 setting is converted on its own. Print and PrintSend get different values,
            // so a swap, or one value copied into both, would fail the assertions.
            var limit = CAuthConvert.ConvertItem(source).PublicUserSetting.FunctionLimit;

            Assert.Equal("On", limit.EnablePrint);
            Assert.Equal("Off", limit.EnablePrintSend);
        }
    }
}
