/*
 * Converts reference-licence settings from many data-object versions, in both the v3 and v4
 * namespaces, into the single DataObjectV30B form. Each source version has a pair of public static
 * overloads that share one name. The setting overload builds a new V30B setting and gives it a
 * new, empty group list. When the source setting and its group list are both non-null, it passes
 * every source group to the group overload and adds each result in enumeration order. The group
 * overload builds a new V30B group and copies ReferGroupName, ReferGroupNo and ReferPossibleLevel
 * across. The class has no fields, so calls share no state and need no order.
 */
using System;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	/// <summary>
	/// Every member is public and static, so callers use the class without creating an instance.
	/// Supporting another source version follows the same shape: a setting overload that calls a
	/// group overload of the same name.
	/// </summary>
	public class CReferLicenceConvert
	{
		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v30ToV30B(DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CReferLicenceSetting v30List)
		{
			// The result is built before any input is checked, so every path returns a non-null
			// V30B setting, even when v30List is null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Both tests are needed because v30List may be null, and a non-null setting may still
			// carry a null group list. In either case the loop is skipped and the empty list
			// assigned just above is returned. That list has to be assigned before this point,
			// because the Add calls below go to _v30B.ReferLicenceGroupList and would otherwise
			// reach whatever value the constructor left there.
			if (v30List != null && v30List.ReferLicenceGroupList != null)
			{
				// Walks the source groups in their enumeration order. For example, a source
				// holding groups numbered 1, 2 and 3 in that order gives a result list holding
				// converted groups 1, 2 and 3 in the same order, so the count and sequence carry
				// over unchanged.
				foreach (DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in v30List.ReferLicenceGroupList)
				{
					// The call goes to the group overload of the same name, chosen by the
					// parameter type of tmp, so this is not recursion. A null element reaches that
					// overload, which reads its properties without a check and throws a
					// NullReferenceException. The partly filled result is then never returned.
					_v30B.ReferLicenceGroupList.Add(v30ToV30B(tmp));
				}
			}

			// The returned setting's list is a new CReferLicenceGroupList, not the source's list,
			// and the group objects in it are new V30B instances.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v30ToV30B(DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v30Data)
		{
			// A new V30B group is created rather than reusing v30Data, so the returned object is a
			// separate instance from the source group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Only these three properties are carried across; any other property the V30B group
			// has keeps the value its constructor gives it. v30Data is read here directly, so it
			// must not be null.
			_v30B.ReferGroupName = v30Data.ReferGroupName;
			// The group number passes through as it is. A source group numbered 5 yields a V30B
			// group numbered 5, with no renumbering by position in the list.
			_v30B.ReferGroupNo = v30Data.ReferGroupNo;
			// The permitted level is copied with no range check and no mapping between versions,
			// so the V30B form receives exactly what the source holds.
			_v30B.ReferPossibleLevel = v30Data.ReferPossibleLevel;

			// The setting overload adds this group to its result list; because the overload is
			// public, it can also convert a single group on its own.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v32ToV30B(DRADEVIO.bt.psa.v3.DataObjectV32.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Same steps as the V30 conversion, but fed from DataObjectV32. The result is a new
			// V30B setting that is returned even when sourceList is null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null sourceList or a null group list skips conversion, and the result holds zero
			// groups rather than being null.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				// An empty but non-null source list also runs the loop zero times, which gives the
				// same empty result as the null case.
				foreach (DRADEVIO.bt.psa.v3.DataObjectV32.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V32 group overload by argument type; two source groups give
					// exactly two result groups, in source order.
					_v30B.ReferLicenceGroupList.Add(v32ToV30B(tmp));
				}
			}

			// The caller owns the returned object; it holds no reference to sourceList or its
			// list.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v32ToV30B(DRADEVIO.bt.psa.v3.DataObjectV32.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v32Data)
		{
			// Builds one V30B group from one V32 group. v32Data is read without a null test, so a
			// null argument throws.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The name, number and level below keep their source values; nothing is derived or
			// recomputed.
			_v30B.ReferGroupName = v32Data.ReferGroupName;
			_v30B.ReferGroupNo = v32Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = v32Data.ReferPossibleLevel;

			// Returned to the V32 setting overload, or to any direct caller converting one group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v40ToV30B(DRADEVIO.bt.psa.v4.DataObjectV40.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Source types here come from the v4 namespace, DataObjectV40, but the target is still
			// the v3 DataObjectV30B setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// The null guard covers the whole setting and its list; it does not test the
			// individual groups inside the list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				// Each V40 group is visited once, so the result gains one group per source entry.
				foreach (DRADEVIO.bt.psa.v4.DataObjectV40.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Overload resolution picks the V40 group overload because tmp is a V40 group.
					// If that overload throws, the exception leaves this method and no setting is
					// returned.
					_v30B.ReferLicenceGroupList.Add(v40ToV30B(tmp));
				}
			}

			// Returns a non-null setting in every case that does not throw.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v40ToV30B(DRADEVIO.bt.psa.v4.DataObjectV40.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v40Data)
		{
			// A new V30B group is made for each V40 group, so no source object ends up in the
			// result.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The three assignments copy values field by field; the result shares no group object
			// with the source.
			_v30B.ReferGroupName = v40Data.ReferGroupName;
			_v30B.ReferGroupNo = v40Data.ReferGroupNo;
			// The level is passed through with no translation, so any difference in meaning
			// between V40 and V30B levels is not handled here.
			_v30B.ReferPossibleLevel = v40Data.ReferPossibleLevel;

			// One source group gives exactly one result group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v34ToV30B(DRADEVIO.bt.psa.v4.DataObjectV34.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// DataObjectV34 sits under the v4 namespace here; the conversion steps are the same as
			// for the other versions.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null setting or a null group list yields a V30B setting holding an empty group
			// list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV34.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Each converted V34 group is added in the order the source enumerates it.
					_v30B.ReferLicenceGroupList.Add(v34ToV30B(tmp));
				}
			}

			// The returned list length equals the source list length whenever the source list is
			// non-null and no element is null.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v34ToV30B(DRADEVIO.bt.psa.v4.DataObjectV34.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v34Data)
		{
			// v34Data must be non-null, because its properties are read directly below.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied as is; for example, a group named "A" with number 2 gives a V30B group named
			// "A" with number 2.
			_v30B.ReferGroupName = v34Data.ReferGroupName;
			_v30B.ReferGroupNo = v34Data.ReferGroupNo;
			// No clamping is applied, so an out-of-range level in the source stays out of range in
			// the result.
			_v30B.ReferPossibleLevel = v34Data.ReferPossibleLevel;

			// The result is a new instance on every call, even for equal inputs.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v401ToV30B(DRADEVIO.bt.psa.v4.DataObjectV401.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V401 setting; the result's group list is always a fresh collection, never
			// the source's.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Skips the loop for a null setting or a null list; the empty list set above is what
			// callers then see.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV401.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// The group overload with the same name handles each element; a null element
					// stops the whole conversion with an exception.
					_v30B.ReferLicenceGroupList.Add(v401ToV30B(tmp));
				}
			}

			// Returns the setting built at the top of the method, now holding one converted group
			// per V401 group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v401ToV30B(DRADEVIO.bt.psa.v4.DataObjectV401.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v401Data)
		{
			// Creates the V30B group that the V401 setting overload adds to its list.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Name, number and level are the only data carried from a V401 group.
			_v30B.ReferGroupName = v401Data.ReferGroupName;
			_v30B.ReferGroupNo = v401Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = v401Data.ReferPossibleLevel;

			// Returned without further checks on the copied values.
			return _v30B;
		}


		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v345ToV30B(DRADEVIO.bt.psa.v4.DataObjectV345.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V345 setting into a V30B setting using the same steps as every other
			// version here.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Either null case gives an empty, non-null group list in the result.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				// Enumerates V345 groups; the target list is filled in the same sequence.
				foreach (DRADEVIO.bt.psa.v4.DataObjectV345.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V345 group overload, chosen by argument type rather than by any
					// runtime test.
					_v30B.ReferLicenceGroupList.Add(v345ToV30B(tmp));
				}
			}

			// The result has no link back to the V345 objects.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v345ToV30B(DRADEVIO.bt.psa.v4.DataObjectV345.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v345Data)
		{
			// One V345 group in, one new V30B group out.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The three properties copied below keep their source values; no other V345 data is
			// read.
			_v30B.ReferGroupName = v345Data.ReferGroupName;
			_v30B.ReferGroupNo = v345Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = v345Data.ReferPossibleLevel;

			// A null v345Data throws before this point, so a returned group always came from a
			// non-null source.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v41ToV30B(DRADEVIO.bt.psa.v4.DataObjectV41.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V41 setting; a null argument is accepted and gives an empty result.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Only these two null cases are guarded; a null group inside the list is not.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV41.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V41 group overload; the Add order follows the source order, so a
					// list of three groups keeps its first, second and third positions.
					_v30B.ReferLicenceGroupList.Add(v41ToV30B(tmp));
				}
			}

			// Returns the V30B setting with its newly built group list.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v41ToV30B(DRADEVIO.bt.psa.v4.DataObjectV41.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v41Data)
		{
			// Creates a new V30B group for each V41 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Name, number and level are copied without transformation.
			_v30B.ReferGroupName = v41Data.ReferGroupName;
			_v30B.ReferGroupNo = v41Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = v41Data.ReferPossibleLevel;

			// The returned group is a separate instance from v41Data.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v42ToV30B(DRADEVIO.bt.psa.v4.DataObjectV42.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V42 setting. The list is assigned before the guard below so that even the
			// null path returns a usable empty list.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null sourceList leaves the result holding zero groups.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV42.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V42 group overload by the static type of tmp.
					_v30B.ReferLicenceGroupList.Add(v42ToV30B(tmp));
				}
			}

			// Always non-null unless an element conversion throws.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v42ToV30B(DRADEVIO.bt.psa.v4.DataObjectV42.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v42Data)
		{
			// v42Data must be non-null; it is read without a test.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Values are copied with no mapping between V42 and V30B.
			_v30B.ReferGroupName = v42Data.ReferGroupName;
			_v30B.ReferGroupNo = v42Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = v42Data.ReferPossibleLevel;

			// One call gives exactly one new V30B group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v421ToV30B(DRADEVIO.bt.psa.v4.DataObjectV421.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V421 setting into the V30B form; the result is built up front and
			// returned on every non-throwing path.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null guards for the setting and its list; an empty list passes the guard and simply
			// adds nothing.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV421.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Each V421 group becomes a new V30B group, added in enumeration order.
					_v30B.ReferLicenceGroupList.Add(v421ToV30B(tmp));
				}
			}

			// Result list count equals source list count when the source list is non-null and the
			// conversion finishes.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v421ToV30B(DRADEVIO.bt.psa.v4.DataObjectV421.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v421Data)
		{
			// Builds a V30B group from a V421 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Only these three properties cross over; anything else on the V421 group is left
			// behind.
			_v30B.ReferGroupName = v421Data.ReferGroupName;
			_v30B.ReferGroupNo = v421Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = v421Data.ReferPossibleLevel;

			// Returned to the caller as a new object.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v511sToV30B(DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V511s setting; the version suffix appears in the method name exactly as
			// it does in the source namespace.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null setting or null list gives an empty V30B group list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V511s group overload of the same name; if an element is null the
					// exception propagates and no setting is returned.
					_v30B.ReferLicenceGroupList.Add(v511sToV30B(tmp));
				}
			}

			// Returns the new setting; sourceList itself is left unmodified by this method.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v511sToV30B(DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v511sData)
		{
			// v511sData is read directly, so a null argument throws here.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied values are not validated or changed.
			_v30B.ReferGroupName = v511sData.ReferGroupName;
			_v30B.ReferGroupNo = v511sData.ReferGroupNo;
			_v30B.ReferPossibleLevel = v511sData.ReferPossibleLevel;

			// Gives the V511s setting overload one group per call.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V512sToV30B(DRADEVIO.bt.psa.v4.DataObjectV512s.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V512s setting. The method name starts with a capital V but follows the
			// same steps as the lower-case ones.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Either null case leaves the result with an empty group list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV512s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Calls V512sToV30B again, but the argument is a V512s group, so the group
					// overload is the one chosen.
					_v30B.ReferLicenceGroupList.Add(V512sToV30B(tmp));
				}
			}

			// Always returns the setting created at the start.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V512sToV30B(DRADEVIO.bt.psa.v4.DataObjectV512s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V512sData)
		{
			// Creates the V30B group for one V512s group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The name, number and level are taken from V512sData unchanged.
			_v30B.ReferGroupName = V512sData.ReferGroupName;
			_v30B.ReferGroupNo = V512sData.ReferGroupNo;
			_v30B.ReferPossibleLevel = V512sData.ReferPossibleLevel;

			// Each call gives a distinct object, even for the same input.
			return _v30B;
		}


		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting v422ToV30B(DRADEVIO.bt.psa.v4.DataObjectV422.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V422 setting into the V30B form.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// For a null sourceList the method still returns a setting; callers can test its empty
			// list instead of testing for null.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV422.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// The V422 group overload handles each element; a source with four groups
					// gives four V30B groups in the same order.
					_v30B.ReferLicenceGroupList.Add(v422ToV30B(tmp));
				}
			}

			// The result is independent of the V422 objects.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v422ToV30B(DRADEVIO.bt.psa.v4.DataObjectV422.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup v422Data)
		{
			// Builds one V30B group from a V422 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied directly; a number of 0 stays 0, and a null name stays null.
			_v30B.ReferGroupName = v422Data.ReferGroupName;
			_v30B.ReferGroupNo = v422Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = v422Data.ReferPossibleLevel;

			// Returned to the setting overload for adding to its list.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V50ToV30B(DRADEVIO.bt.psa.v4.DataObjectV50.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V50 setting; like every setting overload here, it never returns null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null input at either level gives zero groups in the result.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV50.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V50 group overload; elements are converted one at a time, in
					// order.
					_v30B.ReferLicenceGroupList.Add(V50ToV30B(tmp));
				}
			}

			// Returns the populated or empty V30B setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V50ToV30B(DRADEVIO.bt.psa.v4.DataObjectV50.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V50Data)
		{
			// V50Data is read without a null test.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Field-by-field copy with no change of value.
			_v30B.ReferGroupName = V50Data.ReferGroupName;
			_v30B.ReferGroupNo = V50Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V50Data.ReferPossibleLevel;

			// Gives one new V30B group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V51ToV30B(DRADEVIO.bt.psa.v4.DataObjectV51.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V51 setting using the shared pattern: build the result, attach an empty
			// list, then fill it if the source has groups.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Guard on the setting and its list only.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV51.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V51 group overload by parameter type; order is kept.
					_v30B.ReferLicenceGroupList.Add(V51ToV30B(tmp));
				}
			}

			// The result holds only newly created group objects.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V51ToV30B(DRADEVIO.bt.psa.v4.DataObjectV51.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V51Data)
		{
			// Creates a V30B group from one V51 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Three values are copied; nothing is computed.
			_v30B.ReferGroupName = V51Data.ReferGroupName;
			_v30B.ReferGroupNo = V51Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V51Data.ReferPossibleLevel;

			// Returned unchanged after the copy.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V52ToV30B(DRADEVIO.bt.psa.v4.DataObjectV52.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// From here on many overloads carry CLSCompliant(false), which marks them as outside
			// the Common Language Specification; this does not change what the method does at run
			// time.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null V52 setting or list yields an empty V30B list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV52.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V52 group overload, which carries the same attribute.
					_v30B.ReferLicenceGroupList.Add(V52ToV30B(tmp));
				}
			}

			// Returns the built setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V52ToV30B(DRADEVIO.bt.psa.v4.DataObjectV52.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V52Data)
		{
			// Builds a V30B group from a V52 group; V52Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Name, number and level are carried over as they are.
			_v30B.ReferGroupName = V52Data.ReferGroupName;
			_v30B.ReferGroupNo = V52Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V52Data.ReferPossibleLevel;

			// One new group per call.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V521ToV30B(DRADEVIO.bt.psa.v4.DataObjectV521.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V521 setting to V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// An empty or null list gives an empty result list; only a null element can make the
			// method throw.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV521.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Each V521 group goes through the V521 group overload and is added in order.
					_v30B.ReferLicenceGroupList.Add(V521ToV30B(tmp));
				}
			}

			// Returns the setting with one entry per V521 group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V521ToV30B(DRADEVIO.bt.psa.v4.DataObjectV521.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V521Data)
		{
			// Creates one V30B group from V521Data.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copy only; no defaulting is done when a source value is null.
			_v30B.ReferGroupName = V521Data.ReferGroupName;
			_v30B.ReferGroupNo = V521Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V521Data.ReferPossibleLevel;

			// Returned as a new instance.
			return _v30B;
		}


		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V513sToV30B(DRADEVIO.bt.psa.v4.DataObjectV513s.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V513s setting; this overload has no CLSCompliant attribute, unlike its
			// neighbours.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Skips conversion for a null setting or list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV513s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V513s group overload by argument type.
					_v30B.ReferLicenceGroupList.Add(V513sToV30B(tmp));
				}
			}

			// A non-null result is guaranteed unless an element throws.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V513sToV30B(DRADEVIO.bt.psa.v4.DataObjectV513s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V513sData)
		{
			// V513sData is read directly, so it must be non-null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The three fields are copied across unchanged.
			_v30B.ReferGroupName = V513sData.ReferGroupName;
			_v30B.ReferGroupNo = V513sData.ReferGroupNo;
			_v30B.ReferPossibleLevel = V513sData.ReferPossibleLevel;

			// Returned to the caller as the converted group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V515sToV30B(DRADEVIO.bt.psa.v4.DataObjectV515s.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V515s setting into V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null input at either level returns an empty list, not null.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV515s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Each V515s group is converted and added in the order it is enumerated.
					_v30B.ReferLicenceGroupList.Add(V515sToV30B(tmp));
				}
			}

			// The returned setting shares no group object with the source.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V515sToV30B(DRADEVIO.bt.psa.v4.DataObjectV515s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V515sData)
		{
			// Builds one V30B group per V515s group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// A straight copy; for example, level 3 in the source stays level 3.
			_v30B.ReferGroupName = V515sData.ReferGroupName;
			_v30B.ReferGroupNo = V515sData.ReferGroupNo;
			_v30B.ReferPossibleLevel = V515sData.ReferPossibleLevel;

			// One result per call.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V53ToV30B(DRADEVIO.bt.psa.v4.DataObjectV53.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V53 setting; the result is fully built here, and the source is only read.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null checks for the setting and its list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV53.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// The V53 group overload is chosen by tmp's type; a null element throws from
					// there.
					_v30B.ReferLicenceGroupList.Add(V53ToV30B(tmp));
				}
			}

			// Returns the new V30B setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V53ToV30B(DRADEVIO.bt.psa.v4.DataObjectV53.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V53Data)
		{
			// V53Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Values copied without conversion.
			_v30B.ReferGroupName = V53Data.ReferGroupName;
			_v30B.ReferGroupNo = V53Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V53Data.ReferPossibleLevel;

			// New instance each time.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V54ToV30B(DRADEVIO.bt.psa.v4.DataObjectV54.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V54 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null setting or list gives zero groups in the result.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV54.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V54 group overload; insertion order matches source order.
					_v30B.ReferLicenceGroupList.Add(V54ToV30B(tmp));
				}
			}

			// Returns the setting built at the start.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V54ToV30B(DRADEVIO.bt.psa.v4.DataObjectV54.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V54Data)
		{
			// Creates a V30B group from one V54 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Three properties copied directly from V54Data.
			_v30B.ReferGroupName = V54Data.ReferGroupName;
			_v30B.ReferGroupNo = V54Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V54Data.ReferPossibleLevel;

			// Returned to the caller.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V55ToV30B(DRADEVIO.bt.psa.v4.DataObjectV55.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V55 setting; its group overload appears further down, but overload
			// resolution does not depend on where it is declared.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Either null case returns an empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV55.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V55 group overload by the type of tmp.
					_v30B.ReferLicenceGroupList.Add(V55ToV30B(tmp));
				}
			}

			// Returns the result setting.
			return _v30B;
		}


		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V60ToV30B(DRADEVIO.bt.psa.v4.DataObjectV60.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V60 setting into V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null V60 setting or list leaves the group list empty.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV60.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Each V60 group is passed to the V60 group overload, which sits after the V61
					// setting overload.
					_v30B.ReferLicenceGroupList.Add(V60ToV30B(tmp));
				}
			}

			// Always the object created at the top of the method.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V61ToV30B(DRADEVIO.bt.psa.v4.DataObjectV61.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V61 setting using the same steps.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Guards the two reference levels before the loop.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV61.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V61 group overload; a three-group source gives a three-group
					// result.
					_v30B.ReferLicenceGroupList.Add(V61ToV30B(tmp));
				}
			}

			// Returns the converted setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V60ToV30B(DRADEVIO.bt.psa.v4.DataObjectV60.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V60Data)
		{
			// Builds a V30B group for one V60 group; V60Data is read without a null check.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copies name, number and level without change.
			_v30B.ReferGroupName = V60Data.ReferGroupName;
			_v30B.ReferGroupNo = V60Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V60Data.ReferPossibleLevel;

			// Gives one new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V61ToV30B(DRADEVIO.bt.psa.v4.DataObjectV61.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V61Data)
		{
			// Builds a V30B group for one V61 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Same three-field copy; no other V61 property is read.
			_v30B.ReferGroupName = V61Data.ReferGroupName;
			_v30B.ReferGroupNo = V61Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V61Data.ReferPossibleLevel;

			// Returned as a new instance.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V55ToV30B(DRADEVIO.bt.psa.v4.DataObjectV55.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V55Data)
		{
			// Group overload used by the V55 setting overload; V55Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Name, number and level are carried across unchanged.
			_v30B.ReferGroupName = V55Data.ReferGroupName;
			_v30B.ReferGroupNo = V55Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V55Data.ReferPossibleLevel;

			// One new V30B group per call.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V62ToV30B(DRADEVIO.bt.psa.v4.DataObjectV62.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V62 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null setting or list results in an empty V30B list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV62.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V62 group overload; elements are added in source order.
					_v30B.ReferLicenceGroupList.Add(V62ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V62ToV30B(DRADEVIO.bt.psa.v4.DataObjectV62.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V62Data)
		{
			// V62Data is dereferenced directly.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Values copied without mapping.
			_v30B.ReferGroupName = V62Data.ReferGroupName;
			_v30B.ReferGroupNo = V62Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V62Data.ReferPossibleLevel;

			// New group returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V63ToV30B(DRADEVIO.bt.psa.v4.DataObjectV63.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V63 setting into V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Skips the loop on null input, keeping the empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV63.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V63 group overload for each element.
					_v30B.ReferLicenceGroupList.Add(V63ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V63ToV30B(DRADEVIO.bt.psa.v4.DataObjectV63.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V63Data)
		{
			// Creates the V30B group for one V63 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Straight copy of the three fields.
			_v30B.ReferGroupName = V63Data.ReferGroupName;
			_v30B.ReferGroupNo = V63Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V63Data.ReferPossibleLevel;

			// Returned to the caller.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V64ToV30B(DRADEVIO.bt.psa.v4.DataObjectV64.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V64 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null guard on the setting and its list only.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV64.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V64 group overload; a failure there stops the whole conversion.
					_v30B.ReferLicenceGroupList.Add(V64ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V64ToV30B(DRADEVIO.bt.psa.v4.DataObjectV64.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V64Data)
		{
			// V64Data must be non-null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The three values are copied as they are.
			_v30B.ReferGroupName = V64Data.ReferGroupName;
			_v30B.ReferGroupNo = V64Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V64Data.ReferPossibleLevel;

			// One new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V65ToV30B(DRADEVIO.bt.psa.v4.DataObjectV65.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V65 setting to V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null input gives an empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV65.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V65 group overload by type; order is kept.
					_v30B.ReferLicenceGroupList.Add(V65ToV30B(tmp));
				}
			}

			// Returns the built setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V65ToV30B(DRADEVIO.bt.psa.v4.DataObjectV65.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V65Data)
		{
			// Creates a V30B group from a V65 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied without change.
			_v30B.ReferGroupName = V65Data.ReferGroupName;
			_v30B.ReferGroupNo = V65Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V65Data.ReferPossibleLevel;

			// Returned as a new instance.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V66ToV30B(DRADEVIO.bt.psa.v4.DataObjectV66.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V66 setting; V66s has its own separate pair of overloads below.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Either null case gives an empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV66.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V66 group overload, not the V66s one, because tmp is a V66
					// group.
					_v30B.ReferLicenceGroupList.Add(V66ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V66ToV30B(DRADEVIO.bt.psa.v4.DataObjectV66.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V66Data)
		{
			// V66Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Three-field copy.
			_v30B.ReferGroupName = V66Data.ReferGroupName;
			_v30B.ReferGroupNo = V66Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V66Data.ReferPossibleLevel;

			// One new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V66sToV30B(DRADEVIO.bt.psa.v4.DataObjectV66s.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V66s setting, whose types live in a namespace separate from V66.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null guard for the setting and its list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV66s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V66s group overload for each element, in order.
					_v30B.ReferLicenceGroupList.Add(V66sToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V66sToV30B(DRADEVIO.bt.psa.v4.DataObjectV66s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V66sData)
		{
			// Builds a V30B group from one V66s group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied unchanged.
			_v30B.ReferGroupName = V66sData.ReferGroupName;
			_v30B.ReferGroupNo = V66sData.ReferGroupNo;
			_v30B.ReferPossibleLevel = V66sData.ReferPossibleLevel;

			// Returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V67ToV30B(DRADEVIO.bt.psa.v4.DataObjectV67.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V67 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Empty result for a null setting or list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV67.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V67 group overload; the count is preserved.
					_v30B.ReferLicenceGroupList.Add(V67ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V67ToV30B(DRADEVIO.bt.psa.v4.DataObjectV67.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V67Data)
		{
			// V67Data is read without a null test.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Values pass through as they are.
			_v30B.ReferGroupName = V67Data.ReferGroupName;
			_v30B.ReferGroupNo = V67Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V67Data.ReferPossibleLevel;

			// New group returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V611ToV30B(DRADEVIO.bt.psa.v4.DataObjectV611.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V611 setting to V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Skips conversion when either reference is null.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV611.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V611 group overload by the type of tmp.
					_v30B.ReferLicenceGroupList.Add(V611ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V611ToV30B(DRADEVIO.bt.psa.v4.DataObjectV611.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V611Data)
		{
			// Builds a V30B group from a V611 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Straight copy of the three properties.
			_v30B.ReferGroupName = V611Data.ReferGroupName;
			_v30B.ReferGroupNo = V611Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V611Data.ReferPossibleLevel;

			// One new instance.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V612ToV30B(DRADEVIO.bt.psa.v4.DataObjectV612.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V612 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null input leaves the list empty.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV612.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V612 group overload; elements keep their order.
					_v30B.ReferLicenceGroupList.Add(V612ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V612ToV30B(DRADEVIO.bt.psa.v4.DataObjectV612.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V612Data)
		{
			// V612Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied without change.
			_v30B.ReferGroupName = V612Data.ReferGroupName;
			_v30B.ReferGroupNo = V612Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V612Data.ReferPossibleLevel;

			// Returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V613ToV30B(DRADEVIO.bt.psa.v4.DataObjectV613.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V613 setting into V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null guard on both levels.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV613.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V613 group overload for each element.
					_v30B.ReferLicenceGroupList.Add(V613ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V613ToV30B(DRADEVIO.bt.psa.v4.DataObjectV613.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V613Data)
		{
			// Creates a V30B group from one V613 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Three-field copy with no mapping.
			_v30B.ReferGroupName = V613Data.ReferGroupName;
			_v30B.ReferGroupNo = V613Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V613Data.ReferPossibleLevel;

			// New group returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V70ToV30B(DRADEVIO.bt.psa.v4.DataObjectV70.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V70 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Either null case gives an empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV70.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V70 group overload; a null element throws there.
					_v30B.ReferLicenceGroupList.Add(V70ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V70ToV30B(DRADEVIO.bt.psa.v4.DataObjectV70.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V70Data)
		{
			// V70Data is dereferenced directly.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied as is.
			_v30B.ReferGroupName = V70Data.ReferGroupName;
			_v30B.ReferGroupNo = V70Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V70Data.ReferPossibleLevel;

			// One new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V71ToV30B(DRADEVIO.bt.psa.v4.DataObjectV71.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V71 setting to V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null setting or list gives zero groups.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV71.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V71 group overload in source order.
					_v30B.ReferLicenceGroupList.Add(V71ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V71ToV30B(DRADEVIO.bt.psa.v4.DataObjectV71.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V71Data)
		{
			// Builds a V30B group from a V71 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The three values are carried over unchanged.
			_v30B.ReferGroupName = V71Data.ReferGroupName;
			_v30B.ReferGroupNo = V71Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V71Data.ReferPossibleLevel;

			// Returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V74ToV30B(DRADEVIO.bt.psa.v4.DataObjectV74.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V74 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Skips the loop on null input.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV74.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V74 group overload by type.
					_v30B.ReferLicenceGroupList.Add(V74ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V74ToV30B(DRADEVIO.bt.psa.v4.DataObjectV74.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V74Data)
		{
			// V74Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Straight copy.
			_v30B.ReferGroupName = V74Data.ReferGroupName;
			_v30B.ReferGroupNo = V74Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V74Data.ReferPossibleLevel;

			// New instance returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V77ToV30B(DRADEVIO.bt.psa.v4.DataObjectV77.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V77 setting into V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Empty list for a null setting or list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV77.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V77 group overload; order and count carry over.
					_v30B.ReferLicenceGroupList.Add(V77ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V77ToV30B(DRADEVIO.bt.psa.v4.DataObjectV77.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V77Data)
		{
			// Creates a V30B group from one V77 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Name, number and level are copied unchanged.
			_v30B.ReferGroupName = V77Data.ReferGroupName;
			_v30B.ReferGroupNo = V77Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V77Data.ReferPossibleLevel;

			// One new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V79ToV30B(DRADEVIO.bt.psa.v4.DataObjectV79.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V79 setting; its group overload follows the V711 setting overload.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null guard on the setting and its list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV79.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V79 group overload by the type of tmp.
					_v30B.ReferLicenceGroupList.Add(V79ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V711ToV30B(DRADEVIO.bt.psa.v4.DataObjectV711.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V711 setting to V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Either null case returns an empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV711.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V711 group overload for each element.
					_v30B.ReferLicenceGroupList.Add(V711ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V79ToV30B(DRADEVIO.bt.psa.v4.DataObjectV79.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V79Data)
		{
			// V79Data is read directly and must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Three-field copy without mapping.
			_v30B.ReferGroupName = V79Data.ReferGroupName;
			_v30B.ReferGroupNo = V79Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V79Data.ReferPossibleLevel;

			// Returned as a new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V711ToV30B(DRADEVIO.bt.psa.v4.DataObjectV711.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V711Data)
		{
			// Builds a V30B group from a V711 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Values copied as they are.
			_v30B.ReferGroupName = V711Data.ReferGroupName;
			_v30B.ReferGroupNo = V711Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V711Data.ReferPossibleLevel;

			// One new instance.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V716ToV30B(DRADEVIO.bt.psa.v4.DataObjectV716.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V716 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// A null input gives an empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV716.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V716 group overload; order is kept.
					_v30B.ReferLicenceGroupList.Add(V716ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V716ToV30B(DRADEVIO.bt.psa.v4.DataObjectV716.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V716Data)
		{
			// V716Data must be non-null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied unchanged.
			_v30B.ReferGroupName = V716Data.ReferGroupName;
			_v30B.ReferGroupNo = V716Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V716Data.ReferPossibleLevel;

			// Returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V719ToV30B(DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V719 setting into V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Skips conversion when either reference is null.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V719 group overload by type.
					_v30B.ReferLicenceGroupList.Add(V719ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V719ToV30B(DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V719Data)
		{
			// Creates a V30B group from one V719 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Straight copy of name, number and level.
			_v30B.ReferGroupName = V719Data.ReferGroupName;
			_v30B.ReferGroupNo = V719Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V719Data.ReferPossibleLevel;

			// New group returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V722ToV30B(DRADEVIO.bt.psa.v4.DataObjectV722.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V722 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null setting or list gives an empty list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV722.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V722 group overload for each element, in order.
					_v30B.ReferLicenceGroupList.Add(V722ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V722ToV30B(DRADEVIO.bt.psa.v4.DataObjectV722.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V722Data)
		{
			// V722Data is dereferenced without a test.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Values pass through as they are.
			_v30B.ReferGroupName = V722Data.ReferGroupName;
			_v30B.ReferGroupNo = V722Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V722Data.ReferPossibleLevel;

			// One new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V727ToV30B(DRADEVIO.bt.psa.v4.DataObjectV727.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V727 setting to V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null guard on both levels.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV727.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V727 group overload; the count is preserved.
					_v30B.ReferLicenceGroupList.Add(V727ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V727ToV30B(DRADEVIO.bt.psa.v4.DataObjectV727.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V727Data)
		{
			// Builds a V30B group from a V727 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Three-field copy.
			_v30B.ReferGroupName = V727Data.ReferGroupName;
			_v30B.ReferGroupNo = V727Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V727Data.ReferPossibleLevel;

			// Returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V734ToV30B(DRADEVIO.bt.psa.v4.DataObjectV734.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V734 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// An empty result for null input.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV734.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V734 group overload by the type of tmp.
					_v30B.ReferLicenceGroupList.Add(V734ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V734ToV30B(DRADEVIO.bt.psa.v4.DataObjectV734.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V734Data)
		{
			// V734Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Copied without mapping.
			_v30B.ReferGroupName = V734Data.ReferGroupName;
			_v30B.ReferGroupNo = V734Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V734Data.ReferPossibleLevel;

			// New instance returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V742ToV30B(DRADEVIO.bt.psa.v4.DataObjectV742.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V742 setting into V30B.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Either null case leaves the list empty.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV742.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V742 group overload in source order.
					_v30B.ReferLicenceGroupList.Add(V742ToV30B(tmp));
				}
			}

			// Returns the result.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V742ToV30B(DRADEVIO.bt.psa.v4.DataObjectV742.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V742Data)
		{
			// Creates a V30B group from one V742 group.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Name, number and level are copied unchanged.
			_v30B.ReferGroupName = V742Data.ReferGroupName;
			_v30B.ReferGroupNo = V742Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V742Data.ReferPossibleLevel;

			// One new group.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V745ToV30B(DRADEVIO.bt.psa.v4.DataObjectV745.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V745 setting.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Skips the loop on a null setting or list.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV745.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V745 group overload for each element.
					_v30B.ReferLicenceGroupList.Add(V745ToV30B(tmp));
				}
			}

			// Returns the setting.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V745ToV30B(DRADEVIO.bt.psa.v4.DataObjectV745.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V745Data)
		{
			// V745Data is read directly.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// Straight copy.
			_v30B.ReferGroupName = V745Data.ReferGroupName;
			_v30B.ReferGroupNo = V745Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V745Data.ReferPossibleLevel;

			// Returned.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting V751ToV30B(DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CReferLicenceSetting sourceList)
		{
			// Converts a V751 setting to V30B with the same steps as every other version: create,
			// attach an empty list, fill it, return.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();

			//グループリスト
			_v30B.ReferLicenceGroupList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();

			// Null setting or list gives zero groups rather than a null result.
			if (sourceList != null && sourceList.ReferLicenceGroupList != null)
			{
				foreach (DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup tmp in sourceList.ReferLicenceGroupList)
				{
					// Goes to the V751 group overload by argument type; each source group adds
					// exactly one result group, in order.
					_v30B.ReferLicenceGroupList.Add(V751ToV30B(tmp));
				}
			}

			// Returns the new setting, which holds no reference to any V751 object.
			return _v30B;
		}

		/// <summary>
		/// データクラスのバージョン変更
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V751ToV30B(DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup V751Data)
		{
			// Builds a V30B group from a V751 group; V751Data must not be null.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup _v30B = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();

			// The three properties are copied as they are, with no validation.
			_v30B.ReferGroupName = V751Data.ReferGroupName;
			_v30B.ReferGroupNo = V751Data.ReferGroupNo;
			_v30B.ReferPossibleLevel = V751Data.ReferPossibleLevel;

			// Returned to the V751 setting overload or to a direct caller.
			return _v30B;
		}
	}
}
