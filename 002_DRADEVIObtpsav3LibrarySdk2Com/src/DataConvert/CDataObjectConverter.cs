/*
 * Turns a device record from any of many data-object versions into a single DataObjectV30B device,
 * then adjusts the per-user authentication and function-limit data. ConvertDevice indexes the
 * supplied source devices by their Key(), picks one version by a fixed order of key checks, and
 * hands that version's DeviceDataB02 to the matching CConvertToV30B method. The result then goes
 * through ConvertforAuthDeviceSetting when the device-wide auth method is not "None". After that,
 * setUserFunctionLimitType2 rewrites the function limits when the chosen source was one of the
 * versions flagged as old. All members are static and share no state, so each call works only on
 * the objects passed in.
 */
using DRADEVIO.bt.psa.v2.DataObject;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    using DataObjectV751 = DRADEVIO.bt.psa.v4.DataObjectV751;
    using DataObjectV745 = DRADEVIO.bt.psa.v4.DataObjectV745;
    using DataObjectV742 = DRADEVIO.bt.psa.v4.DataObjectV742;
    using DataObjectV734 = DRADEVIO.bt.psa.v4.DataObjectV734;
    using DataObjectV727 = DRADEVIO.bt.psa.v4.DataObjectV727;
    using DataObjectV722 = DRADEVIO.bt.psa.v4.DataObjectV722;
    using DataObjectV719 = DRADEVIO.bt.psa.v4.DataObjectV719;
    using DataObjectV716 = DRADEVIO.bt.psa.v4.DataObjectV716;
    using DataObjectV711 = DRADEVIO.bt.psa.v4.DataObjectV711;
    using DataObjectV79 = DRADEVIO.bt.psa.v4.DataObjectV79;
    using DataObjectV77 = DRADEVIO.bt.psa.v4.DataObjectV77;
    using DataObjectV74 = DRADEVIO.bt.psa.v4.DataObjectV74;
    using DataObjectV71 = DRADEVIO.bt.psa.v4.DataObjectV71;
    using DataObjectV70 = DRADEVIO.bt.psa.v4.DataObjectV70;
    using DataObjectV613 = DRADEVIO.bt.psa.v4.DataObjectV613;
    using DataObjectV612 = DRADEVIO.bt.psa.v4.DataObjectV612;
    using DataObjectV611 = DRADEVIO.bt.psa.v4.DataObjectV611;
    using DataObjectV67 = DRADEVIO.bt.psa.v4.DataObjectV67;
    using DataObjectV66s = DRADEVIO.bt.psa.v4.DataObjectV66s;
    using DataObjectV66 = DRADEVIO.bt.psa.v4.DataObjectV66;
    using DataObjectV65 = DRADEVIO.bt.psa.v4.DataObjectV65;
    using DataObjectV64 = DRADEVIO.bt.psa.v4.DataObjectV64;
    using DataObjectV63 = DRADEVIO.bt.psa.v4.DataObjectV63;
    using DataObjectV62 = DRADEVIO.bt.psa.v4.DataObjectV62;
    using DataObjectV61 = DRADEVIO.bt.psa.v4.DataObjectV61;
    using DataObjectV60 = DRADEVIO.bt.psa.v4.DataObjectV60;
    using DataObjectV55 = DRADEVIO.bt.psa.v4.DataObjectV55;
    using DataObjectV54 = DRADEVIO.bt.psa.v4.DataObjectV54;
    using DataObjectV53 = DRADEVIO.bt.psa.v4.DataObjectV53;
    using DataObjectv52111 = DRADEVIO.bt.psa.v4.DataObjectv52111;
    using DataObjectV5211 = DRADEVIO.bt.psa.v4.DataObjectV5211;
    using DataObjectV521 = DRADEVIO.bt.psa.v4.DataObjectV521;
    using DataObjectV52 = DRADEVIO.bt.psa.v4.DataObjectV52;
    using DataObjectV51 = DRADEVIO.bt.psa.v4.DataObjectV51;
    using DataObjectV50 = DRADEVIO.bt.psa.v4.DataObjectV50;
    using DataObjectV422 = DRADEVIO.bt.psa.v4.DataObjectV422;
    using DataObjectV515s = DRADEVIO.bt.psa.v4.DataObjectV515s;
    using DataObjectV513s = DRADEVIO.bt.psa.v4.DataObjectV513s;
    using DataObjectV512s = DRADEVIO.bt.psa.v4.DataObjectV512s;
    using DataObjectV421 = DRADEVIO.bt.psa.v4.DataObjectV421;
    using DataObjectV511s = DRADEVIO.bt.psa.v4.DataObjectV511s;
    using DataObjectV42 = DRADEVIO.bt.psa.v4.DataObjectV42;
    using DataObjectV41 = DRADEVIO.bt.psa.v4.DataObjectV41;
    using DataObjectV345 = DRADEVIO.bt.psa.v4.DataObjectV345;
    using DataObjectV401 = DRADEVIO.bt.psa.v4.DataObjectV401;
    using DataObjectV34 = DRADEVIO.bt.psa.v4.DataObjectV34;
    using DataObjectV40 = DRADEVIO.bt.psa.v4.DataObjectV40;
    using DataObjectV32 = DRADEVIO.bt.psa.v3.DataObjectV32;
    using DataObjectV30 = DRADEVIO.bt.psa.v3.DataObjectV30;
    using DataObjectV23 = DRADEVIO.bt.psa.v2.DataObjectV23;
    using DataObjectV20 = DRADEVIO.bt.psa.v2.DataObject;

    /// <summary>
    /// 独自形式下のバージョンの相違を吸収するクラスです。
    /// </summary>
    public class CDataObjectConverter
    {
        /// <summary>
        /// Builds a fresh V30B device from whichever source version is present. sourceList takes
        /// precedence over v2Device, and v2Device is read only when sourceList yields no usable
        /// entries. oAppOption is used only on the old-auth path, where its color flag decides how
        /// boolean function limits become the "All"/"BlackOnly"/"Off" strings. The returned object
        /// is the one created here; the only change made in place is a rename or refill of its user
        /// data.
        /// </summary>
        public static DataObjectV30B.CDevice ConvertDevice(CDevice v2Device, IDevice[] sourceList, DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption oAppOption)
        {
            DataObjectV30B.CDevice cdev = new DataObjectV30B.CDevice();
            // Set to true in the fallback branch and in every branch from DataObjectV422 down the
            // chain. It selects the function-limit rewrite that runs at the end of this method.
            bool isOldAuthType = false;

            // Maps each source device's Key() string to the device object, so each version can be
            // found with a single Contains check below.
            System.Collections.Hashtable convertTable = new System.Collections.Hashtable();
            foreach (var device in sourceList)
            {
                // Null entries are skipped, so a list holding only nulls counts as empty and leads
                // to the v2Device fallback.
                if (device == null)
                {
                    continue;
                }
                // Indexer assignment, not Add, so two devices with the same key do not throw; the
                // later one in sourceList replaces the earlier one.
                convertTable[device.Key()] = device;
            }

            // With nothing usable in sourceList, the data comes from v2Device's own DeviceDataB02
            // through the V20 converter, and the old-auth function-limit rewrite is applied.
            if (convertTable.Count <= 0)
            {
                isOldAuthType = true;
                DataObjectV20.Device.CDeviceData v20dev = v2Device.DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV20(v20dev);
            }
            else if (convertTable.Contains("DataObjectV751"))
            {
                // The chain checks keys in its written order and stops at the first hit. When
                // several versions are in the table, only the one whose check comes first is
                // converted and the rest are ignored. For example, a table holding both
                // "DataObjectV751" and "DataObjectV70" converts only the V751 data.
                DataObjectV751.Device.CDeviceData v751dev = ((DataObjectV751.CDevice)convertTable["DataObjectV751"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV751(v751dev);
            }
            else if (convertTable.Contains("DataObjectV745"))
            {
                DataObjectV745.Device.CDeviceData v745dev = ((DataObjectV745.CDevice)convertTable["DataObjectV745"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV745(v745dev); 
            }
            else if (convertTable.Contains("DataObjectV742"))
            {
                DataObjectV742.Device.CDeviceData v742dev = ((DataObjectV742.CDevice)convertTable["DataObjectV742"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV742(v742dev);
            }
            else if (convertTable.Contains("DataObjectV734"))
            {
                DataObjectV734.Device.CDeviceData v734dev = ((DataObjectV734.CDevice)convertTable["DataObjectV734"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV734(v734dev);
            }
            else if (convertTable.Contains("DataObjectV727"))
            {
                DataObjectV727.Device.CDeviceData v727dev = ((DataObjectV727.CDevice)convertTable["DataObjectV727"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV727(v727dev);
            }
            else if (convertTable.Contains("DataObjectV722"))
            {
                DataObjectV722.Device.CDeviceData v722dev = ((DataObjectV722.CDevice)convertTable["DataObjectV722"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV722(v722dev);
            }
            else if (convertTable.Contains("DataObjectV719"))
            {
                DataObjectV719.Device.CDeviceData v719dev = ((DataObjectV719.CDevice)convertTable["DataObjectV719"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV719(v719dev);
            }
            else if (convertTable.Contains("DataObjectV716"))
            {
                DataObjectV716.Device.CDeviceData v716dev = ((DataObjectV716.CDevice)convertTable["DataObjectV716"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV716(v716dev);
            }
            else if (convertTable.Contains("DataObjectV711"))
            {
                DataObjectV711.Device.CDeviceData v711dev = ((DataObjectV711.CDevice)convertTable["DataObjectV711"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV711(v711dev);
            }
            else if (convertTable.Contains("DataObjectV79"))
            {
                DataObjectV79.Device.CDeviceData v79dev = ((DataObjectV79.CDevice)convertTable["DataObjectV79"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV79(v79dev);
            }
            else if (convertTable.Contains("DataObjectV77"))
            {
                DataObjectV77.Device.CDeviceData v77dev = ((DataObjectV77.CDevice)convertTable["DataObjectV77"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV77(v77dev);
            }
            else if (convertTable.Contains("DataObjectV74"))
            {
                DataObjectV74.Device.CDeviceData v74dev = ((DataObjectV74.CDevice)convertTable["DataObjectV74"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV74(v74dev);
            }
            else if (convertTable.Contains("DataObjectV71"))
            {
                DataObjectV71.Device.CDeviceData v71dev = ((DataObjectV71.CDevice)convertTable["DataObjectV71"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV71(v71dev);
            }
            else if (convertTable.Contains("DataObjectV70"))
            {
                DataObjectV70.Device.CDeviceData v70dev = ((DataObjectV70.CDevice)convertTable["DataObjectV70"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV70(v70dev);
            }
            else if (convertTable.Contains("DataObjectV613"))
            {
                // The three V61x branches each declare their own vdev, scoped to their block, so
                // the shared name causes no clash.
                DataObjectV613.Device.CDeviceData vdev = ((DataObjectV613.CDevice)convertTable["DataObjectV613"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV613(vdev);
            }
            else if (convertTable.Contains("DataObjectV612"))
            {
                DataObjectV612.Device.CDeviceData vdev = ((DataObjectV612.CDevice)convertTable["DataObjectV612"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV612(vdev);
            }
            else if (convertTable.Contains("DataObjectV611"))
            {
                DataObjectV611.Device.CDeviceData vdev = ((DataObjectV611.CDevice)convertTable["DataObjectV611"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV611(vdev);
            }
            else if (convertTable.Contains("DataObjectV67"))
            {
                DataObjectV67.Device.CDeviceData v67dev = ((DataObjectV67.CDevice)convertTable["DataObjectV67"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV67(v67dev);
            }
            else if (convertTable.Contains("DataObjectV66s"))
            {
                // Contains matches whole keys, so "DataObjectV66s" and "DataObjectV66" are
                // separate entries. Their order only matters when both are present, in which case
                // the "s" variant wins.
                DataObjectV66s.Device.CDeviceData v66sdev = ((DataObjectV66s.CDevice)convertTable["DataObjectV66s"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV66s(v66sdev);
            }
            else if (convertTable.Contains("DataObjectV66"))
            {
                DataObjectV66.Device.CDeviceData v66dev = ((DataObjectV66.CDevice)convertTable["DataObjectV66"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV66(v66dev);
            }
            else if (convertTable.Contains("DataObjectV65"))
            {
                DataObjectV65.Device.CDeviceData v65dev = ((DataObjectV65.CDevice)convertTable["DataObjectV65"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV65(v65dev);
            }
            else if (convertTable.Contains("DataObjectV64"))
            {
                DataObjectV64.Device.CDeviceData v64dev = ((DataObjectV64.CDevice)convertTable["DataObjectV64"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV64(v64dev);
            }
            else if (convertTable.Contains("DataObjectV63"))
            {
                DataObjectV63.Device.CDeviceData v63dev = ((DataObjectV63.CDevice)convertTable["DataObjectV63"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV63(v63dev);
            }
            else if (convertTable.Contains("DataObjectV62"))
            {
                DataObjectV62.Device.CDeviceData v62dev = ((DataObjectV62.CDevice)convertTable["DataObjectV62"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV62(v62dev);
            }
            else if (convertTable.Contains("DataObjectV61"))
            {
                DataObjectV61.Device.CDeviceData v61dev = ((DataObjectV61.CDevice)convertTable["DataObjectV61"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV61(v61dev);
            }
            else if (convertTable.Contains("DataObjectV60"))
            {
                DataObjectV60.Device.CDeviceData v60dev = ((DataObjectV60.CDevice)convertTable["DataObjectV60"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV60(v60dev);
            }
            else if (convertTable.Contains("DataObjectV55"))
            {
                DataObjectV55.Device.CDeviceData v55dev = ((DataObjectV55.CDevice)convertTable["DataObjectV55"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV55(v55dev);
            }
            else if (convertTable.Contains("DataObjectV54"))
            {
                DataObjectV54.Device.CDeviceData v54dev = ((DataObjectV54.CDevice)convertTable["DataObjectV54"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV54(v54dev);
            }
            else if (convertTable.Contains("DataObjectV53"))
            {
                DataObjectV53.Device.CDeviceData v53dev = ((DataObjectV53.CDevice)convertTable["DataObjectV53"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV53(v53dev);
            }
            else if (convertTable.Contains("DataObjectv52111"))
            {
                // This key is spelled with a lowercase "v" and must match the Key() string exactly
                // as written. A key that differs in case would not match this check and would fall
                // through to later ones.
                DataObjectv52111.Device.CDeviceData v52111dev = ((DataObjectv52111.CDevice)convertTable["DataObjectv52111"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.Fromv52111(v52111dev);
            }
            else if (convertTable.Contains("DataObjectV5211"))
            {
                DataObjectV5211.Device.CDeviceData v5211dev = ((DataObjectV5211.CDevice)convertTable["DataObjectV5211"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV5211(v5211dev);
            }
            else if (convertTable.Contains("DataObjectV521"))
            {
                DataObjectV521.Device.CDeviceData v521dev = ((DataObjectV521.CDevice)convertTable["DataObjectV521"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV521(v521dev);
            }
            else if (convertTable.Contains("DataObjectV52"))
            {
                DataObjectV52.Device.CDeviceData v52dev = ((DataObjectV52.CDevice)convertTable["DataObjectV52"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV52(v52dev);
            }
            else if (convertTable.Contains("DataObjectV51"))
            {
                DataObjectV51.Device.CDeviceData v51dev = ((DataObjectV51.CDevice)convertTable["DataObjectV51"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV51(v51dev);
            }
            else if (convertTable.Contains("DataObjectV50"))
            {
                DataObjectV50.Device.CDeviceData v50dev = ((DataObjectV50.CDevice)convertTable["DataObjectV50"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV50(v50dev);
            }
            else if (convertTable.Contains("DataObjectV422"))
            {
                // From this branch to the end of the chain, every match also sets isOldAuthType.
                // These are the sources whose users have their boolean function limits turned into
                // the string form after conversion. The branches above this one leave the flag
                // false.
                isOldAuthType = true;
                DataObjectV422.Device.CDeviceData v422dev = ((DataObjectV422.CDevice)convertTable["DataObjectV422"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV422(v422dev);
            }
            else if (convertTable.Contains("DataObjectV515s"))
            {
                isOldAuthType = true;
                DataObjectV515s.Device.CDeviceData v515sdev = ((DataObjectV515s.CDevice)convertTable["DataObjectV515s"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV515s(v515sdev);
            }
            else if (convertTable.Contains("DataObjectV513s"))
            {
                isOldAuthType = true;
                DataObjectV513s.Device.CDeviceData v513sdev = ((DataObjectV513s.CDevice)convertTable["DataObjectV513s"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV513s(v513sdev);
            }
            else if (convertTable.Contains("DataObjectV512s"))
            {
                isOldAuthType = true;
                DataObjectV512s.Device.CDeviceData v512sdev = ((DataObjectV512s.CDevice)convertTable["DataObjectV512s"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV512s(v512sdev);
            }
            else if (convertTable.Contains("DataObjectV421"))
            {
                isOldAuthType = true;
                DataObjectV421.Device.CDeviceData v421dev = ((DataObjectV421.CDevice)convertTable["DataObjectV421"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV421(v421dev);
            }
            else if (convertTable.Contains("DataObjectV511s"))
            {
                isOldAuthType = true;
                DataObjectV511s.Device.CDeviceData v511sdev = ((DataObjectV511s.CDevice)convertTable["DataObjectV511s"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV511s(v511sdev);
            }
            else if (convertTable.Contains("DataObjectV42"))
            {
                isOldAuthType = true;
                DataObjectV42.Device.CDeviceData v42dev = ((DataObjectV42.CDevice)convertTable["DataObjectV42"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV42(v42dev);
            }
            else if (convertTable.Contains("DataObjectV41"))
            {
                isOldAuthType = true;
                DataObjectV41.Device.CDeviceData v41dev = ((DataObjectV41.CDevice)convertTable["DataObjectV41"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV41(v41dev);
            }
            else if (convertTable.Contains("DataObjectV345"))
            {
                isOldAuthType = true;
                DataObjectV345.Device.CDeviceData v345dev = ((DataObjectV345.CDevice)convertTable["DataObjectV345"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV345(v345dev);
            }
            else if (convertTable.Contains("DataObjectV401"))
            {
                isOldAuthType = true;
                DataObjectV401.Device.CDeviceData v401dev = ((DataObjectV401.CDevice)convertTable["DataObjectV401"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV401(v401dev);
            }
            else if (convertTable.Contains("DataObjectV34"))
            {
                isOldAuthType = true;
                DataObjectV34.Device.CDeviceData v34dev = ((DataObjectV34.CDevice)convertTable["DataObjectV34"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV34(v34dev);
            }
            else if (convertTable.Contains("DataObjectV40"))
            {
                isOldAuthType = true;
                DataObjectV40.Device.CDeviceData v40dev = ((DataObjectV40.CDevice)convertTable["DataObjectV40"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV40(v40dev);
            }
            else if (convertTable.Contains("DataObjectV32"))
            {
                isOldAuthType = true;
                DataObjectV32.Device.CDeviceData v32dev = ((DataObjectV32.CDevice)convertTable["DataObjectV32"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV32(v32dev);
            }
            else if (convertTable.Contains("DataObjectV30"))
            {
                isOldAuthType = true;
                DataObjectV30.Device.CDeviceData v30dev = ((DataObjectV30.CDevice)convertTable["DataObjectV30"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV30(v30dev);
            }
            else if (convertTable.Contains("DataObjectV23"))
            {
                isOldAuthType = true;
                DataObjectV23.Device.CDeviceData v23dev = ((DataObjectV23.CDevice)convertTable["DataObjectV23"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV23(v23dev);
            }
            else if (convertTable.Contains("DataObjectV20"))
            {
                isOldAuthType = true;
                // The "DataObjectV20" entry is cast to the v2 CDevice type imported at the top of
                // the file, the same type as the v2Device parameter. It is converted by the same
                // FromV20 method as the empty-table fallback.
                DataObjectV20.Device.CDeviceData v20dev = ((CDevice)convertTable["DataObjectV20"]).DeviceDataB02;
                cdev.DeviceDataB02 = CConvertToV30B.FromV20(v20dev);
            }

            // Only a device-wide auth method other than "None" triggers the per-user alignment.
            // With "None", user auth data is left exactly as the version converter produced it.
            if (cdev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod != "None")
            {
                // ConvertforAuthDeviceSetting changes the users in the given device and returns
                // that same device, so this assignment does not replace cdev with a different
                // object.
                cdev = ConvertforAuthDeviceSetting(cdev);
            }


            // 旧認証方式(v4.2.3以下)の場合は、ファンクション制限の情報を変更する
            if (isOldAuthType)
            {
                // Runs over every user in the collection. An empty collection makes this a no-op,
                // even for old-auth sources.
                for (int i = 0; i < cdev.DeviceDataB02.Authentication.UserCollection.Count; ++i)
                {
                    DataObjectV30B.Device.UserAuth.CUserInfo info = cdev.DeviceDataB02.Authentication.UserCollection[i];
                    // The user object is read from the collection and its FunctionLimit members
                    // are set through it. The ref only lets the callee reassign the local info,
                    // which it does not do.
                    setUserFunctionLimitType2(ref info, oAppOption);
                }
            }
            // The device returned has DeviceDataB02 filled by exactly one converter call, chosen
            // by the chain above.
            return cdev;
        }

        /// <summary>
        /// Fills the five "2" function-limit fields (copy, scan, fax send, print, print send) from
        /// their matching boolean IsEnable flags. The application's color flag is passed the same
        /// way to each conversion.
        /// </summary>
        private static void setUserFunctionLimitType2(ref DataObjectV30B.Device.UserAuth.CUserInfo UserInfo, DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption oAppOption)
        {
            // The five string fields are written through this reference to the user's
            // FunctionLimit, so the changes are visible through UserInfo after the call.
            DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit fuLimit = UserInfo.AuthUserSetting.FunctionLimit;
            fuLimit.EnableCopy2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, fuLimit.IsEnableCopy);
            fuLimit.EnableScan2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, fuLimit.IsEnableScan);
            fuLimit.EnableFaxSend2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, fuLimit.IsEnableFaxSend);
            fuLimit.EnablePrint2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, fuLimit.IsEnablePrint);
            fuLimit.EnablePrintSend2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, fuLimit.IsEnablePrintSend);
        }

        /// <summary>
        /// Maps one boolean permission to its three-valued string form. The color flag matters only
        /// when the permission is granted.
        /// </summary>
        private static string getConvertFunctionLimitType1ToType2(bool bBulkFunctionConvertTrueIsColor, bool originalValue)
        {
            // Worked cases: originalValue true with the color flag true gives "All"; true with the
            // flag false gives "BlackOnly"; false gives "Off" whatever the flag.
            if (originalValue)
            {
                if (bBulkFunctionConvertTrueIsColor)
                {
                    return "All";
                }
                else
                {
                    return "BlackOnly";
                }
            }
            else
            {
                // A disabled function stays disabled in both color modes.
                return "Off";
            }
        }

        /// <summary>
        /// AuthDeviceSettingの有無によるを設定を行う
        /// </summary>
        public static DataObjectV30B.CDevice ConvertforAuthDeviceSetting(DataObjectV30B.CDevice oDevice)
        {
            // Only "BiometricAuth" and "CardAuth" lead to changes. Any other device-wide method
            // returns the device untouched. The comparisons are exact and case-sensitive.
            if (oDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod == "BiometricAuth")
            {
                // Every user is pushed to the device's biometric method, whatever method they held
                // before.
                foreach (DataObjectV30B.Device.UserAuth.CUserInfo userinfo in oDevice.DeviceDataB02.Authentication.UserCollection)
                {
                    // DeviceAuthMethod is called through Equals, so it has to be non-null for each
                    // user when this loop runs.
                    if (!userinfo.UserAuthData.DeviceAuthMethod.Equals("BiometricAuth"))
                    {
                        userinfo.UserAuthData.DeviceAuthMethod = "BiometricAuth";
                        // The card type is cleared only when the method actually changes. A user
                        // already on BiometricAuth keeps whatever CardType it had.
                        userinfo.UserAuthData.CardType = "";
                    }

                    // UserAuthData.AuthNo is forced to match AuthUserSetting.AuthNo, so after this
                    // loop the two numbers are equal for every user.
                    if (userinfo.UserAuthData.AuthNo != userinfo.AuthUserSetting.AuthNo)
                    {
                        userinfo.UserAuthData.AuthNo = userinfo.AuthUserSetting.AuthNo; //認証情報設定書込に対応していないため処理遅延回避
                    }

                    // A size that is null, empty, or the literal "0" counts as missing. Any other
                    // stored size string is kept as it is, even if it disagrees with AuthData.
                    if ((userinfo.UserAuthData.AuthDataSize == null || userinfo.UserAuthData.AuthDataSize.Length == 0 || userinfo.UserAuthData.AuthDataSize == "0"))
                    {
                        if (userinfo.UserAuthData.AuthData != null && userinfo.UserAuthData.AuthData.Length != 0)
                        {
                            // The size is half the AuthData string length, using integer division.
                            // For example, 512 characters give "256", and 11 characters give "5".
                            // If AuthData is also empty or null, the missing size is left
                            // unchanged.
                            userinfo.UserAuthData.AuthDataSize = System.Convert.ToString(userinfo.UserAuthData.AuthData.Length / 2);
                        }
                    }
                }
            }
            else if (oDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod == "CardAuth")
            {
                // Same alignment for card authentication, except that the card type comes from the
                // device-wide card setting rather than being cleared.
                foreach (DataObjectV30B.Device.UserAuth.CUserInfo userinfo in oDevice.DeviceDataB02.Authentication.UserCollection)
                {
                    // Users already on CardAuth skip the card-type copy and keep their own
                    // CardType, even when it differs from the device's.
                    if (!userinfo.UserAuthData.DeviceAuthMethod.Equals("CardAuth"))
                    {
                        userinfo.UserAuthData.DeviceAuthMethod = "CardAuth";
                        // Each listed device card type is copied into the user unchanged. A device
                        // card type not in this list matches no case, so the user's method becomes
                        // "CardAuth" but its previous CardType stays.
                        switch (oDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
                        {
                            case "Felica":
                                userinfo.UserAuthData.CardType = "Felica";
                                break;

                            case "Mifare":
                                userinfo.UserAuthData.CardType = "Mifare";
                                break;

                            case "Hid":
                                userinfo.UserAuthData.CardType = "Hid";
                                break;

                            case "FcfCampus":
                                userinfo.UserAuthData.CardType = "FcfCampus";
                                break;

                            case "FcfGeneral":
                                userinfo.UserAuthData.CardType = "FcfGeneral";
                                break;

                            case "Ssfc":
                                userinfo.UserAuthData.CardType = "Ssfc";
                                break;

                            case "LegicPid":
                                userinfo.UserAuthData.CardType = "LegicPid";
                                break;

                            case "MifarePid":
                                userinfo.UserAuthData.CardType = "MifarePid";
                                break;

                            case "HidIClass":
                                userinfo.UserAuthData.CardType = "HidIClass";
                                break;

                            case "Multiple":
                                userinfo.UserAuthData.CardType = "Multiple";
                                break;

                            case "Android":
                                userinfo.UserAuthData.CardType = "Android";
                                break;
                        }
                    }
                    // This AuthNo sync runs for every user, including those whose method was
                    // already CardAuth.
                    if (userinfo.UserAuthData.AuthNo != userinfo.AuthUserSetting.AuthNo)
                    {
                        userinfo.UserAuthData.AuthNo = userinfo.AuthUserSetting.AuthNo; //認証情報設定書込に対応していないため処理遅延回避
                    }
                }
            }

            // Returns the same instance that came in, with its users changed in place.
            return oDevice;
        }
    }
}
