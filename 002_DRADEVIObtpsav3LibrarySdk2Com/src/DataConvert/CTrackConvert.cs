/*
 * Converts track records from many data-object versions into the single V30B CTrackInfo type, one
 * record at a time or a whole collection at once. Each collection overload builds a new V30B
 * collection and fills it by calling the matching single-record overload for every element, in
 * order. Most single-record overloads create an empty V30B record and let
 * CTransferByReflection.Transfer copy values into it, using a CopyMethod chosen per version. They
 * then set EditFlag to Del by hand when the source is marked deleted. The v30 conversion works
 * differently: it copies a fixed set of TrackSetting values member by member in code, and every
 * other member keeps its constructor value. All methods are static and the class keeps no state of
 * its own.
 */
using System;
using v3DataObject = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using v3Common = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using v3DataObjectV32 = DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth;
using v3CommonV32 = DRADEVIO.bt.psa.v3.DataObjectV32.Device.Common;
using v3DataObjectV30 = DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth;
using v4DataObject = DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth;
using v4Common = DRADEVIO.bt.psa.v4.DataObjectV345.Device.Common;
using v4DataObjectV401 = DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth;
using v4CommonV401 = DRADEVIO.bt.psa.v4.DataObjectV401.Device.Common;
using v4DataObjectV34 = DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth;
using v4CommonV34 = DRADEVIO.bt.psa.v4.DataObjectV34.Device.Common;
using v4DataObjectV40 = DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth;
using v4CommonV40 = DRADEVIO.bt.psa.v4.DataObjectV40.Device.Common;
using v4DataObjectV41 = DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth;
using v4CommonV41 = DRADEVIO.bt.psa.v4.DataObjectV41.Device.Common;
using v4DataObjectV42 = DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth;
using v4CommonV42 = DRADEVIO.bt.psa.v4.DataObjectV42.Device.Common;
using v4DataObjectV421 = DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth;
using v4CommonV421 = DRADEVIO.bt.psa.v4.DataObjectV421.Device.Common;
using v4DataObjectV422 = DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth;
using v4CommonV422 = DRADEVIO.bt.psa.v4.DataObjectV422.Device.Common;
using v4DataObjectV50 = DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth;
using v4CommonV50 = DRADEVIO.bt.psa.v4.DataObjectV50.Device.Common;
using v4DataObjectV51 = DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth;
using v4CommonV51 = DRADEVIO.bt.psa.v4.DataObjectV51.Device.Common;
using v4DataObjectV52 = DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth;
using v4CommonV52 = DRADEVIO.bt.psa.v4.DataObjectV52.Device.Common;
using v4DataObjectV521 = DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth;
using v4CommonV521 = DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common;
using v4DataObjectV515s = DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth;
using v4CommonV515s = DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Common;
using v4DataObjectV513s = DRADEVIO.bt.psa.v4.DataObjectV513s.Device.UserAuth;
using v4CommonV513s = DRADEVIO.bt.psa.v4.DataObjectV513s.Device.Common;
using v4DataObjectv52111 = DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth;
using v4Commonv52111 = DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common;
using v4DataObjectV5211 = DRADEVIO.bt.psa.v4.DataObjectV5211.Device.UserAuth;
using v4CommonV5211 = DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Common;

using v4DataObjectV511s = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth;
using v4CommonV511s = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common;
using v4DataObjectV512s = DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth;
using v4CommonV512s = DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Common;
using v4DataObjectV53 = DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth;
using v4CommonV53 = DRADEVIO.bt.psa.v4.DataObjectV53.Device.Common;
using v4DataObjectV54 = DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth;
using v4CommonV54 = DRADEVIO.bt.psa.v4.DataObjectV54.Device.Common;
using v4DataObjectV55 = DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth;
using v4CommonV55 = DRADEVIO.bt.psa.v4.DataObjectV55.Device.Common;
using v4DataObjectV60 = DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth;
using v4CommonV60 = DRADEVIO.bt.psa.v4.DataObjectV60.Device.Common;
using v4DataObjectV61 = DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth;
using v4CommonV61 = DRADEVIO.bt.psa.v4.DataObjectV61.Device.Common;
using v4DataObjectV62 = DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth;
using v4CommonV62 = DRADEVIO.bt.psa.v4.DataObjectV62.Device.Common;
using v4DataObjectV63 = DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth;
using v4CommonV63 = DRADEVIO.bt.psa.v4.DataObjectV63.Device.Common;
using v4DataObjectV64 = DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth;
using v4CommonV64 = DRADEVIO.bt.psa.v4.DataObjectV64.Device.Common;
using v4DataObjectV65 = DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth;
using v4CommonV65 = DRADEVIO.bt.psa.v4.DataObjectV65.Device.Common;
using v4DataObjectV66 = DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth;
using v4CommonV66 = DRADEVIO.bt.psa.v4.DataObjectV66.Device.Common;
using v4DataObjectV66s = DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth;
using v4CommonV66s = DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Common;
using v4DataObjectV67 = DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth;
using v4CommonV67 = DRADEVIO.bt.psa.v4.DataObjectV67.Device.Common;
using v4DataObjectV611 = DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth;
using v4CommonV611 = DRADEVIO.bt.psa.v4.DataObjectV611.Device.Common;
using v4DataObjectV612 = DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth;
using v4CommonV612 = DRADEVIO.bt.psa.v4.DataObjectV612.Device.Common;
using v4DataObjectV613 = DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth;
using v4CommonV613 = DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common;
using v4DataObjectV70 = DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth;
using v4CommonV70 = DRADEVIO.bt.psa.v4.DataObjectV70.Device.Common;
using v4DataObjectV71 = DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth;
using v4CommonV71 = DRADEVIO.bt.psa.v4.DataObjectV71.Device.Common;
using v4DataObjectV74 = DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth;
using v4CommonV74 = DRADEVIO.bt.psa.v4.DataObjectV74.Device.Common;
using v4DataObjectV77 = DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth;
using v4CommonV77 = DRADEVIO.bt.psa.v4.DataObjectV77.Device.Common;
using v4DataObjectV79 = DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth;
using v4CommonV79 = DRADEVIO.bt.psa.v4.DataObjectV79.Device.Common;
using v4DataObjectV711 = DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth;
using v4CommonV711 = DRADEVIO.bt.psa.v4.DataObjectV711.Device.Common;
using v4DataObjectV716   = DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth;
using v4CommonV716 = DRADEVIO.bt.psa.v4.DataObjectV716.Device.Common;
using v4DataObjectV719 = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth;
using v4CommonV719 = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common;
using v4DataObjectV722 = DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth;
using v4CommonV722 = DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common;
using v4DataObjectV727 = DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth;
using v4CommonV727 = DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common;
using v4DataObjectV734 = DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth;
using v4CommonV734 = DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common;
using v4DataObjectV742 = DRADEVIO.bt.psa.v4.DataObjectV742.Device.UserAuth;
using v4CommonV742 = DRADEVIO.bt.psa.v4.DataObjectV742.Device.Common;
using v4DataObjectV745 = DRADEVIO.bt.psa.v4.DataObjectV745.Device.UserAuth;
using v4CommonV745 = DRADEVIO.bt.psa.v4.DataObjectV745.Device.Common;
using v4DataObjectV751 = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth;
using v4CommonV751 = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// 機能ごとに、複数のバージョンのデータオブジェクトから
    /// 一つのバージョンのデータオブジェクトに変換するスタティックメソッド。<br></br>
    /// 同じ内容でバージョンの違うものは値のコピーで出来る場合もあるし、マッピングが必要な場合もある。<br></br>
    /// </summary>
    public class CTrackConvert
    {

        #region v345→v3V30B
        /// <summary>
        /// v345→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfoCollection v345ToV30B(v4DataObject.CTrackInfoCollection v345TrackList)
        {

            // A new target collection is built on every call, so the results of separate calls
            // never share a collection and the caller owns what is returned.
            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // Each source element is read once, in the source's enumeration order, and leads to
            // one Add, so three source tracks give three V30B tracks in the same order. An empty
            // source returns an empty collection, and a null source makes foreach throw
            // NullReferenceException before anything is added.
            foreach (v4DataObject.CTrackInfo v345Track in v345TrackList)
            {
                // Because v345Track is typed as the item CTrackInfo, overload resolution picks the
                // single-record v345ToV30B below rather than this collection method, so there is
                // no recursion.
                trackList.Add(v345ToV30B(v345Track));
            }
            return trackList;


        }

        /// <summary>
        /// v345→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v345ToV30B(v4DataObject.CTrackInfo source)
        {

            // The conversion fills a brand-new V30B record, so any member that Transfer leaves
            // untouched keeps the value set by the CTrackInfo constructor.
            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            // Transfer takes its target as an object passed by ref, which is why v30 is first
            // assigned to the object variable v30o. Afterwards the method reads and returns v30,
            // so only changes made to the object v30 refers to reach the caller. PropToField is
            // the mode passed for this version.
            CTransferByReflection.Transfer(source , ref v30o , CTransferByReflection.CopyMethod.PropToField);

            // Each version defines its own EEditFlag in its own namespace, and C# will not compare
            // two different enum types with ==. So the deleted state is tested against the source
            // version's member and written as the V30B member. A source marked Del yields a result
            // marked Del; any other value leaves whatever Transfer or the constructor put in
            // EditFlag.
            if(source.EditFlag==v4Common.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag=v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
        #endregion

		#region v401→v3V30B
        /// <summary>
        /// v401→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v401ToV30B(v4DataObjectV401.CTrackInfoCollection v401TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // This is the same per-element loop as the v345 collection overload; the call inside
            // resolves to the single-record v401ToV30B because of the element's static type.
            foreach (v4DataObjectV401.CTrackInfo v401Track in v401TrackList)
            {
                trackList.Add(v401ToV30B(v401Track));
            }
            return trackList;


        }

        /// <summary>
        /// v401→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v401ToV30B(v4DataObjectV401.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            // As in the other Transfer-based conversions, v30o and v30 must refer to the same
            // record for the copied values to show up in the returned v30.
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // The comparison uses v4CommonV401's enum because source.EditFlag has that type;
            // pointing it at another version's enum would not compile.
            if (source.EditFlag == v4CommonV401.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region v34→v3V30B
        /// <summary>
        /// v34→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v34ToV30B(v4DataObjectV34.CTrackInfoCollection v34TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // Converts element by element in source order; the returned collection holds newly
            // created V30B records, not the v34 instances themselves.
            foreach (v4DataObjectV34.CTrackInfo v34Track in v34TrackList)
            {
                trackList.Add(v34ToV30B(v34Track));
            }
            return trackList;


        }

        /// <summary>
        /// v34→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v34ToV30B(v4DataObjectV34.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // Only Del is mapped explicitly here; a v34 EditFlag with any other value has no
            // branch in this method.
            if (source.EditFlag == v4CommonV34.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region v40→v3V30B
        /// <summary>
        /// v40→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v40ToV30B(v4DataObjectV40.CTrackInfoCollection v40TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // An empty v40 collection skips the loop and returns the empty collection created just
            // above.
            foreach (v4DataObjectV40.CTrackInfo v40Track in v40TrackList)
            {
                trackList.Add(v40ToV30B(v40Track));
            }
            return trackList;


        }

        /// <summary>
        /// v40→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v40ToV30B(v4DataObjectV40.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            // v40 uses PropToField, like every Transfer-based conversion in this class before V77.
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // The check runs after Transfer, so the explicit Del mapping has the final say over
            // EditFlag whenever the source is deleted; moving it before the Transfer call would
            // let the copy overwrite it.
            if (source.EditFlag == v4CommonV40.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region v32→v3V30B
        /// <summary>
        /// v32→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v32ToV30B(v3DataObjectV32.CTrackInfoCollection v30TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // The parameter is named v30TrackList but holds V32 items, each of which is handed to
            // the single-record v32ToV30B.
            foreach (v3DataObjectV32.CTrackInfo v32Track in v30TrackList)
            {
                trackList.Add(v32ToV30B(v32Track));
            }
            return trackList;


        }

        /// <summary>
        /// v32→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v32ToV30B(v3DataObjectV32.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // V32 is a v3 version, so its enum comes from v3CommonV32 rather than from a v4
            // namespace.
            if (source.EditFlag == v3CommonV32.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region v30→v3V30B

        /// <summary>
        /// v30→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfoCollection v30ToV30B(v3DataObjectV30.CTrackInfoCollection v30TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // Each element goes to v30ToV30B, which assigns members by name in code instead of
            // calling Transfer.
            foreach (v3DataObjectV30.CTrackInfo v30Track in v30TrackList)
            {
                trackList.Add(v30ToV30B(v30Track));
            }
            return trackList;


        }

        /// <summary>
        /// v30→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v30ToV30B(v3DataObjectV30.CTrackInfo v30Track)
        {

            v3DataObject.CTrackInfo trackInfo;
            // No reflection is used here. The nested member initializers (TrackSetting = { ... })
            // assign into the TrackSetting object that the new CTrackInfo already holds, and into
            // its BoxNumberLimit, BwPrint, ColorPrint, TotalPrint and ColorSend objects. C# does
            // not create new instances for these, so they must be non-null after construction or
            // this statement throws NullReferenceException. Only the listed members are copied,
            // and from ColorSend only Send is copied.
            trackInfo = new v3DataObject.CTrackInfo
            {

                TrackSetting = 
                {
                    TrackID=v30Track.TrackSetting.TrackID,
                    TrackName=v30Track.TrackSetting.TrackName,
                    TrackInfo=v30Track.TrackSetting.TrackInfo,
                    TrackType=v30Track.TrackSetting.TrackType,
                    TrackPassword=v30Track.TrackSetting.TrackPassword,
                    BoxNumberLimit=
                    {
                        LimitOn=v30Track.TrackSetting.BoxNumberLimit.LimitOn,
                        Limit=v30Track.TrackSetting.BoxNumberLimit.Limit
                    },
                    BwPrint=
                    {
                        Print=v30Track.TrackSetting.BwPrint.Print,
                        LimitOn=v30Track.TrackSetting.BwPrint.LimitOn,
                        Limit=v30Track.TrackSetting.BwPrint.Limit
                    },
                    ColorPrint=
                    {
                        Print=v30Track.TrackSetting.ColorPrint.Print,
                        LimitOn=v30Track.TrackSetting.ColorPrint.LimitOn,
                        Limit=v30Track.TrackSetting.ColorPrint.Limit
                    },
                    TotalPrint=
                    {
                        Limit=v30Track.TrackSetting.TotalPrint.Limit,
                        LimitOn=v30Track.TrackSetting.TotalPrint.LimitOn
                    },
                    ColorSend=
                    {
                        Send=v30Track.TrackSetting.ColorSend.Send
                    },
                }
            };

            // No EditFlag step comes before this return, so the result's EditFlag is the
            // constructor's value, whatever the v30 record held.
            return trackInfo;

        }
        #endregion

		#region v41→v3V30B
        /// <summary>
        /// v41→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v41ToV30B(v4DataObjectV41.CTrackInfoCollection v41TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // Produces one output record per v41 element through the single-record overload,
            // keeping the input order.
            foreach (v4DataObjectV41.CTrackInfo v41Track in v41TrackList)
            {
                trackList.Add(v41ToV30B(v41Track));
            }
            return trackList;


        }

        /// <summary>
        /// v41→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v41ToV30B(v4DataObjectV41.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // Maps deletion from the v41 enum; apart from this, the result is exactly what
            // Transfer produced.
            if (source.EditFlag == v4CommonV41.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region v42→v3V30B
        /// <summary>
        /// v42→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v42ToV30B(v4DataObjectV42.CTrackInfoCollection v42TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // An empty v42 source gives an empty V30B collection; a non-empty one gives the same
            // number of converted records.
            foreach (v4DataObjectV42.CTrackInfo v42Track in v42TrackList)
            {
                trackList.Add(v42ToV30B(v42Track));
            }
            return trackList;


        }

        /// <summary>
        /// v42→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v42ToV30B(v4DataObjectV42.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // The v42 flag is compared with v4CommonV42's Del because source.EditFlag is typed by
            // that enum.
            if (source.EditFlag == v4CommonV42.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region v421→v3V30B
        /// <summary>
        /// v421→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v421ToV30B(v4DataObjectV421.CTrackInfoCollection v421TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // The v421 collection overload delegates every element to v421ToV30B below and
            // collects the results in order.
            foreach (v4DataObjectV421.CTrackInfo v421Track in v421TrackList)
            {
                trackList.Add(v421ToV30B(v421Track));
            }
            return trackList;


        }

        /// <summary>
        /// v421→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v421ToV30B(v4DataObjectV421.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // After the copy, a v421 record marked Del is re-marked with the V30B Del member.
            if (source.EditFlag == v4CommonV421.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region v511s→v3V30B
        /// <summary>
        /// v511s→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v511sToV30B(v4DataObjectV511s.CTrackInfoCollection v511sTrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // v511s elements are converted one by one by the single-record overload, in the order
            // the source enumerates them.
            foreach (v4DataObjectV511s.CTrackInfo v511sTrack in v511sTrackList)
            {
                trackList.Add(v511sToV30B(v511sTrack));
            }
            return trackList;


        }

        /// <summary>
        /// v511s→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v511sToV30B(v4DataObjectV511s.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // The v511s enum comes from its own namespace, so the Del test must use v4CommonV511s.
            if (source.EditFlag == v4CommonV511s.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region V512s→v3V30B
        /// <summary>
        /// V512s→v3V30B
		/// </summary>
		public static v3DataObject.CTrackInfoCollection V512sToV30B(v4DataObjectV512s.CTrackInfoCollection V512sTrackList)
		{

			v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

			// V512s follows the same loop; each element's static type selects the single-record
			// V512sToV30B.
			foreach (v4DataObjectV512s.CTrackInfo V512sTrack in V512sTrackList)
			{
				trackList.Add(V512sToV30B(V512sTrack));
			}
			return trackList;


		}

		/// <summary>
		/// V512s→v3V30B
		/// </summary>
		public static v3DataObject.CTrackInfo V512sToV30B(v4DataObjectV512s.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // Deletion is recognised through v4CommonV512s and written as the V30B Del member
            // after Transfer has run.
            if (source.EditFlag == v4CommonV512s.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;

		}
		#endregion

		#region v422→v3V30B
        /// <summary>
        /// v422→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection v422ToV30B(v4DataObjectV422.CTrackInfoCollection v422TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // v422 collections are converted element by element into a fresh V30B collection.
            foreach (v4DataObjectV422.CTrackInfo v422Track in v422TrackList)
            {
                trackList.Add(v422ToV30B(v422Track));
            }
            return trackList;


        }

        /// <summary>
        /// v422→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo v422ToV30B(v4DataObjectV422.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // The v422 flag is mapped only when it equals Del; other values pass through
            // Transfer's result unchanged.
            if (source.EditFlag == v4CommonV422.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region V50→v3V30B
        /// <summary>
        /// V50→v3V30B
		/// </summary>
        public static v3DataObject.CTrackInfoCollection V50ToV30B(v4DataObjectV50.CTrackInfoCollection V50TrackList)
        {

            v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

            // The V50 collection overload calls V50ToV30B once per element and adds each result in
            // order.
            foreach (v4DataObjectV50.CTrackInfo V50Track in V50TrackList)
            {
                trackList.Add(V50ToV30B(V50Track));
            }
            return trackList;


        }

        /// <summary>
        /// V50→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo V50ToV30B(v4DataObjectV50.CTrackInfo source)
        {

            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            // V50's Del is tested against v4CommonV50 and written as the V30B member.
            if (source.EditFlag == v4CommonV50.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;

        }
		#endregion

		#region V51→v3V30B
        /// <summary>
        /// V51→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo V51ToV30B(v4DataObjectV51.CTrackInfo source)
        {

            // V51 has only a single-record conversion, so callers that need to convert a list must
            // loop over this method themselves.
            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            if (source.EditFlag == v4CommonV51.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;
        }
		#endregion

		#region V52→v3V30B
        /// <summary>
        /// CLSCompliant(false) tells the compiler not to check this public method's signature for
        /// CLS compliance. V52 has no collection overload either.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V52ToV30B(v4DataObjectV52.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV52.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion

		#region V521→v3V30B
        /// <summary>
        /// V521 has the same shape as V52: the attribute, a single-record conversion only, a
        /// PropToField copy, then the Del mapping from v4CommonV521.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V521ToV30B(v4DataObjectV521.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV521.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V515s→v3V30B
        /// <summary>
        /// V515s→v3V30B
        /// </summary>
        public static v3DataObject.CTrackInfo V515sToV30B(v4DataObjectV515s.CTrackInfo source)
        {

            // V515s has a single-record conversion only and no CLSCompliant attribute, like V51.
            v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

            /// フィールドをｒｖ３０に変換
            object v30o = v30;
            CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

            if (source.EditFlag == v4CommonV515s.CEnumDefine.EEditFlag.Del)
            {
                v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
            }
            return v30;
        }
		#endregion

		#region V513s→v3V30B
        /// <summary>
        /// V513s→v3V30B
		/// </summary>
		public static v3DataObject.CTrackInfoCollection V513sToV30B(v4DataObjectV513s.CTrackInfoCollection V513sTrackList)
		{

			v3DataObject.CTrackInfoCollection trackList = new v3DataObject.CTrackInfoCollection();

			// V513s does have a collection overload; it loops over the source and converts each
			// element with the overload below.
			foreach (v4DataObjectV513s.CTrackInfo V513sTrack in V513sTrackList)
			{
				trackList.Add(V513sToV30B(V513sTrack));
			}
			return trackList;


		}

		/// <summary>
		/// V513s→v3V30B
		/// </summary>
		public static v3DataObject.CTrackInfo V513sToV30B(v4DataObjectV513s.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			// Deletion is read from the V513s enum and expressed again with the V30B enum after
			// the copy.
			if (source.EditFlag == v4CommonV513s.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;

		}
		#endregion
		
		#region v52111→v3V30B
        /// <summary>
        /// The alias for this version is spelled v4DataObjectv52111 with a lower-case v, and its
        /// enum comes from v4Commonv52111; the flag comparison must use that same version's enum.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo v52111ToV30B(v4DataObjectv52111.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4Commonv52111.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V5211→v3V30B
        /// <summary>
        /// V5211 and v52111 are separate source types with separate enums, so each needs its own
        /// method even though the bodies match.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V5211ToV30B(v4DataObjectV5211.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV5211.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V53→v3V30B
        /// <summary>
        /// V53 uses a single record, a PropToField copy and then the explicit Del mapping; it has
        /// no collection overload.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V53ToV30B(v4DataObjectV53.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV53.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V54→v3V30B
        /// <summary>
        /// V54 takes the same steps as V53, with the source typed from v4DataObjectV54 and the flag
        /// compared against v4CommonV54.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V54ToV30B(v4DataObjectV54.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV54.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V55→v3V30B
        /// <summary>
        /// V55 converts one record in the same way; a list of V55 records has to be converted by
        /// calling this method in a loop.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V55ToV30B(v4DataObjectV55.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV55.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V60→v3V30B
        /// <summary>
        /// The V60 conversion uses the same PropToField steps; only the source and enum types
        /// change.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V60ToV30B(v4DataObjectV60.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV60.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V61→v3V30B
        /// <summary>
        /// The V61 conversion returns a new V30B instance built on this call, never the source
        /// object.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V61ToV30B(v4DataObjectV61.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV61.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V62→v3V30B
        /// <summary>
        /// For V62, Transfer fills the record and the EditFlag check then overrides it only for
        /// Del.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V62ToV30B(v4DataObjectV62.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV62.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V63→v3V30B
        /// <summary>
        /// The V63 steps are the same; the enum compared here is v4CommonV63's.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V63ToV30B(v4DataObjectV63.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV63.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V64→v3V30B
        /// <summary>
        /// V64 is a single-record conversion with PropToField and the v4CommonV64 Del check.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V64ToV30B(v4DataObjectV64.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV64.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V65→v3V30B
        /// <summary>
        /// V65 is a single-record conversion with PropToField and the v4CommonV65 Del check.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V65ToV30B(v4DataObjectV65.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV65.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V66→v3V30B
        /// <summary>
        /// V66 is a single-record conversion; its flag type comes from v4CommonV66.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V66ToV30B(v4DataObjectV66.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV66.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V66s→v3V30B
        /// <summary>
        /// V66s has its own data-object and enum namespaces, separate from V66, so it needs a
        /// separate method with the v4CommonV66s comparison.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V66sToV30B(v4DataObjectV66s.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV66s.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V67→v3V30B
        /// <summary>
        /// V67 uses the same PropToField copy followed by the Del mapping.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V67ToV30B(v4DataObjectV67.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV67.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V611→v3V30B
        /// <summary>
        /// V611 uses the same steps, with the deletion test against v4CommonV611.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V611ToV30B(v4DataObjectV611.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV611.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V612→v3V30B
        /// <summary>
        /// V612 uses the same steps, with the deletion test against v4CommonV612.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V612ToV30B(v4DataObjectV612.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV612.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V613→v3V30B
        /// <summary>
        /// V613 uses the same steps, with the deletion test against v4CommonV613.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V613ToV30B(v4DataObjectV613.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV613.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V70→v3V30B
        /// <summary>
        /// V70 still copies with PropToField and then maps Del from v4CommonV70.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V70ToV30B(v4DataObjectV70.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV70.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V71→v3V30B
        /// <summary>
        /// V71 still copies with PropToField and then maps Del from v4CommonV71.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V71ToV30B(v4DataObjectV71.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV71.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V74→v3V30B
        /// <summary>
        /// V74 is the last conversion in this class that passes PropToField to Transfer.
        /// </summary>
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V74ToV30B(v4DataObjectV74.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.PropToField);

			if (source.EditFlag == v4CommonV74.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V77→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V77ToV30B(v4DataObjectV77.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// This call passes CopyMethod.FieldToField instead of PropToField. The mode is given
			// per call, so each version's conversion chooses it independently; V77 through V751
			// all use FieldToField.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV77.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V79→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V79ToV30B(v4DataObjectV79.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V79 keeps the FieldToField mode that starts with V77, followed by the usual Del
			// mapping.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV79.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V711→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V711ToV30B(v4DataObjectV711.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V711 copies with FieldToField; deletion is then tested against v4CommonV711.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV711.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V716→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V716ToV30B(v4DataObjectV716.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V716 copies with FieldToField; deletion is then tested against v4CommonV716.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV716.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V719→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V719ToV30B(v4DataObjectV719.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V719 copies with FieldToField; deletion is then tested against v4CommonV719.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV719.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V722→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V722ToV30B(v4DataObjectV722.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V722 copies with FieldToField; deletion is then tested against v4CommonV722.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV722.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V727→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V727ToV30B(v4DataObjectV727.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V727 copies with FieldToField; deletion is then tested against v4CommonV727.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV727.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V734→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V734ToV30B(v4DataObjectV734.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V734 copies with FieldToField; deletion is then tested against v4CommonV734.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV734.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V742→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V742ToV30B(v4DataObjectV742.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V742 copies with FieldToField; deletion is then tested against v4CommonV742.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV742.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
		
		#region V745→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V745ToV30B(v4DataObjectV745.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V745 copies with FieldToField; deletion is then tested against v4CommonV745.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			if (source.EditFlag == v4CommonV745.CEnumDefine.EEditFlag.Del)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion

		#region V751→v3V30B
        [CLSCompliant(false)]
		public static v3DataObject.CTrackInfo V751ToV30B(v4DataObjectV751.CTrackInfo source)
		{

			v3DataObject.CTrackInfo v30 = new v3DataObject.CTrackInfo();

			/// フィールドをｒｖ３０に変換
			object v30o = v30;
			// V751 copies with FieldToField, like the versions just before it.
			CTransferByReflection.Transfer(source, ref v30o, CTransferByReflection.CopyMethod.FieldToField);

			// In the V751 enum the deleted member is named Delete rather than Del; it is still
			// written to the result as the V30B Del member.
			if (source.EditFlag == v4CommonV751.CEnumDefine.EEditFlag.Delete)
			{
				v30.EditFlag = v3Common.CEnumDefine.EEditFlag.Del;
			}
			return v30;
		}
		#endregion
    }
}
