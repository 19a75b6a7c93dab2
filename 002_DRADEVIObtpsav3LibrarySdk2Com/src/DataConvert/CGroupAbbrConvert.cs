/*
 * Converts group abbreviation records from many versioned data-object namespaces into the V30B
 * record type, and converts the V20 (DataObject) and V23 records into V30. Every converter is
 * static and keeps no state: it builds a fresh target, calls SetDefault(true) on it before copying
 * anything, then copies fields one at a time, so any target field a converter does not assign
 * keeps whatever SetDefault left. Each collection overload walks the source in enumeration order,
 * calls the single-record overload of the same name (chosen by parameter type), and appends each
 * result. The converters differ only in which fields they carry: those for V50 through V751, apart
 * from the 511s, 512s, 513s and 515s ones, also copy WellUse, SearchKey, Furigana and Language;
 * v52111ToV30B and V5211ToV30B skip ReferLicence; and the V20/V23 pair carries a Deleted edit flag
 * instead of a refer licence.
 */
using System;
using DataObject = DRADEVIO.bt.psa.v2.DataObject;
using DataObjectV23 = DRADEVIO.bt.psa.v2.DataObjectV23;
using DataObjectV30 = DRADEVIO.bt.psa.v3.DataObjectV30;
using DataObjectV30B = DRADEVIO.bt.psa.v3.DataObjectV30B;
using CEnumDefine = DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine;
using DataObjectV32 = DRADEVIO.bt.psa.v3.DataObjectV32;
using DataObjectV34 = DRADEVIO.bt.psa.v4.DataObjectV34;
using DataObjectV40 = DRADEVIO.bt.psa.v4.DataObjectV40;
using DataObjectV41 = DRADEVIO.bt.psa.v4.DataObjectV41;
using DataObjectV42 = DRADEVIO.bt.psa.v4.DataObjectV42;
using DataObjectV421 = DRADEVIO.bt.psa.v4.DataObjectV421;
using DataObjectV511s = DRADEVIO.bt.psa.v4.DataObjectV511s;
using DataObjectV512s = DRADEVIO.bt.psa.v4.DataObjectV512s;
using DataObjectV515s = DRADEVIO.bt.psa.v4.DataObjectV515s;
using DataObjectV513s = DRADEVIO.bt.psa.v4.DataObjectV513s;
using DataObjectV422 = DRADEVIO.bt.psa.v4.DataObjectV422;
using DataObjectV345 = DRADEVIO.bt.psa.v4.DataObjectV345;
using DataObjectV401 = DRADEVIO.bt.psa.v4.DataObjectV401;

using DataObjectV50 = DRADEVIO.bt.psa.v4.DataObjectV50;
using DataObjectV51 = DRADEVIO.bt.psa.v4.DataObjectV51;
using DataObjectV52 = DRADEVIO.bt.psa.v4.DataObjectV52;
using DataObjectV521 = DRADEVIO.bt.psa.v4.DataObjectV521;
using DataObjectv52111 = DRADEVIO.bt.psa.v4.DataObjectv52111;
using DataObjectV5211 = DRADEVIO.bt.psa.v4.DataObjectV5211;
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

using DataObjectV70 = DRADEVIO.bt.psa.v4.DataObjectV70;
using DataObjectV71 = DRADEVIO.bt.psa.v4.DataObjectV71;
using DataObjectV74 = DRADEVIO.bt.psa.v4.DataObjectV74;
using DataObjectV77 = DRADEVIO.bt.psa.v4.DataObjectV77;
using DataObjectV79 = DRADEVIO.bt.psa.v4.DataObjectV79;
using DataObjectV711 = DRADEVIO.bt.psa.v4.DataObjectV711;
using DataObjectV716 = DRADEVIO.bt.psa.v4.DataObjectV716;
using DataObjectV719 = DRADEVIO.bt.psa.v4.DataObjectV719;
using DataObjectV722 = DRADEVIO.bt.psa.v4.DataObjectV722;
using DataObjectV727 = DRADEVIO.bt.psa.v4.DataObjectV727;
using DataObjectV734 = DRADEVIO.bt.psa.v4.DataObjectV734;
using DataObjectV742 = DRADEVIO.bt.psa.v4.DataObjectV742;
using DataObjectV745 = DRADEVIO.bt.psa.v4.DataObjectV745;
using DataObjectV751 = DRADEVIO.bt.psa.v4.DataObjectV751;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	/// <summary>
	/// グループ短縮変換クラス
	/// </summary>
	public class CGroupAbbrConvert {
		/// <summary>
		/// V30B用の引数に変換 *
		/// </summary>
		/// <param name="v345List">グループ 短縮№リストデータ</param>
		/// <returns>V30B用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v345ToV30B(DataObjectV345.Device.Address.CGroupAbbrCollection v345List){
			// The result collection exists before the loop, so an empty source returns an empty
			// V30B collection rather than null; a null source makes the foreach below throw
			// NullReferenceException before anything is returned.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// Each element is typed as the V345 record, so the call inside binds to the
			// single-record v345ToV30B overload and not back to this collection overload.
			foreach (DataObjectV345.Device.Address.CGroupAbbr v345Data in v345List ){
				// Records are converted one at a time and appended in enumeration order, so three
				// source records give three V30B records in the same order; nothing here checks
				// GroupAbbrNo, so duplicate numbers pass through as duplicates.
				v30List.Add( v345ToV30B(v345Data));
			}
			// The collection is new and belongs to the caller; the source collection is only read.
			return v30List;
		}
		/// <summary>
		/// V30B用の引数に変換
		/// </summary>
		/// <param name="v345Data">グループ 短縮№<see cref="DataObjectV345.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30B用のグループ 短縮№データ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr v345ToV30B(DataObjectV345.Device.Address.CGroupAbbr v345Data){
			// A fresh V30B record is made on every call, so two conversions never share a target
			// object.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// SetDefault(true) runs before any copy, so each assignment below overrides whatever
			// it set, while fields this method never assigns, such as WellUse, SearchKey, Furigana
			// and Language, keep the SetDefault values; called after the copies instead, it could
			// overwrite them.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v345Data.GroupAbbrNo;
			//名称
			v30Data.Name = v345Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v345Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The list was replaced just above by a new empty one and is filled entry by entry, so
			// the result never shares a list instance with the source; a source list holding "001"
			// and "014" yields a target list with the same two strings in the same order, an empty
			// source list yields an empty list, and a null one throws here.
			foreach (String tmp in v345Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v345Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v345Data.ReferLicence.ReferGroupNo;
			// The refer-licence members are written into the ReferLicence object the new record
			// already holds after construction and SetDefault, not by swapping in the source
			// object, so that object must be non-null; a null source ReferLicence throws on these
			// reads.
			v30Data.ReferLicence.ReferPossibleLevel = v345Data.ReferLicence.ReferPossibleLevel;
			// Values pass through unchanged: no range check or mapping is applied, so whatever
			// level or flag the V345 record carries reaches the V30B record as is.
			v30Data.ReferLicence.UseReferLicence = v345Data.ReferLicence.UseReferLicence;

			// The source record is left untouched; only the new record is changed.
			return v30Data;
		}

		/// <summary>
		/// V30B用の引数に変換 *
		/// </summary>
		/// <param name="v401List">グループ 短縮№リストデータ</param>
		/// <returns>V30B用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v401ToV30B(DataObjectV401.Device.Address.CGroupAbbrCollection v401List) {
			// Same collection pattern as v345ToV30B: an empty V401 collection gives an empty
			// result, and a null one throws when enumerated.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// The typed loop variable makes the call below resolve to the single-record v401ToV30B
			// overload.
			foreach (DataObjectV401.Device.Address.CGroupAbbr v401Data in v401List) {
				// Appends in source order, so the first V401 record becomes the first V30B record.
				v30List.Add(v401ToV30B(v401Data));
			}
			// Returns a new collection; the V401 collection is not modified.
			return v30List;
		}
		/// <summary>
		/// V30B用の引数に変換
		/// </summary>
		/// <param name="v401Data">グループ 短縮№<see cref="DataObjectV401.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30B用のグループ 短縮№データ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr v401ToV30B(DataObjectV401.Device.Address.CGroupAbbr v401Data) {
			// The field mapping is the same as v345ToV30B: number, names, abbreviation list, model
			// and refer licence, with no WellUse, SearchKey, Furigana or Language copy.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults go in first; anything not copied below keeps what SetDefault(true) set.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v401Data.GroupAbbrNo;
			//名称
			v30Data.Name = v401Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v401Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Entries are copied one by one into the new list, keeping duplicates and order
			// exactly as in the V401 list; a V401 list of length zero leaves the target list empty
			// but present.
			foreach (String tmp in v401Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v401Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v401Data.ReferLicence.ReferGroupNo;
			// ReferPossibleLevel is assigned directly; no translation of the value happens between
			// the two versions.
			v30Data.ReferLicence.ReferPossibleLevel = v401Data.ReferLicence.ReferPossibleLevel;
			// Together with the two lines above, this fills the target's existing ReferLicence
			// member by member.
			v30Data.ReferLicence.UseReferLicence = v401Data.ReferLicence.UseReferLicence;

			return v30Data;
		}

		/// <summary>
		/// V30B用の引数に変換 *
		/// </summary>
		/// <param name="v34List">グループ 短縮№リストデータ</param>
		/// <returns>V30B用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v34ToV30B(DataObjectV34.Device.Address.CGroupAbbrCollection v34List) {
			// The V30B collection is built before iterating, so a V34 collection with no records
			// returns an empty V30B collection.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// Binding is by parameter type: the V34 record here selects the single-record
			// v34ToV30B overload.
			foreach (DataObjectV34.Device.Address.CGroupAbbr v34Data in v34List) {
				// There is one output record per input record, in the same order; if converting
				// any record throws, the loop stops and the partly filled collection is never
				// returned.
				v30List.Add(v34ToV30B(v34Data));
			}
			return v30List;
		}
		/// <summary>
		/// V30B用の引数に変換
		/// </summary>
		/// <param name="v34Data">グループ 短縮№<see cref="DataObjectV34.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30B用のグループ 短縮№データ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr v34ToV30B(DataObjectV34.Device.Address.CGroupAbbr v34Data) {
			// Each call allocates its own V30B record; the mapping matches v345ToV30B.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// This is called before the copies so the copies win; WellUse, SearchKey, Furigana and
			// Language are not copied here and keep the SetDefault(true) values.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v34Data.GroupAbbrNo;
			//名称
			v30Data.Name = v34Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v34Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// This fills the list created on the previous line; because AbbrNoList was just
			// reassigned, any list SetDefault may have placed there is discarded rather than
			// appended to.
			foreach (String tmp in v34Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v34Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v34Data.ReferLicence.ReferGroupNo;
			// The value is copied without validation; its range is whatever the V34 record holds.
			v30Data.ReferLicence.ReferPossibleLevel = v34Data.ReferLicence.ReferPossibleLevel;
			// The three ReferLicence copies go into the target's own sub-object, which must be
			// non-null after construction and SetDefault(true) for these writes to succeed.
			v30Data.ReferLicence.UseReferLicence = v34Data.ReferLicence.UseReferLicence;

			return v30Data;
		}

		/// <summary>
		/// V30B用の引数に変換 *
		/// </summary>
		/// <param name="v40List">グループ 短縮№リストデータ</param>
		/// <returns>V30B用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v40ToV30B(DataObjectV40.Device.Address.CGroupAbbrCollection v40List) {
			// Same collection pattern again: empty in, empty out; null in, NullReferenceException
			// from the foreach.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// V40 records are enumerated in the collection's own order, and that order becomes the
			// output order.
			foreach (DataObjectV40.Device.Address.CGroupAbbr v40Data in v40List) {
				// Each call below goes to the single-record v40ToV30B overload, and its result is
				// appended.
				v30List.Add(v40ToV30B(v40Data));
			}
			return v30List;
		}
		/// <summary>
		/// V30B用の引数に変換
		/// </summary>
		/// <param name="v40Data">グループ 短縮№<see cref="DataObjectV40.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30B用のグループ 短縮№データ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr v40ToV30B(DataObjectV40.Device.Address.CGroupAbbr v40Data) {
			// Starts from a brand-new V30B record, so nothing from earlier conversions carries
			// over.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// This must stay ahead of the copies: it sets the baseline that uncopied fields such
			// as SearchKey and Language keep.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v40Data.GroupAbbrNo;
			//名称
			v30Data.Name = v40Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v40Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies each abbreviation number string; two source entries "003" and "003" stay two
			// identical entries in the target.
			foreach (String tmp in v40Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v40Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v40Data.ReferLicence.ReferGroupNo;
			// No conversion between the V40 and V30B level values takes place; the value is
			// assigned as is.
			v30Data.ReferLicence.ReferPossibleLevel = v40Data.ReferLicence.ReferPossibleLevel;
			// The use flag is the last refer-licence member copied; these three writes touch
			// separate members and can run in any order.
			v30Data.ReferLicence.UseReferLicence = v40Data.ReferLicence.UseReferLicence;

			return v30Data;
		}

		/// <summary>
		/// V30B用の引数に変換 *
		/// </summary>
		/// <param name="v30List">グループ 短縮№リストデータ</param>
		/// <returns>V30B用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v32ToV30B(DataObjectV32.Device.Address.CGroupAbbrCollection v30List) {
			// Despite its name, the parameter v30List holds V32 records; the output is v30List2,
			// created before the loop so an empty input returns an empty collection.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List2 = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// The loop variable v30Data is a V32 record, so the call binds to the single-record
			// v32ToV30B overload.
			foreach (DataObjectV32.Device.Address.CGroupAbbr v30Data in v30List) {
				// Appends each converted record in input order.
				v30List2.Add(v32ToV30B(v30Data));
			}
			return v30List2;
		}
		/// <summary>
		/// V30B用の引数に変換
		/// </summary>
		/// <param name="v30Data">グループ 短縮№<see cref="DataObjectV32.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30B用のグループ 短縮№データ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr v32ToV30B(DataObjectV32.Device.Address.CGroupAbbr v30Data) {
			// Here v30Data is the V32 source and v30b the new V30B target; mixing the two up when
			// editing would copy in the wrong direction.
			DataObjectV30B.Device.Address.CGroupAbbr v30b = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults are applied to the target before anything is copied from the V32 record.
			v30b.SetDefault(true);

			//グループ 短縮№
			v30b.GroupAbbrNo = v30Data.GroupAbbrNo;
			//名称
			v30b.Name = v30Data.Name;
			//送信先グループ名称
			v30b.SendGroup = v30Data.SendGroup;
			//短縮№リスト
			v30b.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Reads from the V32 list and writes to the new target list; the source list is not
			// modified.
			foreach (String tmp in v30Data.AbbrNoList)
				v30b.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30b.Model = v30Data.Model;
			//リファー権限
			v30b.ReferLicence.ReferGroupNo = v30Data.ReferLicence.ReferGroupNo;
			// The level and, on the next line, the use flag are copied straight from the V32
			// record with no translation between versions.
			v30b.ReferLicence.ReferPossibleLevel = v30Data.ReferLicence.ReferPossibleLevel;
			v30b.ReferLicence.UseReferLicence = v30Data.ReferLicence.UseReferLicence;

			return v30b;
		}

		/// <summary>
		/// V30B用の引数に変換 *
		/// </summary>
		/// <param name="v30List">グループ 短縮№リストデータ</param>
		/// <returns>V30B用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v30ToV30B(DataObjectV30.Device.Address.CGroupAbbrCollection v30List) {
			// The input is a V30 collection and the output a V30B one; the output is created
			// first, so an empty input still returns a usable empty collection.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List2 = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// Enumerates V30 records; the loop variable's type selects the single-record v30ToV30B
			// overload.
			foreach (DataObjectV30.Device.Address.CGroupAbbr v30Data in v30List) {
				// Converts and appends each record, preserving input order.
				v30List2.Add(v30ToV30B(v30Data));
			}
			return v30List2;
		}
		/// <summary>
		/// V30B用の引数に変換
		/// </summary>
		/// <param name="v30Data">グループ 短縮№<see cref="DataObjectV30.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30B用のグループ 短縮№データ</returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr v30ToV30B(DataObjectV30.Device.Address.CGroupAbbr v30Data) {
			// Same variable naming as v32ToV30B: v30Data is the V30 source, v30b the V30B target.
			DataObjectV30B.Device.Address.CGroupAbbr v30b = new DataObjectV30B.Device.Address.CGroupAbbr();
			// SetDefault(true) comes first; WellUse, SearchKey, Furigana and Language are not
			// assigned in this method and keep its values.
			v30b.SetDefault(true);

			//グループ 短縮№
			v30b.GroupAbbrNo = v30Data.GroupAbbrNo;
			//名称
			v30b.Name = v30Data.Name;
			//送信先グループ名称
			v30b.SendGroup = v30Data.SendGroup;
			//短縮№リスト
			v30b.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The V30 list is enumerated string by string into the new V30B list, so the target
			// gets its own list instance.
			foreach (String tmp in v30Data.AbbrNoList)
				v30b.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30b.Model = v30Data.Model;
			//リファー権限
			v30b.ReferLicence.ReferGroupNo = v30Data.ReferLicence.ReferGroupNo;
			// There is no mapping between V30 and V30B level values; the value is copied as is.
			v30b.ReferLicence.ReferPossibleLevel = v30Data.ReferLicence.ReferPossibleLevel;
			// This is the last of the refer-licence members; all three land in the target's
			// existing ReferLicence object.
			v30b.ReferLicence.UseReferLicence = v30Data.ReferLicence.UseReferLicence;

			return v30b;
		}

		/// <summary>
		/// V30用の引数に変換
		/// </summary>
		/// <param name="v23List">グループ 短縮№リストデータ</param>
		/// <returns>V30用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30.Device.Address.CGroupAbbrCollection v23toV30(DataObjectV23.Device.Address.CGroupAbbrCollection v23List) {
			// This pair targets V30, not V30B; the V30 result collection is created before the
			// loop, so an empty V23 collection returns an empty one.
			DataObjectV30.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30.Device.Address.CGroupAbbrCollection();
			// Each V23 record selects the single-record v23toV30 overload.
			foreach (DataObjectV23.Device.Address.CGroupAbbr v23Data in v23List) {
				// Appends in source order; records flagged Deleted stay in the output, carrying
				// that flag rather than being dropped.
				v30List.Add(v23toV30(v23Data));
			}
			return v30List;
		}

		/// <summary>
		/// V30用の引数に変換
		/// </summary>
		/// <param name="v23Data">グループ 短縮№<see cref="DataObjectV23.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30用のグループ 短縮№データ</returns>
		public static DataObjectV30.Device.Address.CGroupAbbr v23toV30(DataObjectV23.Device.Address.CGroupAbbr v23Data) {
			// The new V30 record receives the number, names, abbreviation list, model and a
			// Deleted edit flag; no refer licence is copied in this direction.
			DataObjectV30.Device.Address.CGroupAbbr v30Data = new DataObjectV30.Device.Address.CGroupAbbr();
			// Whatever EditFlag SetDefault(true) leaves stays in place unless the source is
			// flagged Deleted.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v23Data.GroupAbbrNo;
			//名称
			v30Data.Name = v23Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v23Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter.CAbbrNoList();
			// This single-line loop copies each V23 abbreviation number into the V30 list created
			// just above; order and duplicates are kept.
			foreach (String tmp in v23Data.AbbrNoList) v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v23Data.Model;

			//編集フラグ<see cref="CGroupAbbr.EditFlag"/><see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EEditFlag"/>
			if (v23Data.EditFlag == DataObjectV23.Device.Common.CEnumDefine.EEditFlag.Deleted)
				v30Data.EditFlag = CEnumDefine.EEditFlag.Deleted;

			// Example: a V23 record flagged Deleted comes back flagged Deleted in the V30
			// CEnumDefine aliased at the top of the file; any other V23 flag leaves the target's
			// EditFlag at its SetDefault(true) value, so edit states other than Deleted are not
			// carried across.
			return v30Data;
		}

		/// <summary>
		/// V30用の引数に変換
		/// </summary>
		/// <param name="v20List">グループ 短縮№リストデータ</param>
		/// <returns>V30用のグループ 短縮№リストデータ</returns>
		public static DataObjectV30.Device.Address.CGroupAbbrCollection v20toV30(DataObject.Device.Address.CGroupAbbrCollection v20List) {
			// The source is the DataObject namespace aliased at the top and the target is V30; the
			// output collection starts empty and stays empty for an empty input.
			DataObjectV30.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30.Device.Address.CGroupAbbrCollection();
			// Each DataObject record binds to the single-record v20toV30 overload.
			foreach (DataObject.Device.Address.CGroupAbbr v20Data in v20List) {
				// Appends converted records in enumeration order, Deleted ones included.
				v30List.Add(v20toV30(v20Data));
			}
			return v30List;
		}

		/// <summary>
		/// V30用の引数に変換
		/// </summary>
		/// <param name="v20Data">グループ 短縮№<see cref="DataObject.Device.Address.CGroupAbbr"/></param>
		/// <returns>V30用のグループ 短縮№データ</returns>
		public static DataObjectV30.Device.Address.CGroupAbbr v20toV30(DataObject.Device.Address.CGroupAbbr v20Data) {
			// Unlike v23toV30, this conversion assigns no Model, so the target's Model is whatever
			// SetDefault(true) leaves; refer licence is not copied either.
			DataObjectV30.Device.Address.CGroupAbbr v30Data = new DataObjectV30.Device.Address.CGroupAbbr();
			// This provides the values that Model, never assigned here, and EditFlag, assigned
			// only for Deleted, keep.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v20Data.GroupAbbrNo;
			//名称
			v30Data.Name = v20Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v20Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter.CAbbrNoList();
			// Copies every source abbreviation number into the new V30 list; an empty source list
			// leaves it empty.
			foreach (String tmp in v20Data.AbbrNoList) v30Data.AbbrNoList.Add(tmp);

			//編集フラグ<see cref="CGroupAbbr.EditFlag"/><see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EEditFlag"/>
			if (v20Data.EditFlag == DataObject.Device.Common.CEnumDefine.EEditFlag.Deleted) v30Data.EditFlag = CEnumDefine.EEditFlag.Deleted;

			// Only the Deleted flag is translated from the DataObject enum to the V30 enum; other
			// flag values are not carried.
			return v30Data;
		}

		/// <summary>
		/// v41→v30B
		/// </summary>
		/// <param name="v41List"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v41ToV30B(DataObjectV41.Device.Address.CGroupAbbrCollection v41List) {
			// The V30B output is created before iteration, so an empty V41 collection returns an
			// empty collection, and a null one throws NullReferenceException in the foreach.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// V41 records are visited in enumeration order.
			foreach (DataObjectV41.Device.Address.CGroupAbbr v41Data in v41List) {
				// Calls the single-record overload declared just below and appends its result.
				v30List.Add(v41ToV30B(v41Data));
			}
			return v30List;
		}
		/// <summary>
		/// This is the single-record V41 converter; its mapping is the same as v345ToV30B, so the
		/// target's WellUse, SearchKey, Furigana and Language stay at their SetDefault(true)
		/// values.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbr v41ToV30B(DataObjectV41.Device.Address.CGroupAbbr v41Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// This must precede the copies, which override what it sets.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v41Data.GroupAbbrNo;
			//名称
			v30Data.Name = v41Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v41Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// An element-wise copy into a list instance owned only by the target.
			foreach (String tmp in v41Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v41Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v41Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = v41Data.ReferLicence.ReferPossibleLevel;
			// All three refer-licence values are copied verbatim from V41 and written into the
			// target's own ReferLicence object.
			v30Data.ReferLicence.UseReferLicence = v41Data.ReferLicence.UseReferLicence;

			return v30Data;
		}
		/// <summary>
		/// v42→v30B
		/// </summary>
		/// <param name="v42List"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v42ToV30B(DataObjectV42.Device.Address.CGroupAbbrCollection v42List) {
			// An empty V42 collection returns an empty V30B collection; when the method returns,
			// the result is never null.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			// The iteration order of the V42 collection decides the output order.
			foreach (DataObjectV42.Device.Address.CGroupAbbr v42Data in v42List) {
				// Each element is converted by the single-record v42ToV30B declared below.
				v30List.Add(v42ToV30B(v42Data));
			}
			return v30List;
		}
		/// <summary>
		/// Converts one V42 record with the same field set as v41ToV30B.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbr v42ToV30B(DataObjectV42.Device.Address.CGroupAbbr v42Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults come first, then copies; reversing the order could lose the copied values.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v42Data.GroupAbbrNo;
			//名称
			v30Data.Name = v42Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v42Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// A V42 list holding "100", "101" and "102" gives a target list of the same three
			// strings in that order.
			foreach (String tmp in v42Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v42Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v42Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = v42Data.ReferLicence.ReferPossibleLevel;
			// The refer licence goes member by member into the target's ReferLicence, so that
			// object must already exist on the new record.
			v30Data.ReferLicence.UseReferLicence = v42Data.ReferLicence.UseReferLicence;

			return v30Data;
		}

		/// <summary>
		/// v421→v30B
		/// </summary>
		/// <param name="v421List"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v421ToV30B(DataObjectV421.Device.Address.CGroupAbbrCollection v421List) {
			// Same collection wrapper for V421; nothing is filtered or reordered.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			foreach (DataObjectV421.Device.Address.CGroupAbbr v421Data in v421List) {
				// The call selects the single-record v421ToV30B overload by the V421 parameter
				// type and appends the result.
				v30List.Add(v421ToV30B(v421Data));
			}
			return v30List;
		}
		/// <summary>
		/// This is the single-record V421 converter; its output fields match v41ToV30B and
		/// v42ToV30B.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbr v421ToV30B(DataObjectV421.Device.Address.CGroupAbbr v421Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Puts the target into its SetDefault(true) state before any source value is read.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v421Data.GroupAbbrNo;
			//名称
			v30Data.Name = v421Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v421Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Each string is added as is, without trimming or validation.
			foreach (String tmp in v421Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v421Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v421Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = v421Data.ReferLicence.ReferPossibleLevel;
			// No interpretation of the refer-licence values happens here; they are copied exactly.
			v30Data.ReferLicence.UseReferLicence = v421Data.ReferLicence.UseReferLicence;

			return v30Data;
		}
		/// <summary>
		/// v511sToV30B
		/// </summary>
		/// <param name="v511sList"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v511sToV30B(DataObjectV511s.Device.Address.CGroupAbbrCollection v511sList) {
			// The output collection for V511s input is empty until the loop adds to it.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			foreach (DataObjectV511s.Device.Address.CGroupAbbr v511sData in v511sList) {
				// Delegates each record to the single-record v511sToV30B overload and keeps the
				// input order.
				v30List.Add(v511sToV30B(v511sData));
			}
			return v30List;
		}
		/// <summary>
		/// Converts one V511s record; unlike V50ToV30B, it copies only the shorter field set, so
		/// WellUse, SearchKey, Furigana and Language stay at their SetDefault(true) values.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbr v511sToV30B(DataObjectV511s.Device.Address.CGroupAbbr v511sData) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Sets the baseline state for every target field not assigned below.
			v30Data.SetDefault(true);
	
			//グループ 短縮№
			v30Data.GroupAbbrNo = v511sData.GroupAbbrNo;
			//名称
			v30Data.Name = v511sData.Name;
			//送信先グループ名称
			v30Data.SendGroup = v511sData.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The target's AbbrNoList is a new instance filled from the V511s entries.
			foreach (String tmp in v511sData.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v511sData.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v511sData.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = v511sData.ReferLicence.ReferPossibleLevel;
			// The refer licence is copied in full, unlike v52111ToV30B and V5211ToV30B, which skip
			// it.
			v30Data.ReferLicence.UseReferLicence = v511sData.ReferLicence.UseReferLicence;

			return v30Data;
		}

		/// <summary>
		/// This is the collection converter for V512s; the empty result is created first, so empty
		/// input gives an empty, non-null collection.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection V512sToV30B(DataObjectV512s.Device.Address.CGroupAbbrCollection V512sList) {
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			foreach (DataObjectV512s.Device.Address.CGroupAbbr V512sData in V512sList) {
				// Converts through the single-record V512sToV30B overload below, appending in
				// input order.
				v30List.Add(V512sToV30B(V512sData));
			}
			return v30List;
		}
		/// <summary>
		/// This is the single-record V512s converter, with the same field set as v511sToV30B,
		/// leaving WellUse, SearchKey, Furigana and Language at their defaults.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbr V512sToV30B(DataObjectV512s.Device.Address.CGroupAbbr V512sData) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// This runs before copying, so only unassigned fields keep default values.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V512sData.GroupAbbrNo;
			//名称
			v30Data.Name = V512sData.Name;
			//送信先グループ名称
			v30Data.SendGroup = V512sData.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Each V512s abbreviation number becomes one entry in the new target list.
			foreach (String tmp in V512sData.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V512sData.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V512sData.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V512sData.ReferLicence.ReferPossibleLevel;
			// The three refer-licence values arrive unchanged in the target's ReferLicence.
			v30Data.ReferLicence.UseReferLicence = V512sData.ReferLicence.UseReferLicence;

			return v30Data;
		}
		/// <summary>
		/// v422→v30B
		/// </summary>
		/// <param name="v422List"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection v422ToV30B(DataObjectV422.Device.Address.CGroupAbbrCollection v422List) {
			// This is the collection form for V422 input; a null collection throws in the foreach,
			// and an empty one returns empty.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			foreach (DataObjectV422.Device.Address.CGroupAbbr v422Data in v422List) {
				// Order is preserved: the nth output record comes from the nth input record.
				v30List.Add(v422ToV30B(v422Data));
			}
			return v30List;
		}
		/// <summary>
		/// This is the single-record V422 converter, with the same mapping as v421ToV30B.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbr v422ToV30B(DataObjectV422.Device.Address.CGroupAbbr v422Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults come before copies, as in every converter in this class.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v422Data.GroupAbbrNo;
			//名称
			v30Data.Name = v422Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v422Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies into the target's fresh list; a null V422 list makes this foreach throw
			// NullReferenceException.
			foreach (String tmp in v422Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v422Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = v422Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = v422Data.ReferLicence.ReferPossibleLevel;
			// The refer licence is copied member by member with no value checks.
			v30Data.ReferLicence.UseReferLicence = v422Data.ReferLicence.UseReferLicence;

			return v30Data;
		}



		/// <summary>
		/// V50→V30B用の引数に変換
		/// </summary>
		/// <param name="V50List"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection V50ToV30B(DataObjectV50.Device.Address.CGroupAbbrCollection V50List) {
			// This is the first converter in the class that also carries WellUse, SearchKey,
			// Furigana and Language; the collection wrapper itself works like the earlier ones.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			foreach (DataObjectV50.Device.Address.CGroupAbbr V50Data in V50List) {
				// Appends each V50ToV30B result in enumeration order; nothing is skipped.
				v30List.Add(V50ToV30B(V50Data));
			}
			return v30List;
		}
		/// <summary>
		/// V50→V30B用の引数に変換
		/// </summary>
		/// <param name="V50Data"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr V50ToV30B(DataObjectV50.Device.Address.CGroupAbbr V50Data) {
			// Maps the same fields as the older converters and then WellUse, SearchKey, Furigana
			// and Language as well.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// The four extra fields are also overwritten below, so for V50 the SetDefault(true)
			// values survive only in fields this method does not name.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V50Data.GroupAbbrNo;
			//名称
			v30Data.Name = V50Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V50Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V50Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V50Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V50Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V50Data.ReferLicence.ReferPossibleLevel;
			// This completes the refer-licence copy before the four extra fields; each of those
			// writes a separate property, so their order does not matter.
			v30Data.ReferLicence.UseReferLicence = V50Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V50Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V50Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V50Data.Furigana;
			//表示言語
			v30Data.Language = V50Data.Language;

			// Example: a V50 record with SearchKey and Furigana set returns a V30B record with the
			// same SearchKey and Furigana values, copied without conversion, as are WellUse and
			// Language.
			return v30Data;
		}

		/// <summary>
		/// V51→V30B用の引数に変換
		/// </summary>
		/// <param name="V51Data"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr V51ToV30B(DataObjectV51.Device.Address.CGroupAbbr V51Data) {
			// Converts a single V51 record; the class offers no V51 collection overload, and the
			// field set matches V50ToV30B.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Sets the target's baseline before any V51 value is copied.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V51Data.GroupAbbrNo;
			//名称
			v30Data.Name = V51Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V51Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies the V51 abbreviation numbers into the new target list, keeping their order.
			foreach (String tmp in V51Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V51Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V51Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V51Data.ReferLicence.ReferPossibleLevel;
			// The refer-licence members are copied into the target's existing ReferLicence.
			v30Data.ReferLicence.UseReferLicence = V51Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V51Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V51Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V51Data.Furigana;
			//表示言語
			v30Data.Language = V51Data.Language;

			// WellUse, SearchKey, Furigana and Language are copied as plain assignments, so any
			// value passes through unchanged.
			return v30Data;
		}

		/// <summary>
		/// v52→v30B
		/// </summary>
		/// <param name="V52Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V52ToV30B(DataObjectV52.Device.Address.CGroupAbbr V52Data) {
			// The method is marked CLSCompliant(false), which tells the compiler not to apply CLS
			// compliance checks to its signature; the body is the V51 mapping applied to a V52
			// record.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults are set before copying, as in V51ToV30B.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V52Data.GroupAbbrNo;
			//名称
			v30Data.Name = V52Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V52Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// One target entry is added per V52 entry, in the same order.
			foreach (String tmp in V52Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V52Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V52Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V52Data.ReferLicence.ReferPossibleLevel;
			// Completes the refer-licence copy; the level and group number were copied just above.
			v30Data.ReferLicence.UseReferLicence = V52Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V52Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V52Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V52Data.Furigana;
			//表示言語
			v30Data.Language = V52Data.Language;

			// Returns a record whose four extra fields come straight from the V52 record.
			return v30Data;
		}

		/// <summary>
		/// v521→v30B
		/// </summary>
		/// <param name="V521Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V521ToV30B(DataObjectV521.Device.Address.CGroupAbbr V521Data) {
			// This is the single-record V521 converter with the V52 field set, including the four
			// extra fields.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Any target field not listed below keeps its SetDefault(true) value.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V521Data.GroupAbbrNo;
			//名称
			v30Data.Name = V521Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V521Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Builds the target's list from the V521 entries; a V521 list with no entries yields
			// an empty list.
			foreach (String tmp in V521Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V521Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V521Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V521Data.ReferLicence.ReferPossibleLevel;
			// The refer-licence values go across without translation.
			v30Data.ReferLicence.UseReferLicence = V521Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V521Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V521Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V521Data.Furigana;
			//表示言語
			v30Data.Language = V521Data.Language;

			// The source V521 record is only read; the returned record is new.
			return v30Data;
		}

		/// <summary>
		/// v515sToV30B
		/// </summary>
		/// <param name="V515sData"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbr V515sToV30B(DataObjectV515s.Device.Address.CGroupAbbr V515sData) {
			// Converts one V515s record using the shorter field set: WellUse, SearchKey, Furigana
			// and Language are not copied, and the class has no V515s collection overload.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Since four target fields are never assigned here, this call alone decides their
			// values.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V515sData.GroupAbbrNo;
			//名称
			v30Data.Name = V515sData.Name;
			//送信先グループ名称
			v30Data.SendGroup = V515sData.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies every V515s abbreviation number, in order, into the freshly created list.
			foreach (String tmp in V515sData.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V515sData.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V515sData.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V515sData.ReferLicence.ReferPossibleLevel;
			// The refer licence is copied member by member, as in v511sToV30B.
			v30Data.ReferLicence.UseReferLicence = V515sData.ReferLicence.UseReferLicence;

			return v30Data;
		}

		/// <summary>
		/// V513sToV30B
		/// </summary>
		/// <param name="V513sList"></param>
		/// <returns></returns>
		public static DataObjectV30B.Device.Address.CGroupAbbrCollection V513sToV30B(DataObjectV513s.Device.Address.CGroupAbbrCollection V513sList) {
			// This is the collection converter for V513s; it starts empty, so empty input yields
			// an empty collection.
			DataObjectV30B.Device.Address.CGroupAbbrCollection v30List = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
			foreach (DataObjectV513s.Device.Address.CGroupAbbr V513sData in V513sList) {
				// Appends the single-record conversion of each V513s record in input order.
				v30List.Add(V513sToV30B(V513sData));
			}
			return v30List;
		}
		/// <summary>
		/// This is the single-record V513s converter, with the shorter field set, the same as
		/// V515sToV30B.
		/// </summary>
		public static DataObjectV30B.Device.Address.CGroupAbbr V513sToV30B(DataObjectV513s.Device.Address.CGroupAbbr V513sData) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults go in first; WellUse, SearchKey, Furigana and Language are not copied
			// afterwards, so they remain as set here.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V513sData.GroupAbbrNo;
			//名称
			v30Data.Name = V513sData.Name;
			//送信先グループ名称
			v30Data.SendGroup = V513sData.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies the V513s list entries one by one into the new list.
			foreach (String tmp in V513sData.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V513sData.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V513sData.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V513sData.ReferLicence.ReferPossibleLevel;
			// The refer-licence values cross unchanged into the target's ReferLicence.
			v30Data.ReferLicence.UseReferLicence = V513sData.ReferLicence.UseReferLicence;

			return v30Data;
		}

		/// <summary>
		/// v52111toV30B
		/// </summary>
		/// <param name="v52111Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr v52111ToV30B(DataObjectv52111.Device.Address.CGroupAbbr v52111Data) {
			// Copies the number, names, abbreviation list, model and the four extra fields, but
			// none of the refer-licence members, so the target's ReferLicence stays exactly as
			// SetDefault(true) left it.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// This call is the only source of the target's ReferLicence values in this method.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = v52111Data.GroupAbbrNo;
			//名称
			v30Data.Name = v52111Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = v52111Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The target list is built from the v52111 entries in order, with duplicates kept.
			foreach (String tmp in v52111Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = v52111Data.Model;

			//よく使う
			v30Data.WellUse = v52111Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = v52111Data.SearchKey;
			//ふりがな
			v30Data.Furigana = v52111Data.Furigana;
			//表示言語
			v30Data.Language = v52111Data.Language;

			// Compared with V52ToV30B, the result differs only in ReferLicence, which carries no
			// value from the source.
			return v30Data;
		}

		/// <summary>
		/// v5211toV30B
		/// </summary>
		/// <param name="V5211Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V5211ToV30B(DataObjectV5211.Device.Address.CGroupAbbr V5211Data) {
			// This has the same field set as v52111ToV30B: the four extra fields are copied, and
			// ReferLicence is left at its defaults.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Sets the ReferLicence values the result will carry, since none are copied
			// afterwards.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V5211Data.GroupAbbrNo;
			//名称
			v30Data.Name = V5211Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V5211Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Fills the target list from the V5211 entries, keeping order and duplicates.
			foreach (String tmp in V5211Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V5211Data.Model;

			//よく使う
			v30Data.WellUse = V5211Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V5211Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V5211Data.Furigana;
			//表示言語
			v30Data.Language = V5211Data.Language;

			// Returns the new record without any refer-licence data from the source.
			return v30Data;
		}

		/// <summary>
		/// v53→v30B
		/// </summary>
		/// <param name="V53Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V53ToV30B(DataObjectV53.Device.Address.CGroupAbbr V53Data) {
			// This is the single-record V53 converter with the full field set: refer licence plus
			// WellUse, SearchKey, Furigana and Language.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V53Data.GroupAbbrNo;
			//名称
			v30Data.Name = V53Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V53Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The V53 abbreviation numbers are re-added one by one, so the target's list is
			// independent of the source's.
			foreach (String tmp in V53Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V53Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V53Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V53Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V53Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V53Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V53Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V53Data.Furigana;
			//表示言語
			v30Data.Language = V53Data.Language;

			// Returns a new record; the V53 source is only read.
			return v30Data;
		}

		/// <summary>
		/// v54→v30B
		/// </summary>
		/// <param name="V54Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V54ToV30B(DataObjectV54.Device.Address.CGroupAbbr V54Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults come before copies; for V54, every field copied below overrides them.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V54Data.GroupAbbrNo;
			//名称
			v30Data.Name = V54Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V54Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V54Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V54Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V54Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V54Data.ReferLicence.ReferPossibleLevel;
			// Refer-licence values from V54 are written into the target's own ReferLicence object.
			v30Data.ReferLicence.UseReferLicence = V54Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V54Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V54Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V54Data.Furigana;
			//表示言語
			v30Data.Language = V54Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v55→v30B
		/// </summary>
		/// <param name="V55Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V55ToV30B(DataObjectV55.Device.Address.CGroupAbbr V55Data) {
			// Converts one V55 record with the same mapping as V54ToV30B; the class has no V55
			// collection overload.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V55Data.GroupAbbrNo;
			//名称
			v30Data.Name = V55Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V55Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The order of entries in the V55 list carries over to the target list.
			foreach (String tmp in V55Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V55Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V55Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V55Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V55Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V55Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V55Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V55Data.Furigana;
			//表示言語
			v30Data.Language = V55Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v60→v30B
		/// </summary>
		/// <param name="V60Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V60ToV30B(DataObjectV60.Device.Address.CGroupAbbr V60Data) {
			// Applies the same full mapping as V55ToV30B to a V60 record.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Sets defaults before copying, so only unnamed fields keep them.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V60Data.GroupAbbrNo;
			//名称
			v30Data.Name = V60Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V60Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V60Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V60Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V60Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V60Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V60Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V60Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V60Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V60Data.Furigana;
			//表示言語
			v30Data.Language = V60Data.Language;

			// The four extra fields from V60 are copied as plain assignments with no conversion.
			return v30Data;
		}

		/// <summary>
		/// v61→v30B
		/// </summary>
		/// <param name="V61Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V61ToV30B(DataObjectV61.Device.Address.CGroupAbbr V61Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// SetDefault(true) has to stay ahead of the copies, or V61 values could be
			// overwritten.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V61Data.GroupAbbrNo;
			//名称
			v30Data.Name = V61Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V61Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V61Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V61Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V61Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V61Data.ReferLicence.ReferPossibleLevel;
			// Copies the use flag last; the three refer-licence lines are independent of each
			// other.
			v30Data.ReferLicence.UseReferLicence = V61Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V61Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V61Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V61Data.Furigana;
			//表示言語
			v30Data.Language = V61Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v62→v30B
		/// </summary>
		/// <param name="V62Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V62ToV30B(DataObjectV62.Device.Address.CGroupAbbr V62Data) {
			// Converts a V62 record to V30B with the full field set.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V62Data.GroupAbbrNo;
			//名称
			v30Data.Name = V62Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V62Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Each entry of the V62 list becomes one entry of the target list; an empty list stays
			// empty.
			foreach (String tmp in V62Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V62Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V62Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V62Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V62Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V62Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V62Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V62Data.Furigana;
			//表示言語
			v30Data.Language = V62Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v63→v30B
		/// </summary>
		/// <param name="V63Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V63ToV30B(DataObjectV63.Device.Address.CGroupAbbr V63Data) {
			// Same mapping as V62ToV30B, for a V63 record.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V63Data.GroupAbbrNo;
			//名称
			v30Data.Name = V63Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V63Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V63Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V63Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V63Data.ReferLicence.ReferGroupNo;
			// The level and, below, the use flag come from V63 unchanged.
			v30Data.ReferLicence.ReferPossibleLevel = V63Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V63Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V63Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V63Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V63Data.Furigana;
			//表示言語
			v30Data.Language = V63Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v64→v30B
		/// </summary>
		/// <param name="V64Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V64ToV30B(DataObjectV64.Device.Address.CGroupAbbr V64Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults come first; after the copies, only fields this method never names keep
			// SetDefault(true) values.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V64Data.GroupAbbrNo;
			//名称
			v30Data.Name = V64Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V64Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V64Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V64Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V64Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V64Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V64Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V64Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V64Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V64Data.Furigana;
			//表示言語
			v30Data.Language = V64Data.Language;

			// Returns a new record; the V64 source is only read.
			return v30Data;
		}

		/// <summary>
		/// v65→v30B
		/// </summary>
		/// <param name="V65Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V65ToV30B(DataObjectV65.Device.Address.CGroupAbbr V65Data) {
			// This is the full-field conversion for a V65 record, identical in shape to the V6x
			// converters around it.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V65Data.GroupAbbrNo;
			//名称
			v30Data.Name = V65Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V65Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// A null V65 abbreviation list makes this foreach throw; an empty one leaves the
			// target list empty.
			foreach (String tmp in V65Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V65Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V65Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V65Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V65Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V65Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V65Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V65Data.Furigana;
			//表示言語
			v30Data.Language = V65Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v66→v30B
		/// </summary>
		/// <param name="V66Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V66ToV30B(DataObjectV66.Device.Address.CGroupAbbr V66Data) {
			// Converts a V66 record with the full field set.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V66Data.GroupAbbrNo;
			//名称
			v30Data.Name = V66Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V66Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V66Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V66Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V66Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V66Data.ReferLicence.ReferPossibleLevel;
			// Writes into the target's ReferLicence rather than replacing it, so the target does
			// not take over the V66 object.
			v30Data.ReferLicence.UseReferLicence = V66Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V66Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V66Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V66Data.Furigana;
			//表示言語
			v30Data.Language = V66Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v66s→v30B
		/// </summary>
		/// <param name="V66sData"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V66sToV30B(DataObjectV66s.Device.Address.CGroupAbbr V66sData) {
			// The V66s converter maps exactly the same fields as V66ToV30B.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V66sData.GroupAbbrNo;
			//名称
			v30Data.Name = V66sData.Name;
			//送信先グループ名称
			v30Data.SendGroup = V66sData.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies the V66s entries in order; duplicates are not removed.
			foreach (String tmp in V66sData.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V66sData.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V66sData.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V66sData.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V66sData.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V66sData.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V66sData.SearchKey;
			//ふりがな
			v30Data.Furigana = V66sData.Furigana;
			//表示言語
			v30Data.Language = V66sData.Language;

			return v30Data;
		}

		/// <summary>
		/// v67→v30B
		/// </summary>
		/// <param name="V67Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V67ToV30B(DataObjectV67.Device.Address.CGroupAbbr V67Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Sets baseline values for the V67 conversion; every field in the full set is
			// overwritten below.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V67Data.GroupAbbrNo;
			//名称
			v30Data.Name = V67Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V67Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V67Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V67Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V67Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V67Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V67Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V67Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V67Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V67Data.Furigana;
			//表示言語
			v30Data.Language = V67Data.Language;

			// WellUse, SearchKey, Furigana and Language arrive unchanged from the V67 record.
			return v30Data;
		}

		/// <summary>
		/// v611→v30B
		/// </summary>
		/// <param name="V611Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V611ToV30B(DataObjectV611.Device.Address.CGroupAbbr V611Data) {
			// Converts a V611 record to V30B with the full field set, the same as V67ToV30B.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V611Data.GroupAbbrNo;
			//名称
			v30Data.Name = V611Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V611Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V611Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V611Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V611Data.ReferLicence.ReferGroupNo;
			// The refer level is assigned as is; no range check applies.
			v30Data.ReferLicence.ReferPossibleLevel = V611Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V611Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V611Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V611Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V611Data.Furigana;
			//表示言語
			v30Data.Language = V611Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v612→v30B
		/// </summary>
		/// <param name="V612Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V612ToV30B(DataObjectV612.Device.Address.CGroupAbbr V612Data) {
			// Converts a V612 record; the mapping is the same as V611ToV30B.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V612Data.GroupAbbrNo;
			//名称
			v30Data.Name = V612Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V612Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The target list receives the V612 entries one by one in source order.
			foreach (String tmp in V612Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V612Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V612Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V612Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V612Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V612Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V612Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V612Data.Furigana;
			//表示言語
			v30Data.Language = V612Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v613→v30B
		/// </summary>
		/// <param name="V613Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V613ToV30B(DataObjectV613.Device.Address.CGroupAbbr V613Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults are set before copying, so the V613 values are the ones that remain.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V613Data.GroupAbbrNo;
			//名称
			v30Data.Name = V613Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V613Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V613Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V613Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V613Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V613Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V613Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V613Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V613Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V613Data.Furigana;
			//表示言語
			v30Data.Language = V613Data.Language;

			// The returned record shares no AbbrNoList instance with the V613 source.
			return v30Data;
		}

		/// <summary>
		/// v70→v30B
		/// </summary>
		/// <param name="V70Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V70ToV30B(DataObjectV70.Device.Address.CGroupAbbr V70Data) {
			// This is the first of the V7x converters; its mapping is the full field set used by
			// the V6x ones.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V70Data.GroupAbbrNo;
			//名称
			v30Data.Name = V70Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V70Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies each V70 abbreviation number into the new target list, preserving order.
			foreach (String tmp in V70Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V70Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V70Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V70Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V70Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V70Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V70Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V70Data.Furigana;
			//表示言語
			v30Data.Language = V70Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v71→v30B
		/// </summary>
		/// <param name="V71Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V71ToV30B(DataObjectV71.Device.Address.CGroupAbbr V71Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Any target field outside the full set keeps what this call sets.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V71Data.GroupAbbrNo;
			//名称
			v30Data.Name = V71Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V71Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V71Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V71Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V71Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V71Data.ReferLicence.ReferPossibleLevel;
			// Refer-licence values move from V71 to the target's ReferLicence unchanged.
			v30Data.ReferLicence.UseReferLicence = V71Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V71Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V71Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V71Data.Furigana;
			//表示言語
			v30Data.Language = V71Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v74→v30B
		/// </summary>
		/// <param name="V74Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V74ToV30B(DataObjectV74.Device.Address.CGroupAbbr V74Data) {
			// Converts a V74 record with the same mapping as V71ToV30B.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V74Data.GroupAbbrNo;
			//名称
			v30Data.Name = V74Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V74Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// An empty V74 list leaves the target with an empty, non-null list.
			foreach (String tmp in V74Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V74Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V74Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V74Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V74Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V74Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V74Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V74Data.Furigana;
			//表示言語
			v30Data.Language = V74Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v77→v30B
		/// </summary>
		/// <param name="V77Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V77ToV30B(DataObjectV77.Device.Address.CGroupAbbr V77Data) {
			// Converts a V77 record to V30B with the refer licence and the four extra fields.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V77Data.GroupAbbrNo;
			//名称
			v30Data.Name = V77Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V77Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V77Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V77Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V77Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V77Data.ReferLicence.ReferPossibleLevel;
			// All three refer-licence members are copied here; compare v52111ToV30B, which copies
			// none.
			v30Data.ReferLicence.UseReferLicence = V77Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V77Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V77Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V77Data.Furigana;
			//表示言語
			v30Data.Language = V77Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v716→v30B
		/// </summary>
		/// <param name="V716Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V716ToV30B(DataObjectV716.Device.Address.CGroupAbbr V716Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Sets defaults before the V716 values are copied over them.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V716Data.GroupAbbrNo;
			//名称
			v30Data.Name = V716Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V716Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V716Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V716Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V716Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V716Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V716Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V716Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V716Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V716Data.Furigana;
			//表示言語
			v30Data.Language = V716Data.Language;

			// Language and the other three extra fields are copied exactly as held by the V716
			// record.
			return v30Data;
		}

		/// <summary>
		/// v719→v30B
		/// </summary>
		/// <param name="V719Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V719ToV30B(DataObjectV719.Device.Address.CGroupAbbr V719Data) {
			// Same full mapping, for a V719 record.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V719Data.GroupAbbrNo;
			//名称
			v30Data.Name = V719Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V719Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// The target list is filled from the V719 list in order, with duplicates kept.
			foreach (String tmp in V719Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V719Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V719Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V719Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V719Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V719Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V719Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V719Data.Furigana;
			//表示言語
			v30Data.Language = V719Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v722→v30B
		/// </summary>
		/// <param name="V722Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V722ToV30B(DataObjectV722.Device.Address.CGroupAbbr V722Data) {
			// Converts a V722 record; only a single-record form exists in this class.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V722Data.GroupAbbrNo;
			//名称
			v30Data.Name = V722Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V722Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V722Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V722Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V722Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V722Data.ReferLicence.ReferPossibleLevel;
			// The use flag is copied unchanged, completing the refer-licence copy for V722.
			v30Data.ReferLicence.UseReferLicence = V722Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V722Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V722Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V722Data.Furigana;
			//表示言語
			v30Data.Language = V722Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v727→v30B
		/// </summary>
		/// <param name="V727Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V727ToV30B(DataObjectV727.Device.Address.CGroupAbbr V727Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Sets the baseline before the V727 copies; only fields never named below keep these
			// values.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V727Data.GroupAbbrNo;
			//名称
			v30Data.Name = V727Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V727Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Each V727 entry is appended in turn to the fresh target list.
			foreach (String tmp in V727Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V727Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V727Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V727Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V727Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V727Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V727Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V727Data.Furigana;
			//表示言語
			v30Data.Language = V727Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v734→v30B
		/// </summary>
		/// <param name="V734Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V734ToV30B(DataObjectV734.Device.Address.CGroupAbbr V734Data) {
			// Converts a V734 record to V30B with the full field set.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V734Data.GroupAbbrNo;
			//名称
			v30Data.Name = V734Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V734Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V734Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V734Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V734Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V734Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V734Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V734Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V734Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V734Data.Furigana;
			//表示言語
			v30Data.Language = V734Data.Language;

			// Returns a new V30B record built from V734; the source is unchanged.
			return v30Data;
		}

		/// <summary>
		/// v742→v30B
		/// </summary>
		/// <param name="V742Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V742ToV30B(DataObjectV742.Device.Address.CGroupAbbr V742Data) {
			// Same mapping as V734ToV30B, applied to a V742 record.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V742Data.GroupAbbrNo;
			//名称
			v30Data.Name = V742Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V742Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V742Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V742Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V742Data.ReferLicence.ReferGroupNo;
			// The refer level is copied with no conversion between V742 and V30B.
			v30Data.ReferLicence.ReferPossibleLevel = V742Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V742Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V742Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V742Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V742Data.Furigana;
			//表示言語
			v30Data.Language = V742Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v745→v30B
		/// </summary>
		/// <param name="V745Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V745ToV30B(DataObjectV745.Device.Address.CGroupAbbr V745Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// Defaults come first, then the V745 values overwrite them field by field.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V745Data.GroupAbbrNo;
			//名称
			v30Data.Name = V745Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V745Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// A V745 list with entries "020" and "021" gives a target list holding the same two
			// strings.
			foreach (String tmp in V745Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V745Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V745Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V745Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V745Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V745Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V745Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V745Data.Furigana;
			//表示言語
			v30Data.Language = V745Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v751→v30B
		/// </summary>
		/// <param name="V751Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V751ToV30B(DataObjectV751.Device.Address.CGroupAbbr V751Data) {
			// Converts a V751 record using the full field set.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V751Data.GroupAbbrNo;
			//名称
			v30Data.Name = V751Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V751Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V751Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V751Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V751Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V751Data.ReferLicence.ReferPossibleLevel;
			// The three refer-licence values from V751 go into the target's own ReferLicence.
			v30Data.ReferLicence.UseReferLicence = V751Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V751Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V751Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V751Data.Furigana;
			//表示言語
			v30Data.Language = V751Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v79→v30B
		/// </summary>
		/// <param name="V79Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V79ToV30B(DataObjectV79.Device.Address.CGroupAbbr V79Data) {
			// Same mapping, for a V79 record; declared after V751ToV30B but identical in shape.
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V79Data.GroupAbbrNo;
			//名称
			v30Data.Name = V79Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V79Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			// Copies the V79 list entries, in order, into the new list.
			foreach (String tmp in V79Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V79Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V79Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V79Data.ReferLicence.ReferPossibleLevel;
			v30Data.ReferLicence.UseReferLicence = V79Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V79Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V79Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V79Data.Furigana;
			//表示言語
			v30Data.Language = V79Data.Language;

			return v30Data;
		}

		/// <summary>
		/// v711→v30B
		/// </summary>
		/// <param name="V711Data"></param>
		/// <returns></returns>
		[CLSCompliant(false)]
		public static DataObjectV30B.Device.Address.CGroupAbbr V711ToV30B(DataObjectV711.Device.Address.CGroupAbbr V711Data) {
			DataObjectV30B.Device.Address.CGroupAbbr v30Data = new DataObjectV30B.Device.Address.CGroupAbbr();
			// This is the last converter in the class; defaults are applied before the V711
			// copies, as in all the others.
			v30Data.SetDefault(true);

			//グループ 短縮№
			v30Data.GroupAbbrNo = V711Data.GroupAbbrNo;
			//名称
			v30Data.Name = V711Data.Name;
			//送信先グループ名称
			v30Data.SendGroup = V711Data.SendGroup;
			//短縮№リスト
			v30Data.AbbrNoList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
			foreach (String tmp in V711Data.AbbrNoList)
				v30Data.AbbrNoList.Add(tmp);
			//端末機種<see cref="bt.psa.DataObject.Device.Common.CEnumDefine.EModelType">正しいEnum値は、EModelType参照</see>
			v30Data.Model = V711Data.Model;
			//リファー権限
			v30Data.ReferLicence.ReferGroupNo = V711Data.ReferLicence.ReferGroupNo;
			v30Data.ReferLicence.ReferPossibleLevel = V711Data.ReferLicence.ReferPossibleLevel;
			// Completes the refer-licence copy from V711 with no value translation.
			v30Data.ReferLicence.UseReferLicence = V711Data.ReferLicence.UseReferLicence;

			//よく使う
			v30Data.WellUse = V711Data.WellUse;
			//検索キー入力時に表示される名称
			v30Data.SearchKey = V711Data.SearchKey;
			//ふりがな
			v30Data.Furigana = V711Data.Furigana;
			//表示言語
			v30Data.Language = V711Data.Language;

			// Returns the converted V711 record; WellUse, SearchKey, Furigana and Language were
			// copied just above.
			return v30Data;
		}
	}
}
