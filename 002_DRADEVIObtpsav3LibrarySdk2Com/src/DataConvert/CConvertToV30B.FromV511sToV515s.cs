/*
 * Converts device data from four v4 source schemas (v511s, v512s, v513s and v515s) into a new v3
 * v30B CDeviceData, with one static method per source version. Every method runs the same fixed
 * sequence: it rebuilds the abbreviation, group abbreviation and program key collections, then
 * sets the auth setting and the device authentication values, then the user and track collections,
 * and finally the licence setting. The field mapping of single entries is left to version-specific
 * overloads on CAbbrConvert, CGroupAbbrConvert, CProgramKeyConvert, CAuthConvert, CUserConvert,
 * CTrackConvert and CReferLicenceConvert, so these methods only decide which entries pass and set
 * their edit flags. The aliases are needed because every version namespace declares types with the
 * same names, and the prefix picks which version's CDeviceData, CAbbr or CEnumDefine is meant. The
 * methods use no fields of the class and do not call each other, so they can be called in any
 * order.
 */
using DRADEVIO.bt.psa.v4.DataObjectV511s;
using DRADEVIO.bt.psa.v4.DataObjectV512s;
using DRADEVIO.bt.psa.v4.DataObjectV513s;
using DRADEVIO.bt.psa.v4.DataObjectV515s;

using DRADEVIO.bt.psa.v3.DataObjectV30B;
using v3Device = DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using v3Address = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using v3Auth = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using v3Common = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;

using V511sDevice = DRADEVIO.bt.psa.v4.DataObjectV511s.Device;
using V511sAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address;
using V511sAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth;
using V511sCommon = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common;

using V512sDevice = DRADEVIO.bt.psa.v4.DataObjectV512s.Device;
using V512sAddress = DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Address;
using V512sAuth = DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth;
using V512sCommon = DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Common;

using V513sDevice = DRADEVIO.bt.psa.v4.DataObjectV513s.Device;
using V513sAddress = DRADEVIO.bt.psa.v4.DataObjectV513s.Device.Address;
using V513sAuth = DRADEVIO.bt.psa.v4.DataObjectV513s.Device.UserAuth;
using V513sCommon = DRADEVIO.bt.psa.v4.DataObjectV513s.Device.Common;

using V515sDevice = DRADEVIO.bt.psa.v4.DataObjectV515s.Device;
using V515sAddress = DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address;
using V515sAuth = DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth;
using V515sCommon = DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Common;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    public partial class CConvertToV30B
    {
        /// <summary>
        /// Builds a new v30B device data object from v511s data. Only collection entries whose
        /// EditFlag is Sending are carried over, and each copied entry is marked Sending again in
        /// the target. The auth setting, device auth method, card and biometric settings, job store
        /// mode and licence setting are copied whole. An empty source collection gives an empty,
        /// non-null target collection. The source object is only read.
        /// </summary>
        public static v3Device.CDeviceData FromV511s(V511sDevice.CDeviceData source)
        {
            // The target comes from its parameterless constructor. Its Address, Authentication and
            // DeviceAdminSetting sub-objects are used at once without being created here, so this
            // code depends on that constructor to create them. Any target member not assigned
            // below keeps the constructor's value, so a new v30B member that must come from the
            // source needs an assignment in all four From methods.
            v3Device.CDeviceData tmpV30BData = new v3Device.CDeviceData();

            // Each target collection is replaced with a fresh instance before filling, so nothing
            // left from the default-constructed object is mixed into the output.
            tmpV30BData.Address.AbbrCollection = new v3Address.CAbbrCollection();
            // This holds the entry converted in the current iteration. It is reassigned for each
            // passing item, so each Add receives the entry converted in that same iteration.
            v3Address.CAbbr addr = null;
            // If source, source.Address or this collection is null, the foreach throws
            // NullReferenceException. The target exists only in a local, so the caller never
            // receives a partly built object.
            foreach (V511sAddress.CAbbr item in source.Address.AbbrCollection)
            {
                // The check uses the source version's own EEditFlag type, not the v3 one, because
                // each version defines its own enum. For example, source entries flagged Sending,
                // then another value, then Sending give a target collection of two entries, added
                // in the order the source enumerates them.
                if (item.EditFlag == V511sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    // The per-entry field mapping happens inside CAbbrConvert. If the converter
                    // returned null, the flag assignment on the next line would throw
                    // NullReferenceException.
                    addr = CAbbrConvert.v511sToV30B(item);
                    // The v30B entry is marked Sending after conversion, so the output flag does
                    // not depend on what the converter sets. Entries with any other flag in the
                    // source are dropped, not carried as unchanged.
                    addr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.AbbrCollection.Add(addr);
                }
            }

            // Group entries are filtered by their own flag only. Nothing here relates a group
            // entry to the abbreviation entries kept in the loop above.
            tmpV30BData.Address.GroupAbbrCollection = new v3Address.CGroupAbbrCollection();
            v3Address.CGroupAbbr groupAddr = null;
            foreach (V511sAddress.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                if (item.EditFlag == V511sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    groupAddr = CGroupAbbrConvert.v511sToV30B(item);
                    groupAddr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.GroupAbbrCollection.Add(groupAddr);
                }
            }

            // Program keys follow the same Sending-only rule and the same re-marking as the two
            // address collections above.
            tmpV30BData.Address.ProgramKeyCollection = new v3Address.CProgramKeyCollection();
            v3Address.CProgramKey programKey = null;
            foreach (V511sAddress.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == V511sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    programKey = CProgramKeyConvert.v511sToV30B(item);
                    programKey.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.ProgramKeyCollection.Add(programKey);
                }
            }

            // 認証・集計設定-機能設定マスタ
            tmpV30BData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV511s(source.Authentication.AuthSetting);
            // The conversion result carries its own edit flag, so it is forced to Sending here;
            // the auth setting is always copied regardless of the source's flag, unlike the
            // collections above.
            tmpV30BData.Authentication.AuthSetting.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;

            // 認証機能
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // Card type and card action are assigned directly from the source, so the source and
            // target types for these members must stay assignment-compatible across versions.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // The four biometric values are copied one by one; any other biometric members in the
            // target keep the defaults set by the CDeviceData constructor.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            // Job store mode is a single value copied straight across with no edit flag involved,
            // so the target always takes the source's value.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // Users follow the same rule as the address entries: only Sending entries pass, and
            // each is re-marked Sending after conversion.
            tmpV30BData.Authentication.UserCollection = new v3Auth.CUserInfoCollection();
            v3Auth.CUserInfo userInfo = null;
            foreach (V511sAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                if (item.EditFlag == V511sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    // The per-user field mapping lives in CUserConvert. This loop only filters the
                    // entries and sets their flags.
                    userInfo = CUserConvert.v511sToV30B(item);
                    userInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Authentication.UserCollection.Add(userInfo);
                }
            }

            // Accounting (track) records follow the same Sending-only rule as users.
            tmpV30BData.Authentication.TrackCollection = new v3Auth.CTrackInfoCollection();
            v3Auth.CTrackInfo trackInfo = null;
            foreach (V511sAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == V511sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    trackInfo = CTrackConvert.v511sToV30B(item);
                    trackInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Authentication.TrackCollection.Add(trackInfo);
                }
            }

            // The licence setting is converted without checking any edit flag, so it is always
            // part of the output.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v511sToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // Nothing is stored in the class between calls. Each call builds and returns a new
            // CDeviceData.
            return tmpV30BData;
        }

        /// <summary>
        /// Same steps as FromV511s, for v512s source data. Each section calls the V512s overload of
        /// its converter; keep the order and the Sending filter in line with the other From methods
        /// so all source versions give the same shape of output.
        /// </summary>
        public static v3Device.CDeviceData FromV512s(V512sDevice.CDeviceData source)
        {
            // Only the V512s aliases and the V512s converter overloads differ from FromV511s. The
            // target-side types and the Sending value written are identical.
            v3Device.CDeviceData tmpV30BData = new v3Device.CDeviceData();

            tmpV30BData.Address.AbbrCollection = new v3Address.CAbbrCollection();
            v3Address.CAbbr addr = null;
            // A null source, a null Address or a null collection throws here just as in FromV511s,
            // before any result exists.
            foreach (V512sAddress.CAbbr item in source.Address.AbbrCollection)
            {
                // The comparison uses the V512s enum, since that version has its own EEditFlag
                // type. Entries holding any other value are left out of the target.
                if (item.EditFlag == V512sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    // Converter names differ in case between versions and classes: this call is
                    // V512sToV30B, while the program key call below is v512sToV30B. C# names are
                    // case-sensitive, so each call must use the exact spelling the converter class
                    // declares.
                    addr = CAbbrConvert.V512sToV30B(item);
                    addr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.AbbrCollection.Add(addr);
                }
            }

            // Group entries are filtered and re-marked Sending in the same way as the abbreviation
            // entries above.
            tmpV30BData.Address.GroupAbbrCollection = new v3Address.CGroupAbbrCollection();
            v3Address.CGroupAbbr groupAddr = null;
            foreach (V512sAddress.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                if (item.EditFlag == V512sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    groupAddr = CGroupAbbrConvert.V512sToV30B(item);
                    groupAddr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.GroupAbbrCollection.Add(groupAddr);
                }
            }

            tmpV30BData.Address.ProgramKeyCollection = new v3Address.CProgramKeyCollection();
            v3Address.CProgramKey programKey = null;
            foreach (V512sAddress.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == V512sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    // This method calls the program key overload spelled with a lower-case v.
                    programKey = CProgramKeyConvert.v512sToV30B(item);
                    programKey.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.ProgramKeyCollection.Add(programKey);
                }
            }

            // 認証・集計設定-機能設定マスタ
            tmpV30BData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV512s(source.Authentication.AuthSetting);
            // Forced to Sending for the same reason as in FromV511s: the auth setting is always
            // sent.
            tmpV30BData.Authentication.AuthSetting.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;

            // 認証機能
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // A direct assignment like this compiles only while the v512s member type can be
            // assigned to the v30B member.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            // SecurityLevel is copied unchanged, with no range check in this method, so the v30B
            // object receives exactly the value the v512s source holds.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // Users pass under the same Sending-only rule. A user with any other flag in the
            // source is absent from the target; it is not carried across with its original flag.
            tmpV30BData.Authentication.UserCollection = new v3Auth.CUserInfoCollection();
            v3Auth.CUserInfo userInfo = null;
            foreach (V512sAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                if (item.EditFlag == V512sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    userInfo = CUserConvert.V512sToV30B(item);
                    userInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Authentication.UserCollection.Add(userInfo);
                }
            }

            // Track records get the same filter and re-marking as users.
            tmpV30BData.Authentication.TrackCollection = new v3Auth.CTrackInfoCollection();
            v3Auth.CTrackInfo trackInfo = null;
            foreach (V512sAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == V512sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    trackInfo = CTrackConvert.V512sToV30B(item);
                    trackInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Authentication.TrackCollection.Add(trackInfo);
                }
            }

            // The licence setting is converted regardless of any flag, so it is present in every
            // result.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V512sToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            return tmpV30BData;
        }

		/// <summary>
		/// Same steps as FromV511s, for v515s source data, using the V515s converter overloads.
		/// </summary>
		public static v3Device.CDeviceData FromV515s(V515sDevice.CDeviceData source)
		{
			// This uses the same sequence as FromV511s with the V515s aliases. It sits before
			// FromV513s in the file, but the methods do not depend on each other, so their order
			// in the file has no effect.
			v3Device.CDeviceData tmpV30BData = new v3Device.CDeviceData();

			tmpV30BData.Address.AbbrCollection = new v3Address.CAbbrCollection();
			v3Address.CAbbr addr = null;
			foreach (V515sAddress.CAbbr item in source.Address.AbbrCollection)
			{
				// Entries whose V515s flag is anything other than Sending are skipped. If none of
				// them qualify, the new AbbrCollection stays empty but is still set on the target.
				if (item.EditFlag == V515sCommon.CEnumDefine.EEditFlag.Sending)
				{
					// CAbbrConvert.V515sToV30B does the field mapping. Whatever flag its result
					// carries is overwritten on the next line.
					addr = CAbbrConvert.V515sToV30B(item);
					addr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
					tmpV30BData.Address.AbbrCollection.Add(addr);
				}
			}

			// The group collection is replaced and filled under the same rule as the abbreviation
			// entries.
			tmpV30BData.Address.GroupAbbrCollection = new v3Address.CGroupAbbrCollection();
			v3Address.CGroupAbbr groupAddr = null;
			foreach (V515sAddress.CGroupAbbr item in source.Address.GroupAbbrCollection)
			{
				if (item.EditFlag == V515sCommon.CEnumDefine.EEditFlag.Sending)
				{
					groupAddr = CGroupAbbrConvert.V515sToV30B(item);
					groupAddr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
					tmpV30BData.Address.GroupAbbrCollection.Add(groupAddr);
				}
			}

			tmpV30BData.Address.ProgramKeyCollection = new v3Address.CProgramKeyCollection();
			v3Address.CProgramKey programKey = null;
			foreach (V515sAddress.CProgramKey item in source.Address.ProgramKeyCollection)
			{
				if (item.EditFlag == V515sCommon.CEnumDefine.EEditFlag.Sending)
				{
					// For this version the program key overload is spelled V515sToV30B, with a
					// capital V.
					programKey = CProgramKeyConvert.V515sToV30B(item);
					programKey.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
					tmpV30BData.Address.ProgramKeyCollection.Add(programKey);
				}
			}

			// 認証・集計設定-機能設定マスタ
			tmpV30BData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV515s(source.Authentication.AuthSetting);
			// The auth setting is always sent, so its flag is set after conversion.
			tmpV30BData.Authentication.AuthSetting.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;

			// 認証機能
			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

			// Job store mode is copied as is, like the other device authentication values above
			// it.
			tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

			// The user collection is rebuilt from Sending entries only, each converted by the
			// V515s overload of CUserConvert.
			tmpV30BData.Authentication.UserCollection = new v3Auth.CUserInfoCollection();
			v3Auth.CUserInfo userInfo = null;
			foreach (V515sAuth.CUserInfo item in source.Authentication.UserCollection)
			{
				if (item.EditFlag == V515sCommon.CEnumDefine.EEditFlag.Sending)
				{
					userInfo = CUserConvert.V515sToV30B(item);
					userInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
					tmpV30BData.Authentication.UserCollection.Add(userInfo);
				}
			}

			// Track records follow the same filter, and each one is converted by
			// CTrackConvert.V515sToV30B.
			tmpV30BData.Authentication.TrackCollection = new v3Auth.CTrackInfoCollection();
			v3Auth.CTrackInfo trackInfo = null;
			foreach (V515sAuth.CTrackInfo item in source.Authentication.TrackCollection)
			{
				if (item.EditFlag == V515sCommon.CEnumDefine.EEditFlag.Sending)
				{
					trackInfo = CTrackConvert.V515sToV30B(item);
					trackInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
					tmpV30BData.Authentication.TrackCollection.Add(trackInfo);
				}
			}

			// The licence setting is converted without any flag check, as in the other versions.
			tmpV30BData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V515sToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

			return tmpV30BData;
		}

		/// <summary>
		/// Same steps as FromV511s, for v513s source data, using the V513s converter overloads.
		/// </summary>
		public static v3Device.CDeviceData FromV513s(V513sDevice.CDeviceData source)
        {
            // This runs the same sequence again, for v513s sources, through the V513s aliases and
            // converter overloads.
            v3Device.CDeviceData tmpV30BData = new v3Device.CDeviceData();

            tmpV30BData.Address.AbbrCollection = new v3Address.CAbbrCollection();
            v3Address.CAbbr addr = null;
            foreach (V513sAddress.CAbbr item in source.Address.AbbrCollection)
            {
                // For example, a V513s collection holding one Sending entry and two entries with
                // other flags yields a target collection with a single entry, marked Sending.
                if (item.EditFlag == V513sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    addr = CAbbrConvert.V513sToV30B(item);
                    addr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.AbbrCollection.Add(addr);
                }
            }

            tmpV30BData.Address.GroupAbbrCollection = new v3Address.CGroupAbbrCollection();
            v3Address.CGroupAbbr groupAddr = null;
            foreach (V513sAddress.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                if (item.EditFlag == V513sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    // The per-entry mapping for group entries comes from the V513s overload of
                    // CGroupAbbrConvert.
                    groupAddr = CGroupAbbrConvert.V513sToV30B(item);
                    groupAddr.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.GroupAbbrCollection.Add(groupAddr);
                }
            }

            tmpV30BData.Address.ProgramKeyCollection = new v3Address.CProgramKeyCollection();
            v3Address.CProgramKey programKey = null;
            foreach (V513sAddress.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == V513sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    // For this version the program key overload is spelled v513sToV30B, with a
                    // lower-case v.
                    programKey = CProgramKeyConvert.v513sToV30B(item);
                    programKey.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Address.ProgramKeyCollection.Add(programKey);
                }
            }

            // 認証・集計設定-機能設定マスタ
            tmpV30BData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV513s(source.Authentication.AuthSetting);
            // The auth setting is always sent, so its flag is set after conversion.
            tmpV30BData.Authentication.AuthSetting.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;

            // 認証機能
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // Card values are assigned directly, so the V513s and v30B member types must stay
            // assignment-compatible.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            // Job store mode is copied with no edit flag check.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            tmpV30BData.Authentication.UserCollection = new v3Auth.CUserInfoCollection();
            v3Auth.CUserInfo userInfo = null;
            // A null source collection throws NullReferenceException here, and no partial result
            // is returned.
            foreach (V513sAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                if (item.EditFlag == V513sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    userInfo = CUserConvert.V513sToV30B(item);
                    userInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Authentication.UserCollection.Add(userInfo);
                }
            }

            tmpV30BData.Authentication.TrackCollection = new v3Auth.CTrackInfoCollection();
            v3Auth.CTrackInfo trackInfo = null;
            foreach (V513sAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == V513sCommon.CEnumDefine.EEditFlag.Sending)
                {
                    // The per-record mapping comes from CTrackConvert; afterwards the flag is
                    // forced to Sending.
                    trackInfo = CTrackConvert.V513sToV30B(item);
                    trackInfo.EditFlag = v3Common.CEnumDefine.EEditFlag.Sending;
                    tmpV30BData.Authentication.TrackCollection.Add(trackInfo);
                }
            }

            // This is the last step. The licence setting is converted without a flag check, as in
            // the other three methods.
            tmpV30BData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V513sToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The method assigns nothing on the source. Only the new target is returned.
            return tmpV30BData;
        }
    }
}
