using System;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DataObjectV40 = DRADEVIO.bt.psa.v4.DataObjectV40;
using DataObjectV34 = DRADEVIO.bt.psa.v4.DataObjectV34;
using DataObjectV401 = DRADEVIO.bt.psa.v4.DataObjectV401;
using DataObjectV345 = DRADEVIO.bt.psa.v4.DataObjectV345;
using DataObjectV41 = DRADEVIO.bt.psa.v4.DataObjectV41;
using DataObjectV42 = DRADEVIO.bt.psa.v4.DataObjectV42;
using DataObjectV421 = DRADEVIO.bt.psa.v4.DataObjectV421;
using DataObjectV511s = DRADEVIO.bt.psa.v4.DataObjectV511s;
using DataObjectV512s = DRADEVIO.bt.psa.v4.DataObjectV512s;
using DataObjectV422 = DRADEVIO.bt.psa.v4.DataObjectV422;
using DataObjectV50 = DRADEVIO.bt.psa.v4.DataObjectV50;
using DataObjectV51 = DRADEVIO.bt.psa.v4.DataObjectV51;
using DataObjectV52 = DRADEVIO.bt.psa.v4.DataObjectV52;
using DataObjectV521 = DRADEVIO.bt.psa.v4.DataObjectV521;
using DataObjectV515s = DRADEVIO.bt.psa.v4.DataObjectV515s;
using DataObjectV513s = DRADEVIO.bt.psa.v4.DataObjectV513s;
using DataObjectV5211 = DRADEVIO.bt.psa.v4.DataObjectV5211;
using DataObjectv52111 = DRADEVIO.bt.psa.v4.DataObjectv52111;
using DataObjectV53 = DRADEVIO.bt.psa.v4.DataObjectV53;
using DataObjectV54 = DRADEVIO.bt.psa.v4.DataObjectV54;
using DataObjectV55 = DRADEVIO.bt.psa.v4.DataObjectV55;
using DataObjectV60 = DRADEVIO.bt.psa.v4.DataObjectV60;
using DataObjectV61 = DRADEVIO.bt.psa.v4.DataObjectV61;
using DataObjectV62 = DRADEVIO.bt.psa.v4.DataObjectV62;
using DataObjectV63 = DRADEVIO.bt.psa.v4.DataObjectV63;
using DataObjectV64 = DRADEVIO.bt.psa.v4.DataObjectV64;
using DataObjectV65 = DRADEVIO.bt.psa.v4.DataObjectV65;
using DataObjectV66 = DRADEVIO.bt.psa.v4.DataObjectV66;
using DataObjectV66s = DRADEVIO.bt.psa.v4.DataObjectV66s;
using DataObjectV67 = DRADEVIO.bt.psa.v4.DataObjectV67;
using DataObjectV611 = DRADEVIO.bt.psa.v4.DataObjectV611;
using DataObjectV612 = DRADEVIO.bt.psa.v4.DataObjectV612;
using DataObjectV613 = DRADEVIO.bt.psa.v4.DataObjectV613;
using DataObjectV71 = DRADEVIO.bt.psa.v4.DataObjectV71;
using DataObjectV70 = DRADEVIO.bt.psa.v4.DataObjectV70;
using DataObjectV74 = DRADEVIO.bt.psa.v4.DataObjectV74;
using DataObjectV711 = DRADEVIO.bt.psa.v4.DataObjectV711;
using DataObjectV716 = DRADEVIO.bt.psa.v4.DataObjectV716;
using DataObjectV719 = DRADEVIO.bt.psa.v4.DataObjectV719;
using DataObjectV722 = DRADEVIO.bt.psa.v4.DataObjectV722;
using DataObjectV727 = DRADEVIO.bt.psa.v4.DataObjectV727;
using DataObjectV734 = DRADEVIO.bt.psa.v4.DataObjectV734;
using DataObjectV742 = DRADEVIO.bt.psa.v4.DataObjectV742;
using DataObjectV745 = DRADEVIO.bt.psa.v4.DataObjectV745;
using DataObjectV751 = DRADEVIO.bt.psa.v4.DataObjectV751;
using DataObjectV77 = DRADEVIO.bt.psa.v4.DataObjectV77;
using DataObjectV79 = DRADEVIO.bt.psa.v4.DataObjectV79;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// ユーザー認証設定データ転換クラス
    /// </summary>
    public class CAuthConvert
    {
        /// <summary>
        /// Ver3.0→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItem(DataObjectV30.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 共通デバイスモード情報転換
            retAuthSetting.CommonMode.LimitAction = source.CommonMode.LimitAction;
            // This overload copies every field by hand and never calls the bulk transfer. Any V30B
            // field not assigned here keeps the value that new CAuthSetting gave it, so a field
            // added to the target type needs its own line here.
            retAuthSetting.CommonMode.NoAuthPrintOn = source.CommonMode.NoAuthPrintOn;
            retAuthSetting.CommonMode.NoAuthPullScanOn = source.CommonMode.NoAuthPullScanOn;
            retAuthSetting.CommonMode.LogOutSetting = source.CommonMode.LogOutSetting;
            // ユーザー認証モード情報転換
            retAuthSetting.AuthMode.AuthType = source.AuthMode.AuthType;
            retAuthSetting.AuthMode.ListOn = source.AuthMode.ListOn;
            retAuthSetting.AuthMode.AssignedAuthUser = source.AuthMode.AssignedAuthUser;
            retAuthSetting.AuthMode.PublicUser = source.AuthMode.PublicUser;
            retAuthSetting.AuthMode.BoxAdmin = source.AuthMode.BoxAdmin;
            // The server function limits are copied as they stand. The string normalisation
            // applied for Ver5.0 and later sources is not used on this path.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = source.AuthMode.ServerSetting.FunctionLimit.EnablePrint;
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = source.AuthMode.ServerSetting.FunctionLimit.EnableScan;
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = source.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend;
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = source.AuthMode.ServerSetting.FunctionLimit.EnableCopy;
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = source.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend;
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableBox = source.AuthMode.ServerSetting.FunctionLimit.EnableBox;
            retAuthSetting.AuthMode.ServerSetting.ServerType = source.AuthMode.ServerSetting.ServerType;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomain = source.AuthMode.ServerSetting.ActiveDirectoryDomain;
            retAuthSetting.AuthMode.ServerSetting.NtlmDomain = source.AuthMode.ServerSetting.NtlmDomain;
            retAuthSetting.AuthMode.ServerSetting.NdsTree = source.AuthMode.ServerSetting.NdsTree;
            retAuthSetting.AuthMode.ServerSetting.NdsContext = source.AuthMode.ServerSetting.NdsContext;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationWithPassword = source.AuthMode.ServerSetting.AuthenticationWithPassword;
            retAuthSetting.AuthMode.ServerSetting.DefaultActiveDirectoryDomain = source.AuthMode.ServerSetting.DefaultActiveDirectoryDomain;

            //2014/02/28項番1793　リピータ機能追加対応
            //■Active Directoryドメインリスト情報
            CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // A new domain list replaces the one the constructor created, so the result holds only
            // converted entries. An empty source list gives an empty result list. A null source
            // list makes the foreach below throw NullReferenceException.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();

            foreach (DataObjectV30.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                // A new object is made for each domain, and only the domain name, Entry and Index
                // are carried. Index is not renumbered, so gaps or repeated values in the source
                // survive as they are.
                retActiveDirectoryDomainInfo = new CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;

                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }
            //2014/02/28項番1793　リピータ機能追加対応


            // 認証サーバー情報リスト情報転換
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
			// Transfer takes its target as a ref object, so each new server object is passed
			// through this object-typed variable. The variable is reused on every pass of the
			// loop.
			object info = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();

            foreach (DataObjectV30.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                // A fresh object for each entry keeps list items from sharing one instance.
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                info = retAuthenticationServerInfo;
                // Each server entry is copied by reflection. The edit flag then gets separate
                // handling because its enum type differs between the two versions.
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref info, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV30.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The V30 and V30B EEditFlag enums are separate types, so the add state is set
                    // by name. Any other source flag value is left as the transfer set it.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                // Entries are added in source order, and duplicates are kept.
                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            // トラック情報転換
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;
            // パブリックユーザー設定情報転換
            retAuthSetting.PublicUserSetting.AuthNo = source.PublicUserSetting.AuthNo;
            // The public user identity and password fields are copied one to one.
            // OverWritePassword is carried alongside Password, so both reach the result together.
            retAuthSetting.PublicUserSetting.UserType = source.PublicUserSetting.UserType;
            retAuthSetting.PublicUserSetting.Address = source.PublicUserSetting.Address;
            retAuthSetting.PublicUserSetting.UserName = source.PublicUserSetting.UserName;
            retAuthSetting.PublicUserSetting.OverWritePassword = source.PublicUserSetting.OverWritePassword;
            retAuthSetting.PublicUserSetting.Password = source.PublicUserSetting.Password;
            retAuthSetting.PublicUserSetting.TargetTrackType = source.PublicUserSetting.TargetTrackType;
            retAuthSetting.PublicUserSetting.TrackID = source.PublicUserSetting.TrackID;
            retAuthSetting.PublicUserSetting.TrackName = source.PublicUserSetting.TrackName;
            retAuthSetting.PublicUserSetting.FunctionLimit.EnablePrint = source.PublicUserSetting.FunctionLimit.EnablePrint;
            retAuthSetting.PublicUserSetting.FunctionLimit.EnableScan = source.PublicUserSetting.FunctionLimit.EnableScan;
            retAuthSetting.PublicUserSetting.FunctionLimit.EnablePrintSend = source.PublicUserSetting.FunctionLimit.EnablePrintSend;
            retAuthSetting.PublicUserSetting.FunctionLimit.EnableCopy = source.PublicUserSetting.FunctionLimit.EnableCopy;
            retAuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend = source.PublicUserSetting.FunctionLimit.EnableFaxSend;
            retAuthSetting.PublicUserSetting.FunctionLimit.EnableBox = source.PublicUserSetting.FunctionLimit.EnableBox;
            // Each limit is copied together with its LimitOn switch, so a limit value is kept even
            // when the switch is off.
            retAuthSetting.PublicUserSetting.TotalPrint.Limit = source.PublicUserSetting.TotalPrint.Limit;
            retAuthSetting.PublicUserSetting.TotalPrint.LimitOn = source.PublicUserSetting.TotalPrint.LimitOn;
            retAuthSetting.PublicUserSetting.BwPrint.LimitOn = source.PublicUserSetting.BwPrint.LimitOn;
            retAuthSetting.PublicUserSetting.BwPrint.Print = source.PublicUserSetting.BwPrint.Print;
            retAuthSetting.PublicUserSetting.BwPrint.Limit = source.PublicUserSetting.BwPrint.Limit;
            retAuthSetting.PublicUserSetting.ColorPrint.LimitOn = source.PublicUserSetting.ColorPrint.LimitOn;
            retAuthSetting.PublicUserSetting.ColorPrint.Print = source.PublicUserSetting.ColorPrint.Print;
            retAuthSetting.PublicUserSetting.ColorPrint.Limit = source.PublicUserSetting.ColorPrint.Limit;
            retAuthSetting.PublicUserSetting.ColorSend.Send = source.PublicUserSetting.ColorSend.Send;
            
            // The returned object is new on each call. Only the source's values are read.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver3.2→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV32(DataObjectV32.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer runs first because everything below overwrites part of its result.
            // Nested lists come across with the wrong element type and are rebuilt below.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Replacing the list discards the transfer's copy, so the loop below is the only
            // source of entries. If the source list is null, the foreach throws
            // NullReferenceException.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV32.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                // Source order is kept. Index is copied, not recomputed.
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
			// Transfer takes a ref object, so the typed server object goes through this variable.
			object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV32.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

				inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV32.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state crosses between the separate EEditFlag enum types. Other
                    // values stay as the transfer produced them.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // This version has no separate track-type or IP-filter handling. Those fields hold
            // whatever the bulk transfer copied.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver4.0→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV40(DataObjectV40.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The transfer must come first. The list rebuilding below relies on overwriting the
            // transfer's lists, which have a different element type.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The new list drops the transfer's entries. With an empty source list, the result is
            // empty.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV40.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
			// This is the object-typed holder that Transfer's ref parameter requires.
			object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV40.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

				inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV40.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The add state is mapped by name because the two enum types differ. Other
                    // values are left to the transfer.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // Fields not handled above carry only what the bulk transfer copied.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver3.4→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV34(DataObjectV34.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy runs before the list rebuild, and the rebuild overwrites what it wrote
            // to these lists.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt because its element type differs between the two
            // versions.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV34.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
			// Transfer needs a ref object target, so the typed instance passes through this
			// variable.
			object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV34.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

				inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV34.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is carried across. Other flag values stay as
                    // copied.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // As in the other plain overloads, the track type and IP filter come only from the
            // transfer.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver4.01→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV401(DataObjectV401.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The transfer runs first, and the list rebuilding below replaces its list results.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // A null source domain list makes the loop throw. An empty one leaves this new list
            // empty.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV401.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder exists because Transfer's target is passed as ref object.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV401.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV401.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The edit flag is mapped by name across the two enum types, and only for the
                    // add state.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // This is a new result for each call. No value from this method is cached.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver3.4.5→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV345(DataObjectV345.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy first, then the typed list rebuilds that overwrite it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is replaced so that only converted entries of the V30B type remain.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV345.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This object-typed variable carries each new server entry into Transfer's ref
            // parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV345.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV345.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is translated between the separate enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // Apart from the two lists, the result is exactly what the bulk transfer produced.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver4.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV41(DataObjectV41.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // After this transfer, the logout display setting and ColorManage are assigned
            // straight from the source, so those two values win over whatever the transfer wrote.
            // They must stay after this call.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);
            // 共通デバイスモード情報
            retAuthSetting.CommonMode.IsLogoutDisplaySetting = source.CommonMode.IsLogoutDisplaySetting;
            // ユーザー認証機能の設定情報
            retAuthSetting.UserAndTrack.ColorManage = source.UserAndTrack.ColorManage;
            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Domain entries are rebuilt as V30B objects, keeping source order and the source's
            // Index values.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV41.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder is needed for Transfer's ref object parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV41.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV41.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is carried across. Any other flag value keeps
                    // the transfer's result.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // This version gets no track-type or IP-filter handling beyond the bulk transfer.
            return retAuthSetting;
        }
        
        /// <summary>
        /// Ver4.2→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV42(DataObjectV42.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer comes first. The logout display, ColorManage and the four secure
            // print settings are then assigned directly from the source and override it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);
            // 共通デバイスモード情報
            retAuthSetting.CommonMode.IsLogoutDisplaySetting = source.CommonMode.IsLogoutDisplaySetting;
            // ユーザー認証機能の設定情報
            retAuthSetting.UserAndTrack.ColorManage = source.UserAndTrack.ColorManage;
            // 機密印刷設定
            retAuthSetting.AuthAndPrintSetting.AuthAndPrintAction = source.AuthAndPrintSetting.AuthAndPrintAction;
            // Each secure print field is assigned on its own after the transfer, so these four
            // always reflect the source values.
            retAuthSetting.AuthAndPrintSetting.AuthAndPrintEnable = source.AuthAndPrintSetting.AuthAndPrintEnable;
            retAuthSetting.AuthAndPrintSetting.AuthDefaultAction = source.AuthAndPrintSetting.AuthDefaultAction;
            retAuthSetting.AuthAndPrintSetting.PublicUserJob = source.AuthAndPrintSetting.PublicUserJob;
            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt because the transfer cannot produce V30B element objects
            // for it.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV42.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This object-typed variable exists only to satisfy Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV42.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV42.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is translated between the two EEditFlag types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // The result is returned without any track-type or IP-filter handling.
            return retAuthSetting;
        }
        
        /// <summary>
        /// Ver4.2.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV421(DataObjectV421.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Same order as the Ver4.2 conversion: the bulk transfer, then explicit overrides for
            // the logout display, ColorManage and the secure print settings.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);
            // 共通デバイスモード情報
            retAuthSetting.CommonMode.IsLogoutDisplaySetting = source.CommonMode.IsLogoutDisplaySetting;
            // ユーザー認証機能の設定情報
            retAuthSetting.UserAndTrack.ColorManage = source.UserAndTrack.ColorManage;
            // 機密印刷設定
            retAuthSetting.AuthAndPrintSetting.AuthAndPrintAction = source.AuthAndPrintSetting.AuthAndPrintAction;
            // These fields are reassigned from the source after the transfer, so their values do
            // not depend on what it copied.
            retAuthSetting.AuthAndPrintSetting.AuthAndPrintEnable = source.AuthAndPrintSetting.AuthAndPrintEnable;
            retAuthSetting.AuthAndPrintSetting.AuthDefaultAction = source.AuthAndPrintSetting.AuthDefaultAction;
            retAuthSetting.AuthAndPrintSetting.PublicUserJob = source.AuthAndPrintSetting.PublicUserJob;
            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The new domain list drops the transfer's entries. An empty source gives an empty
            // list.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV421.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder passes each new server object to Transfer by reference.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV421.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV421.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The add state is carried across by name, and only that state.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // No further overrides apply for this version.
            return retAuthSetting;
        }
        
        /// <summary>
        /// Ver5.1.1s/Ver5.1.1.MFP→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV511s(DataObjectV511s.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy must come before the list rebuilds below, which replace its lists.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);
            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Domain entries keep their source order and Index values.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV511s.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }
            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This object-typed holder is required by Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is mapped. Other values are left as copied.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // The result holds the transferred fields plus the two rebuilt lists.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.1.2s/Ver5.1.2.MFP→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV512s(DataObjectV512s.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The transfer runs first, and the typed lists are rebuilt afterwards over its output.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);
            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is replaced, so only converted entries remain.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV512s.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }
            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // Transfer's target is passed as ref object through this variable.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV512s.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV512s.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state crosses the two enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // This version needs no other post-processing beyond the transfer and the two lists.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver4.2.2→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV422(DataObjectV422.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy first. The lists that follow overwrite what it produced for them.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The new domain list is built from the source entries in order. A null source list
            // throws in the foreach.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV422.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the object-typed holder for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV422.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV422.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The add state is mapped by name, and other values are untouched.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // The track type and IP filter here come only from the transfer.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.0→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV50(DataObjectV50.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // This transfer must come before the string normalisation below, because that step
            // reads the EnableX2 fields that the transfer fills.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // Each EnableX is derived from its EnableX2 string. For example, "Off" gives "false",
            // "All" gives "true", and an empty string gives "false". EnableBox is not normalised.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt because the element types differ between the two
            // versions.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV50.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder is needed because Transfer takes its target by reference as object.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV50.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV50.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is translated. Any other source flag keeps the
                    // transferred value.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // This version has no explicit track-type override.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV51(DataObjectV51.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The transfer runs first. The normalisation below depends on the EnableX2 values it
            // writes.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // The fax, print, print-send and scan limits are normalised the same way as copy. For
            // example, "On" gives "true", and an unknown value such as "Partial" is returned
            // unchanged.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Domain entries are rebuilt as V30B objects, keeping order and Index.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV51.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This object-typed variable exists for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV51.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV51.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is carried across the version-specific enums.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // Fields not touched above hold the transfer's values.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.2→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV52(DataObjectV52.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer first. The function-limit normalisation, the list rebuilds and the
            // track type all overwrite parts of it afterwards.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // These derive from the EnableX2 strings. For example, "False" gives "false" and
            // "true" stays "true".
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The replaced domain list holds only converted entries, in source order.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV52.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // Transfer's ref object target is passed through this variable.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV52.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV52.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The add state is mapped by name, and only that state.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was copied from the source just before this, after every other step,
            // so the transfer's value for it never survives.
            return retAuthSetting;
        }

        /// <summary>
        /// 機能制限の文字列値をtrue/false表現に変換
        /// </summary>
        /// <param name="source">変換元文字列</param>
        /// <returns>変換結果</returns>
        private static string ConvertServerFunctionLimit(string source)
        {
            // The switch compares strings exactly and is case-sensitive, so "FALSE", "ON" or "
            // true" match no case and fall through to the default branch. A null argument also
            // matches no case and comes back as null.
            switch (source)
            {
                // "Off", "False", "false" and the empty string all count as disabled, so a blank
                // setting comes out as "false" rather than staying blank.
                case "Off":
                case "False":
                case "false":
                case "":
                    return "false";
                // "All" is treated the same as "On". A function allowed for every user and one
                // simply switched on both become "true".
                case "All":
                case "On":
                case "True":
                case "true":
                    return "true";
                default:
                    // Any other value is returned exactly as given, so the Enable fields can still
                    // hold something other than "true" or "false". Code reading the result must
                    // handle such values, or they must be added to one of the two groups above.
                    return source;
            }
        }

        /// <summary>
        /// Ver5.2.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV521(DataObjectV521.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // This must precede the normalisation, which reads the EnableX2 strings that the
            // transfer fills.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // An empty EnableX2 becomes "false", and an unrecognised value is passed through as
            // is.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt, and an empty source list leaves it empty.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV521.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder passes each new server entry to Transfer by reference.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV521.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV521.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer crosses between the two EEditFlag types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was just assigned from the source and overrides the transfer's value.
            return retAuthSetting;

        }

        /// <summary>
        /// Ver5.1.5s→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV515s(DataObjectV515s.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The transfer runs first. The two typed lists are rebuilt over its output.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list keeps source order and Index values.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV515s.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the object-typed holder for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV515s.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV515s.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is mapped. Other values are left as the transfer set
                    // them.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // This version has no string normalisation of function limits and no track-type
            // override.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.1.3.x→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        public static CAuthSetting ConvertItemFromV513s(DataObjectV513s.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy first, then the two typed list rebuilds over it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // A new domain list replaces the transfer's one. An empty source gives an empty list.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV513s.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // Transfer's target is passed through this object variable by reference.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV513s.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV513s.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The add state is carried across by name, and only that state.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // Only the transfer and the two lists contribute to this result.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.2.1.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV5211(DataObjectV5211.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The transfer runs first. The normalisation reads the EnableX2 strings it fills.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // For example, EnableScan2 "All" gives EnableScan "true", and an empty string gives
            // "false".
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

			//init
			retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
			// Together with the line above, this replaces both lists with new empty ones, and
			// nothing is added to them afterwards. For this version the result therefore never
			// carries Active Directory domain entries or authentication server entries, whatever
			// the source holds.
			retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();


            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was assigned from the source just above, after all other steps.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.2.1.1.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV52111(DataObjectv52111.Device.UserAuth.CAuthSetting source)
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The transfer must stay ahead of the normalisation, which reads its EnableX2 output.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // Values outside the recognised set are returned unchanged by
            // ConvertServerFunctionLimit.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            //init
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            // Together with the line above, this leaves both lists empty, so no domain or server
            // entry from the source reaches the result for this version. Anything the transfer put
            // into these lists is discarded.
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;


            // The track type has just been copied from the source, after the transfer.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.3→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV53(
            DataObjectV53.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer comes first. The IP filter, the range list, the function limits,
            // both lists and the track type all overwrite parts of it afterwards.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source's filter flag gets through only when the caller allows IP filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // When the caller does not allow IP filtering, the flag is forced off even if the
                // source enables it. The transfer above may already have set it to true, so this
                // overwrite is what guarantees the false value.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // Clear removes whatever the bulk transfer put into this list. Without it, the five
            // entries built below would be appended after those entries.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // This loop always adds exactly five entries, whatever the source holds, so the result
            // list always ends with Count 5 and Index values "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                // The range is cleared before any copy. A slot that the count check leaves
                // unfilled therefore still goes out as an empty range, not one holding leftover
                // values.
                retIPAddressRange.ClearRange();
                // Index is a one-based string built from the loop counter: addressCount 0 gives
                // "1" and addressCount 4 gives "5".
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Start and end addresses are copied only when the source has exactly five
                    // ranges. With four or six ranges, none of them is copied and all five slots
                    // stay cleared. The same test keeps the indexer from reading past the end of a
                    // shorter source list.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // Each EnableX is rebuilt from its EnableX2 counterpart, which the transfer filled.
            // For example, "Off" gives "false", "All" gives "true", and "" gives "false".
            // EnableBox is not normalised.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Replacing the list drops the transfer's version, whose element type differs. An
            // empty source list gives an empty result list, and a null one makes the foreach throw
            // NullReferenceException.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV53.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // Transfer takes its target as ref object, so each typed server instance goes through
            // this variable, which is reused for every entry.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV53.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV53.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The EEditFlag enums of the two versions are separate types, so only
                    // AddAuthenticationServer is carried by name. Any other flag stays as the
                    // transfer left it.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.4→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV54(
            DataObjectV54.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer must run before every override that follows, or it would undo
            // them.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag passes through only when the caller allows IP filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is forced off whenever the caller disallows filtering, even if the
                // source or the transfer set it to true.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's range list is cleared, so the result holds only the five slots built
            // below.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // This always produces five ranges, with Index "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Copied only when the source has exactly five ranges. With a count of three,
                    // all five slots stay empty.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // These derive from the EnableX2 strings written by the transfer, so they must stay
            // after it.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt in source order.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV54.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the object-typed holder for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV54.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV54.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is translated across the enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was taken directly from the source as the last step.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver5.5→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV55(
            DataObjectV55.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; the overrides below depend on running after it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The caller's IsAllowIPFilter decides whether the source flag is used at all.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // Filtering disallowed means the flag is false, regardless of the source.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // Without this Clear, the five new slots would be appended after the transfer's
            // entries.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // There are always five slots. The one-based Index is built from the loop counter.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Source addresses are used only when exactly five exist, and otherwise the
                    // slots stay cleared.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // The normalisation reads the EnableX2 strings. For example, "True" gives "true".
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The new domain list holds only converted entries. An empty source leaves it empty.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV55.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder exists because Transfer takes its target by reference as object.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV55.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV55.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The add state is mapped by name, and only that state.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was set from the source after everything else.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.0→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV60(
            DataObjectV60.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy must precede the IP-filter, function-limit, list and track-type
            // overrides.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is used only with the caller's permission.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // With filtering disallowed, the flag is false even when the source enables it.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's entries are removed before the five fixed slots are added.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // The result always has five ranges, numbered "1" to "5" as strings.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // A source with anything other than five ranges leaves every slot cleared.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This must run after the transfer, which supplies the EnableX2 strings.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt because its element type differs.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV60.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the object-typed variable for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV60.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV60.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is carried across the enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was copied explicitly just before returning.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV61(
            DataObjectV61.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; every later step overwrites part of its output.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source value applies only when the caller allows IP filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is forced to false when filtering is not allowed.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The list is emptied so that exactly five slots remain after the loop.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Five slots, with Index "1" to "5" built from addressCount + 1.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Copied only for a source of exactly five ranges, which also keeps the
                    // indexer in range.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // These are derived from EnableX2. For example, "Off" gives "false".
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Source order and Index values are kept in the rebuilt list.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV61.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // Transfer needs this object-typed target variable.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV61.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV61.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is translated; other values stay as transferred.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }

            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type comes straight from the source as the final step.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.2→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV62(
            DataObjectV62.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer runs first so the overrides below take effect.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The caller's permission gates the source's filter flag.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // Disallowed filtering always yields false here.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's entries are discarded before the fixed five slots are built.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Exactly five ranges are produced on every call.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Fewer or more than five source ranges means no addresses are copied.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // The EnableX2 strings set by the transfer feed this normalisation.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is replaced with converted entries only.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV62.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the holder for Transfer's ref object parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV62.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV62.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer crosses the enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was assigned last, directly from the source.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.3→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV63(
            DataObjectV63.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; all the steps below override parts of it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is honoured only if the caller permits IP filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is false whenever the caller does not permit filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The list is cleared so the result never holds more than the five slots below.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Always five slots, numbered "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Copied only when the source count is exactly five. Otherwise all five slots
                    // stay cleared.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This normalisation must follow the transfer that fills the EnableX2 strings.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt in source order.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV63.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // Transfer's target goes through this object variable by reference.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV63.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV63.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The add state is mapped by name, and nothing else is.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was set from the source after every other step.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.4→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV64(
            DataObjectV64.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy must precede the overrides that follow.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is used only if IsAllowIPFilter is true.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is forced off when the caller disallows filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's range entries are removed before the five fixed slots are added.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // The result always has five ranges with one-based string indexes.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Addresses are taken only from a source with exactly five ranges.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // These come from EnableX2. For example, "All" gives "true".
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Only converted domain entries remain in this list.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV64.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the object-typed holder for the ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV64.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV64.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is translated.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was copied from the source as the last step.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.5→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV65(
            DataObjectV65.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; every step below overwrites part of it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The caller decides whether the source's filter flag is kept.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // Disallowed filtering gives false regardless of the source.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The list is emptied before exactly five slots are built.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Five slots, Index "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // A source count other than five leaves all slots cleared.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This must follow the transfer, which supplies the EnableX2 values.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt with V30B element objects.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV65.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This variable exists for Transfer's ref object target.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV65.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV65.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is mapped across the enums.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was assigned from the source just before returning.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.6→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV66(
            DataObjectV66.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer runs before all the overrides below.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag applies only with the caller's permission.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is false whenever IP filtering is not allowed.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's list is cleared so that only the five slots remain.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Always five slots, indexed "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Copied only for exactly five source ranges.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This reads the EnableX2 strings that the transfer filled.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is replaced with converted entries in source order.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV66.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the holder for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV66.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV66.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state crosses the enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was taken from the source last.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.6.0.0→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV66s(
            DataObjectV66s.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; the steps below overwrite parts of its output.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is kept only when the caller allows IP filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // Not allowed means false, regardless of the source.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The list is cleared so the loop's five slots are the whole list.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Exactly five ranges, with Index "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Source addresses are copied only when there are exactly five.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // The normalisation depends on the EnableX2 values from the transfer.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt in order, and an empty source leaves it empty.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV66s.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the object-typed target for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV66s.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV66s.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is carried across.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was copied from the source as the final step.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.7→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV67(
            DataObjectV67.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy must precede every override below.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The caller's permission decides whether the source flag is used.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is forced false when filtering is not allowed.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's entries are removed before the fixed five slots are added.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // The result always has five ranges.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Addresses are copied only for a source of exactly five ranges.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // These are derived from EnableX2. An unrecognised value is passed through unchanged.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // Only converted domain entries are kept in this list.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV67.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder is required by Transfer's ref object parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV67.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV67.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is mapped by name.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was set from the source after all other steps.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.11.x→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV611(
            DataObjectV611.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; every later step overrides part of it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is used only if the caller permits IP filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // Filtering not permitted means the flag is false.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The list is emptied so it ends with exactly the five slots below.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Five slots, with one-based string indexes.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Copied only when the source has exactly five ranges.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This must follow the transfer that fills EnableX2.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt with V30B objects in source order.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV611.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This object-typed variable is needed for the ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV611.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV611.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer crosses the enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type comes from the source as the last assignment.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.12.x→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV612(
            DataObjectV612.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer runs ahead of all the overrides below.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is kept only when filtering is allowed.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is false whenever filtering is disallowed.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's list is cleared before the five slots are built.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Always five ranges, indexed "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Source addresses are used only when exactly five ranges exist.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This reads the EnableX2 strings from the transfer.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is replaced with converted entries.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV612.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the holder for Transfer's ref object target.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV612.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV612.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state is translated.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was assigned directly from the source last.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver6.13.x→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV613(
            DataObjectV613.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; the steps below override parts of it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The caller's permission gates the source flag.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is forced off when filtering is not allowed.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The list is cleared so that only the five new slots remain.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Exactly five ranges, numbered from "1".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Copied only for a source with exactly five ranges.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This depends on the EnableX2 values written by the transfer.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt in source order.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV613.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This variable exists for Transfer's ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV613.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV613.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is mapped.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was taken from the source as the final step.
            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.1→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV71(
            DataObjectV71.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk copy comes before every override below.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is honoured only with the caller's permission.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // Disallowed filtering yields false.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's entries are cleared before the five fixed slots are added.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Five slots, Index "1" to "5".
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // Addresses are copied only when the source holds exactly five ranges.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This must come after the transfer, which fills EnableX2.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt with converted entries only.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV71.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This is the object-typed holder for the ref parameter.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV71.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV71.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the add state crosses the enum types.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was set from the source last.
            return retAuthSetting;
        }


        /// <summary>
        /// Ver7.0→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV70(
            DataObjectV70.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // Transfer first; everything below overwrites part of it.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is used only if the caller allows filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // The flag is forced false when filtering is disallowed.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The list is emptied before the five slots are built.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Always exactly five ranges.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // A source count other than five leaves every slot cleared.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // This reads the EnableX2 strings that the transfer produced.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt in source order.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV70.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // This holder is needed because Transfer takes its target by reference as object.
            object inner = null;
            retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
            foreach (DataObjectV70.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV70.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is carried across.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);

            }
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // The track type was copied from the source as the final step.
            return retAuthSetting;
        }
        

        /// <summary>
        /// Ver7.4→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV74(
            DataObjectV74.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            // The bulk transfer must run first. Every step below overwrites part of what it wrote,
            // and moving any of them above it would let the transfer undo them.
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                // The source flag is honoured only when the caller permits IP filtering.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                // If the caller does not permit IP filtering, the flag is forced to false
                // regardless of the source.
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            // The transfer's copy of the range list is dropped, so the loop below is the only
            // thing that fills it.
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            // Always five slots, with Index "1" to "5"; the source addresses are copied only when
            // the source has exactly five ranges.
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    // With a source count other than five, this branch is skipped for every slot
                    // and all five ranges stay cleared.
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            // These values are derived from the EnableX2 strings the transfer filled. For example,
            // EnableFaxSend2 "Off" gives EnableFaxSend "false". EnableBox is not normalised here.
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            // The domain list is rebuilt because its element type differs between versions.
            // Entries keep source order, and Index is copied as is, not renumbered.
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV74.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            // From here on, authentication servers come from source.ServerGroupSetting, not from
            // AuthMode.ServerSetting. The ServerGroupSetting that follows is a new object, so the
            // transfer's version of it is thrown away. The loops call Add directly on its lists,
            // so the CServerGroupSetting constructor must create those lists, or the first Add
            // throws NullReferenceException.
            object inner = null;

            // ServerGroupSetting
            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            // DefaultServerGroup
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            // AuthenticationServerInfoList
            foreach (DataObjectV74.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                // A new server object is made for each source entry, so list entries never share
                // an instance. The result keeps the order of the source list.
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV74.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is carried across between the two separate
                    // EEditFlag enum types. Any other flag value stays as the transfer left it.
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                // These entries go into ServerGroupSetting's own list, not
                // AuthMode.ServerSetting.AuthenticationServerInfoList. This method does not
                // rebuild the AuthMode list, so that list holds whatever the bulk transfer left
                // there.
                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            // ServerGroupInfoList
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            // Server groups are converted one by one because the element types of the two versions
            // differ. An empty source list adds nothing, and a null one makes the foreach throw
            // NullReferenceException.
            foreach (DataObjectV74.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV74.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Group entries reuse the server-level AddAuthenticationServer value for their
                    // edit flag. No other value is mapped, so a group's other flag states stay as
                    // the transfer set them.
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            // IccServerGroupServerInfoList
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            // ICC server-group member entries follow the same pattern: a new object per entry, a
            // reflection copy, then the edit flag mapped separately.
            foreach (DataObjectV74.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV74.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only the "add" state is carried across. Any other source flag value keeps
                    // the transfer's result.
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            // IccServerGroupInfoList
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            // ICC server groups are built the same way, and their order in the result follows the
            // source.
            foreach (DataObjectV74.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV74.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Same edit-flag rule as the lists above: only AddAuthenticationServer is set
                    // by name.
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            // SimpleServerGroupServerInfoList
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            // Simple server-group member entries are converted one by one, with the same null and
            // empty behaviour as the other loops.
            foreach (DataObjectV74.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV74.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // Only AddAuthenticationServer is mapped across the version-specific enums
                    // here.
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            // SimpleServerGroupInfoList
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            // Simple server groups complete the set of lists held by ServerGroupSetting. Every
            // list filled in this method is one the new ServerGroupSetting must have created.
            foreach (DataObjectV74.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV74.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    // The edit flag is mapped for the add state only, as in every other loop of
                    // this method.
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            // Together with the lines around it, this switches the alternative server off in all
            // three places where the result holds one. The values are false regardless of what the
            // transfer wrote. AuthDataSearch, PrintEasyAuthentication and their
            // AlternativeServerSetting objects must already exist at this point, or these
            // assignments throw.
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            // This must stay after the bulk transfer, or the transfer could set IsEnable again.
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            // TrackType has just been copied straight from the source, after every other step, so
            // the transfer's value for it never survives.
            return retAuthSetting;
        }

        

        /// <summary>
        /// Ver7.11→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV711(
            DataObjectV711.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV711.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV711.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV711.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV711.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV711.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV711.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV711.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV711.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV711.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV711.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV711.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV711.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV711.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.16→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV716(
            DataObjectV716.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV716.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV716.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV716.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV716.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV716.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV716.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV716.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV716.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV716.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV716.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV716.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV716.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV716.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.19→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV719(
            DataObjectV719.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.FieldToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            // V7.19 holds SimpleServerGroupServerInfoList as a count and a list of names, not as server entries: nothing to carry.
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.22→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV722(
            DataObjectV722.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV722.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV722.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV722.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV722.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV722.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV722.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV722.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV722.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV722.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.27→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV727(
            DataObjectV727.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV727.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV727.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV727.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV727.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV727.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV727.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV727.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV727.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV727.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV727.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV727.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV727.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV727.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.34→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV734(
            DataObjectV734.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV734.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV734.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV734.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV734.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV734.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV734.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV734.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV734.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV734.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV734.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV734.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV734.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV734.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.42→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV742(
            DataObjectV742.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV742.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV742.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV742.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV742.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV742.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV742.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV742.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV742.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV742.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV742.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV742.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV742.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV742.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.45→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV745(
            DataObjectV745.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV745.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV745.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV745.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV745.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV745.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV745.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV745.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV745.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV745.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV745.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV745.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV745.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV745.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.51→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV751(
            DataObjectV751.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.FieldToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV751.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.FieldToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.7→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV77(
            DataObjectV77.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV77.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV77.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV77.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV77.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV77.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV77.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV77.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV77.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV77.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV77.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV77.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV77.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV77.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }

        /// <summary>
        /// Ver7.9→Ver3.0.B
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static CAuthSetting ConvertItemFromV79(
            DataObjectV79.Device.UserAuth.CAuthSetting source
            , bool IsAllowIPFilter
        )
        {
            // 転換クラスインスタンス
            CAuthSetting retAuthSetting = new CAuthSetting();
            // 一括にプロパティのバリューを変換（ネストのリストも変換されるが型が違うので外で再度変換）
            object inout = retAuthSetting;
            CTransferByReflection.Transfer(source, ref inout, CTransferByReflection.CopyMethod.PropToField);

            // IPアドレスフィルター対応
            if(IsAllowIPFilter){
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = source.CommonMode.IPAddressRangeSettings.IsIPFilterAllow;
            } else {
                retAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = false;
            }
            retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
            DataObjectV30B.Device.UserAuth.Parameter.CAddressRange retIPAddressRange = null;
            for (int addressCount = 0; addressCount < 5; addressCount++)
            {
                retIPAddressRange = new CAddressRange();
                retIPAddressRange.ClearRange();
                retIPAddressRange.Index = Convert.ToString(addressCount + 1);
                // IPアドレスの数によってどこまで取ってくるか
                if (source.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Count == 5) {
                    retIPAddressRange.StartAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].StartAddress;
                    retIPAddressRange.EndAddress = source.CommonMode.IPAddressRangeSettings.IPAddressRangeList[addressCount].EndAddress;
                }
                retAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(retIPAddressRange.Copy());
            }

            // 値が文字列の場合、true/false表現に変換
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2);
            retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = ConvertServerFunctionLimit(retAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2);

            // Active Directoryドメインリスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo retActiveDirectoryDomainInfo = null;
            retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
            foreach (DataObjectV79.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo wkActiveDirectoryDomainInfo in source.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList)
            {
                retActiveDirectoryDomainInfo = new DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo();
                retActiveDirectoryDomainInfo.ActiveDirectoryDomain = wkActiveDirectoryDomainInfo.ActiveDirectoryDomain;
                retActiveDirectoryDomainInfo.Entry = wkActiveDirectoryDomainInfo.Entry;
                retActiveDirectoryDomainInfo.Index = wkActiveDirectoryDomainInfo.Index;
                retAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList.Add(retActiveDirectoryDomainInfo);
            }

            // 認証サーバー情報リスト情報
            DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo retAuthenticationServerInfo = null;
            object inner = null;

            retAuthSetting.ServerGroupSetting = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
            retAuthSetting.ServerGroupSetting.DefaultServerGroup = source.ServerGroupSetting.DefaultServerGroup;
            foreach (DataObjectV79.Device.UserAuth.Parameter.CAuthenticationServerInfo wkAuthenticationServerInfo in source.ServerGroupSetting.AuthenticationServerInfoList)
            {
                retAuthenticationServerInfo = new CAuthenticationServerInfo();

                inner = retAuthenticationServerInfo;
                CTransferByReflection.Transfer(wkAuthenticationServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkAuthenticationServerInfo.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retAuthenticationServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(retAuthenticationServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo retServerGroupInfo = null;
            foreach (DataObjectV79.Device.UserAuth.Parameter.CServerGroupInfo wkServerGroupInfo in source.ServerGroupSetting.ServerGroupInfoList)
            {
                retServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo();

                inner = retServerGroupInfo;
                CTransferByReflection.Transfer(wkServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkServerGroupInfo.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(retServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo retIccServerGroupServerInfo = null;
            foreach (DataObjectV79.Device.UserAuth.Parameter.CIccServerGroupServerInfo wkIccServerGroupServerInfo in source.ServerGroupSetting.IccServerGroupServerInfoList)
            {
                retIccServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo();

                inner = retIccServerGroupServerInfo;
                CTransferByReflection.Transfer(wkIccServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupServerInfo.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Add(retIccServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo retIccServerGroupInfo = null;
            foreach (DataObjectV79.Device.UserAuth.Parameter.CIccServerGroupInfo wkIccServerGroupInfo in source.ServerGroupSetting.IccServerGroupInfoList)
            {
                retIccServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo();

                inner = retIccServerGroupInfo;
                CTransferByReflection.Transfer(wkIccServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkIccServerGroupInfo.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retIccServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.IccServerGroupInfoList.Add(retIccServerGroupInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo retSimpleServerGroupServerInfo = null;
            foreach (DataObjectV79.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo wkSimpleServerGroupServerInfo in source.ServerGroupSetting.SimpleServerGroupServerInfoList)
            {
                retSimpleServerGroupServerInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo();

                inner = retSimpleServerGroupServerInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupServerInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupServerInfo.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupServerInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Add(retSimpleServerGroupServerInfo);
            }
            DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo retSimpleServerGroupInfo = null;
            foreach (DataObjectV79.Device.UserAuth.Parameter.CSimpleServerGroupInfo wkSimpleServerGroupInfo in source.ServerGroupSetting.SimpleServerGroupInfoList)
            {
                retSimpleServerGroupInfo = new DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo();

                inner = retSimpleServerGroupInfo;
                CTransferByReflection.Transfer(wkSimpleServerGroupInfo, ref inner, CTransferByReflection.CopyMethod.PropToField);

                // 2009/05/27項番901バーション管理制御
                if (wkSimpleServerGroupInfo.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer)
                {
                    retSimpleServerGroupInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddAuthenticationServer;
                }

                retAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Add(retSimpleServerGroupInfo);
            }



            // 代替サーバ設定がないので設定追加
            retAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable = false;
            retAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable = false;
            // トラック情報
            retAuthSetting.TrackMode.TrackType = source.TrackMode.TrackType;

            return retAuthSetting;
        }
    }
}
