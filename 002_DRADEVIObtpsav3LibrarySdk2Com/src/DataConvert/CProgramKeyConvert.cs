/*
 * Converts device program-key objects from many data-object versions into the V3.0B shape, or, for
 * the V2.0 and V2.3 inputs, into the V3.0 shape. Each single-key converter builds a new target,
 * calls SetDefault(true) on it, and then has CTransferByReflection.Transfer copy members from the
 * source. It then sets a few members by hand afterwards: the FAX CommLine in the later versions,
 * CertificationData built by byteArrayToHexString when SmimeData is "Exist", and the Update edit
 * flag for the V2 inputs. Each collection converter loops over its source collection and adds one
 * single-key result per item to a new target collection. Every method is static and the class has
 * no fields, so calls share no state and may come in any order. Only the order of steps inside
 * each method matters.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// プログラムキーデータ変換クラス
    /// </summary>
    public class CProgramKeyConvert
    {
        #region 4.5用
        #region プログラムキー
        #region ProgramKeyコレクション

        /// <summary>
        /// V4.5 -> v3.0B変換
        /// </summary>
        /// <param name="v345List">v4.5 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v345ToV30B(DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CProgramKeyCollection v345List)
        {
            // Every call creates its own empty V3.0B collection and fills it. An empty source
            // therefore gives back an empty, non-null collection rather than null.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // A null v345List makes this foreach throw NullReferenceException before anything is
            // added, because the method does no null check of its own. For example, a source
            // holding three keys leads to three single-key conversions and three Add calls.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CProgramKey v45Data in v345List)
            {
                // The argument is a single CProgramKey, so overload resolution picks the
                // single-key v345ToV30B below. If that conversion throws, the loop stops and the
                // partly filled collection is not returned.
                v30BList.Add(v345ToV30B(v45Data));
            }
            // Holds one converted entry for each source item passed to Add, in enumeration order.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V4.5 -> V3.0B変換
        /// </summary>
        /// <param name="v345Data">v4.5 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v345ToV30B(DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CProgramKey v345Data)
        {
            // Each call builds a separate V3.0B target, so each key in a converted collection is
            // its own object.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the transfer so that copied values are written on top of
            // them. Calling SetDefault after Transfer could replace the copied values again. The
            // meaning of the true argument belongs to SetDefault.
            v30BData.SetDefault(true);

            // Transfer takes its destination as a ref object, so the typed target is first held in
            // an object-typed local that can be passed by reference.
            object obj = v30BData;
            // Copies the V4.5 source onto the target in the mode named PropToField. Which members
            // match is worked out inside CTransferByReflection at run time, so nothing here checks
            // at compile time what gets carried over.
            CTransferByReflection.Transfer(v345Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v345Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v345Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData equals "Exist" and CertData is not null. Because &&
                // stops at the first false test, CertData is not read for any other flag value.
                // With the flag set and a null SmimeSetting, the condition itself throws.
                string sCertificationData = string.Empty;
                // The source CertData goes through CMessageUtility.byteArrayToHexString, and the
                // returned string becomes the value stored in the target's string-typed
                // CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v345Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after Transfer, so this string is the final value. When the condition
                // fails, CertificationData keeps whatever SetDefault and the transfer left there.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the target built above, which now carries the defaults, the transferred
            // members and, when present, the certificate string.
            return v30BData;
        }

        #endregion
        #endregion
        #endregion
        #region 4.0用
        #region プログラムキー
        #region ProgramKeyコレクション

        /// <summary>
        /// V4.0 -> v3.0B変換
        /// </summary>
        /// <param name="v401List">v4.0 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v401ToV30B(DRADEVIO.bt.psa.v4.DataObjectV401.Device.Address.CProgramKeyCollection v401List)
        {
            // Collects V3.0B keys converted from the DataObjectV401 namespace. Any source,
            // including an empty one, yields a new collection object.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // Enumerating a null v401List throws NullReferenceException, since no guard precedes
            // the loop.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV401.Device.Address.CProgramKey v40Data in v401List)
            {
                // Calls the single-key v401ToV30B for each item. A null item throws
                // NullReferenceException at the latest when that converter reads
                // SendConfiguration.
                v30BList.Add(v401ToV30B(v40Data));
            }
            // For example, two source keys give a result collection that has received two Add
            // calls.
            return v30BList;

        }
        /// <summary>
        /// Collection converter for the DataObjectV34 namespace. It follows the same loop-and-add
        /// pattern as v401ToV30B and delegates each item to the single-key v34ToV30B.
        /// </summary>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v34ToV30B(DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CProgramKeyCollection v34List)
        {
            // The result collection is new on every call, so an empty v34List returns an empty,
            // non-null collection.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // The loop variable is typed from the DataObjectV34 namespace. A null v34List throws
            // here before any conversion happens.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CProgramKey v40Data in v34List)
            {
                // Overload resolution sends each item to the single-key v34ToV30B. An exception
                // there ends the loop with nothing returned.
                v30BList.Add(v34ToV30B(v40Data));
            }
            // Returns one converted key per enumerated source item.
            return v30BList;

        }
        /// <summary>
        /// V4.0 -> v3.0B変換
        /// </summary>
        /// <param name="v40List">v4.0 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v40ToV30B(DRADEVIO.bt.psa.v4.DataObjectV40.Device.Address.CProgramKeyCollection v40List)
        {
            // Same pattern for the DataObjectV40 namespace: a new V3.0B collection is filled by
            // per-item conversion.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // A null v40List throws NullReferenceException at this foreach.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV40.Device.Address.CProgramKey v40Data in v40List)
            {
                // Each item is converted by the single-key v40ToV30B and appended through the
                // collection's Add.
                v30BList.Add(v40ToV30B(v40Data));
            }
            // Three source keys, for example, lead to three Add calls on this result.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V4.0 -> V3.0B変換
        /// </summary>
        /// <param name="v401Data">v4.0 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v401ToV30B(DRADEVIO.bt.psa.v4.DataObjectV401.Device.Address.CProgramKey v401Data)
        {
            // Builds a separate V3.0B target for this single DataObjectV401 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault runs before Transfer, so the transferred values land on the defaulted
            // object rather than being replaced by defaults.
            v30BData.SetDefault(true);

            // Passing the target by reference requires a variable of the parameter type object,
            // hence this local.
            object obj = v30BData;
            // Copies from the V4.01 source with PropToField. Matching is done by
            // CTransferByReflection at run time.
            CTransferByReflection.Transfer(v401Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            //CertificationDataだけ別コピー
            if (v401Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v401Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData is "Exist" and CertData is non-null. The second test
                // is evaluated only when the first holds.
                string sCertificationData = string.Empty;
                // The CertData value is turned into the string form by byteArrayToHexString,
                // matching the string type of the target's CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v401Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the reflection copy, so the converted string is the value the target
                // keeps.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }


            // Returns the target with defaults, copied members and, when the condition held, the
            // certificate string.
            return v30BData;
        }
        /// <summary>
        /// Single-key converter for the DataObjectV34 namespace. Its steps are the same as
        /// v401ToV30B: default, reflect with PropToField, then set CertificationData when S/MIME
        /// data is flagged "Exist".
        /// </summary>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v34ToV30B(DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CProgramKey v34Data)
        {
            // Each call builds its own target instance.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults come first so that the following transfer writes over them and not the
            // reverse.
            v30BData.SetDefault(true);

            // An object-typed local is needed because Transfer's destination parameter is ref
            // object.
            object obj = v30BData;
            // Copies the V3.4 source into the V3.0B target in PropToField mode.
            CTransferByReflection.Transfer(v34Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            //CertificationDataだけ別コピー
            if (v34Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v34Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only for SmimeData equal to "Exist" with CertData present. Any other
                // flag value skips the block and leaves CertificationData as the transfer left it.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString to fit the string member on the
                // V3.0B side.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v34Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned last, after the transfer, so this string is the final value.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled V3.0B key.
            return v30BData;
        }
        /// <summary>
        /// V4.0 -> V3.0B変換
        /// </summary>
        /// <param name="v40Data">v4.0 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v40ToV30B(DRADEVIO.bt.psa.v4.DataObjectV40.Device.Address.CProgramKey v40Data)
        {
            // Builds a separate V3.0B target for this single DataObjectV40 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault precedes Transfer so that the copy is applied on top of the defaults.
            v30BData.SetDefault(true);

            // Holds the target in an object-typed variable so it can be passed as the ref object
            // destination.
            object obj = v30BData;
            // Copies from the V4.0 source in PropToField mode.
            CTransferByReflection.Transfer(v40Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            //CertificationDataだけ別コピー
            if (v40Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v40Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only when SmimeData is "Exist" and CertData is not null. With SmimeData
                // "Exist" and SmimeSetting null, evaluating the condition throws
                // NullReferenceException.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the string stored in CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v40Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written after the transfer, so it takes precedence over whatever was copied into
                // CertificationData.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }


            // Returns the target built above.
            return v30BData;
        }

        #endregion
        #endregion
        #endregion
        #region 3.2用

        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// V3.2 -> v3.0B変換
        /// </summary>
        /// <param name="v30List">v3.2 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v32ToV30B(DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CProgramKeyCollection v30List)
        {
            // Every call starts from an empty V3.0B collection, so an empty DataObjectV32 source
            // gives an empty result.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();

            // A null v30List throws NullReferenceException at this foreach. Despite the parameter
            // name, the items come from the DataObjectV32 namespace.
            foreach (DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CProgramKey v30Data in v30List)
            {
                // Each V3.2 item is passed to the single-key v32ToV30B and the result is appended.
                v30BList.Add(v32ToV30B(v30Data));
            }
            // Returns one converted key per source item, for example four keys for a four-item
            // source.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V3.2 -> V3.0B変換
        /// </summary>
        /// <param name="v30Data">v3.2 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v32ToV30B(DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CProgramKey v30Data)
        {
            // Builds a separate V3.0B target for this single V3.2 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied first, and the transfer below writes over them.
            v30BData.SetDefault(true);

            // The object-typed local lets the target be passed to Transfer's ref object parameter.
            object obj = v30BData;
            // Copies the V3.2 source onto the target with PropToField.
            CTransferByReflection.Transfer(v30Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            //CertificationDataだけ別コピー
            if (v30Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v30Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only for SmimeData "Exist" with a non-null CertData. Otherwise
                // CertificationData keeps the value from SetDefault and the transfer.
                string sCertificationData = string.Empty;
                // Produces the CertificationData string from CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v30Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the reflection copy, so this value stays in the result.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }


            // Returns the V3.0B key holding defaults, copied members and, when flagged, the
            // certificate string.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion

        #region 3.0用
        #region プログラムキー
        #region ProgramKeyコレクション

        /// <summary>
        /// V3.0 -> v3.0B変換
        /// </summary>
        /// <param name="v30List">v3.0 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30ToV30B(DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection v30List)
        {
            // A new V3.0B collection is created per call, so an empty V3.0 source yields an empty
            // result.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();

            // A null v30List throws NullReferenceException here, because the loop has no guard.
            foreach (DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey v30Data in v30List)
            {
                // The single-key v30ToV30B is chosen by overload resolution from the item type.
                v30BList.Add(v30ToV30B(v30Data));
            }
            // Returns one converted key per enumerated V3.0 item.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V3.0 -> V3.0B変換
        /// </summary>
        /// <param name="v30Data">v3.0 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30ToV30B(DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey v30Data)
        {
            // Builds a separate V3.0B target for this single V3.0 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults go on first so the transfer can write over them.
            v30BData.SetDefault(true);

            // The object-typed local is needed for Transfer's ref object destination.
            object obj = v30BData;
            // This converter does nothing after the transfer, so every member of the result comes
            // from SetDefault or from this PropToField copy, CertificationData included.
            CTransferByReflection.Transfer(v30Data, ref obj, CTransferByReflection.CopyMethod.PropToField);


            // Returns the target exactly as the transfer left it.
            return v30BData;
        }

        #endregion
        #endregion

        #endregion

        #region 2.3専用
        #region プログラムキーコレクション

        /// <summary>
        /// ProgramKeyコレクションのV2.3-V3.0変換(V2.0-V3.0を間引いた)
        /// </summary>
        /// <param name="v23List">V2.3　プログラムキーコレクション</param>
        /// <returns>V3.0 プログラムキーコレクション</returns>
        public static DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection v23toV30(DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CProgramKeyCollection v23List)
        {
            // The V2.3 collection converter yields a V3.0 collection, not V3.0B. Its result has
            // the type accepted by v30ToV30B, so the two can be applied in sequence.
            DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection v30List = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection();

            // A null v23List throws NullReferenceException at this foreach.
            foreach (DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CProgramKey v23Data in v23List)
            {
                // Each V2.3 item goes through the single-key v23toV30 below, and its V3.0 result
                // is appended.
                v30List.Add(v23toV30(v23Data));
            }

            // Returns one V3.0 key per source item. For example, an empty source gives an empty,
            // non-null V3.0 collection.
            return v30List;
        }

        /// <summary>
        /// ProgramKeyのVv2.3-V3.0変換(V2.0-V3.0を間引いた)
        /// </summary>
        /// <param name="v23Data">V2.3　プログラムキー</param>
        /// <returns>V3.0 プログラムキー</returns>
        public static DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey v23toV30(DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CProgramKey v23Data)
        {
            // Builds a separate V3.0 target for this V2.3 key.
            DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey v30Data = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey();
            // Defaults first, so that the reflection copy below writes over them.
            v30Data.SetDefault(true);

            // The object-typed local is needed to pass the target as Transfer's ref object
            // destination.
            object obj = v30Data;
            //すべてリフレクションで転送できる(2011.5.28)しかしあまりにも処理に時間がかかる
            //V2.3 V2.0は列挙体の値は同じなのでリフレクション転送して問題なし
            CTransferByReflection.Transfer(v23Data, ref obj, CTransferByReflection.CopyMethod.PropToProp);

            //リフレクションでやるとV2.3の編集フラグがV2.0で解析できないため転送
            if (v23Data.EditFlag == DRADEVIO.bt.psa.v2.DataObjectV23.Device.Common.CEnumDefine.EEditFlag.Update)
            {
                // Only the Update value is carried over by hand. Any other source EditFlag leaves
                // the target's EditFlag as SetDefault and the transfer set it, so a source flag
                // that is not Update does not force a matching target value.
                v30Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag.Update; 
            }
            // Returns the V3.0 key with defaults, transferred members and, when the source said
            // Update, the Update edit flag.
            return v30Data;
        }
        #endregion
        #endregion

        #region 2.0用

        /// <summary>
        /// ProgramKeyコレクションのV2.0-V3.0変換
        /// </summary>
        /// <param name="v20List">V2.0　プログラムキーコレクション</param>
        /// <returns>V3.0 プログラムキーコレクション</returns>
        public static DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection v20toV30(DRADEVIO.bt.psa.v2.DataObject.Device.Address.CProgramKeyCollection v20List)
        {
            // The V2.0 collection converter also produces V3.0 keys, not V3.0B. A new collection
            // is created on each call.
            DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection v30List = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection();

            // The items come from the DataObject namespace under v2. A null v20List throws here.
            foreach (DRADEVIO.bt.psa.v2.DataObject.Device.Address.CProgramKey v20Data in v20List)
            {
                // Delegates each item to the single-key v20toV30 and appends the V3.0 result.
                v30List.Add(v20toV30(v20Data));
            }

            // Returns the filled V3.0 collection, which can be passed on to v30ToV30B because the
            // types match.
            return v30List;
        }

        /// <summary>
        /// ProgramKeyのVv2.0-V3.0変換
        /// </summary>
        /// <param name="v20Data">V2.0　プログラムキー</param>
        /// <returns>V3.0 プログラムキー</returns>
        public static DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey v20toV30(DRADEVIO.bt.psa.v2.DataObject.Device.Address.CProgramKey v20Data)
        {
            // Builds a separate V3.0 target for this V2.0 key.
            DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey v30Data = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey();
            // SetDefault precedes Transfer so the copied values are not replaced by defaults
            // afterwards.
            v30Data.SetDefault(true);

            // The object-typed local allows passing the target as ref object.
            object obj = v30Data;
            //すべてリフレクションで転送できる(2011.5.28)しかしあまりにも処理に時間がかかる
            //V2.0 V2.0は列挙体の値は同じなのでリフレクション転送して問題なし
            CTransferByReflection.Transfer(v20Data, ref obj, CTransferByReflection.CopyMethod.PropToProp);

            //リフレクションでやるとV2.0の編集フラグがV2.0で解析できないため転送
            if (v20Data.EditFlag == DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag.Update)
            {
                // Only the Update case is mapped. For every other source EditFlag value, the
                // target keeps the EditFlag left by SetDefault and the transfer.
                v30Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag.Update;
            }
            // Returns the V3.0 key. To reach V3.0B, this result must still go through v30ToV30B.
            return v30Data;
        }

        #endregion

        #region 4.1
        #region プログラムキー
        #region ProgramKeyコレクション

        /// <summary>
        /// V4.1 -> v3.0B変換
        /// </summary>
        /// <param name="v41List">v4.1 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v41ToV30B(DRADEVIO.bt.psa.v4.DataObjectV41.Device.Address.CProgramKeyCollection v41List)
        {
            // Every call creates a new V3.0B collection for the converted DataObjectV41 keys.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // A null v41List throws NullReferenceException at this foreach.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV41.Device.Address.CProgramKey v41Data in v41List)
            {
                // Each item is converted by the single-key v41ToV30B. A null item fails there no
                // later than the SendConfiguration read.
                v30BList.Add(v41ToV30B(v41Data));
            }
            // Returns one converted key per enumerated V4.1 item.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V4.1 -> V3.0B変換
        /// </summary>
        /// <param name="v41Data">v4.1 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v41ToV30B(DRADEVIO.bt.psa.v4.DataObjectV41.Device.Address.CProgramKey v41Data)
        {
            // Builds a separate V3.0B target for this V4.1 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are set before the transfer, so the copy writes over them.
            v30BData.SetDefault(true);

            // Transfer needs a ref object destination, hence this object-typed local.
            object obj = v30BData;
            // Copies the V4.1 source with PropToField.
            CTransferByReflection.Transfer(v41Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v41Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v41Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // CertData is converted by byteArrayToHexString into the string type used by the
                // target.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v41Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the transfer, so the converted string is final.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled V3.0B key.
            return v30BData;
        }
        #endregion
        #endregion
        #endregion

        #region V4.2
        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// v4.2 -> v3.0B変換
        /// </summary>
        /// <param name="v42List">v4.2 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v42ToV30B(DRADEVIO.bt.psa.v4.DataObjectV42.Device.Address.CProgramKeyCollection v42List)
        {
            // The V4.2 collection result starts empty on every call.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // A null v42List throws here before any item is processed.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV42.Device.Address.CProgramKey v42Data in v42List)
            {
                // Each V4.2 key is converted by the single-key v42ToV30B and appended in
                // enumeration order.
                v30BList.Add(v42ToV30B(v42Data));
            }
            // For example, a five-item source returns a collection that received five Add calls.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V4.2 -> V3.0B変換
        /// </summary>
        /// <param name="v42Data">v4.2 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v42ToV30B(DRADEVIO.bt.psa.v4.DataObjectV42.Device.Address.CProgramKey v42Data)
        {
            // Builds a separate V3.0B target for this V4.2 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault must run before Transfer, or the copied values could be replaced by
            // defaults.
            v30BData.SetDefault(true);

            // The object-typed local satisfies Transfer's ref object parameter.
            object obj = v30BData;
            // Copies the V4.2 source with PropToField.
            CTransferByReflection.Transfer(v42Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v42Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v42Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is present. Because of &&,
                // CertData is read only after the flag test passes.
                string sCertificationData = string.Empty;
                // Renders CertData through byteArrayToHexString for the string-typed
                // CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v42Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the transfer so this value is the one kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion

        #region 4,2.1用
        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// V4.2.1 -> v3.0B変換
        /// </summary>
        /// <param name="v421List">v4.2.1 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v421ToV30B(DRADEVIO.bt.psa.v4.DataObjectV421.Device.Address.CProgramKeyCollection v421List)
        {
            // Every call gets a new V3.0B collection for the V4.2.1 keys, even when the source is
            // empty.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();

            // A null v421List throws NullReferenceException at this loop.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV421.Device.Address.CProgramKey v421Data in v421List)
            {
                // Delegates each item to the single-key v421ToV30B.
                v30BList.Add(v421ToV30B(v421Data));
            }
            // Returns one converted entry per source item.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V4.2.1 -> V3.0B変換
        /// </summary>
        /// <param name="v421Data">v4.2.1 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v421ToV30B(DRADEVIO.bt.psa.v4.DataObjectV421.Device.Address.CProgramKey v421Data)
        {
            // Builds a separate V3.0B target for this V4.2.1 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults come first, and the reflection copy then writes over them.
            v30BData.SetDefault(true);

            // The object-typed local is needed for the ref object destination of Transfer.
            object obj = v30BData;
            // Copies the V4.2.1 source in PropToField mode.
            CTransferByReflection.Transfer(v421Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v421Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v421Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with a non-null CertData. Otherwise CertificationData
                // stays as the transfer left it.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the string that is stored.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v421Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written after the transfer, so it overrides any copied CertificationData.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion

        #region 5.11s用
        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// V5.11s -> v3.0B変換
        /// </summary>
        /// <param name="v511sList">v5.11s ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v511sToV30B(DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKeyCollection v511sList)
        {
            // A new, initially empty V3.0B collection receives the converted V5.11s keys.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // A null v511sList throws NullReferenceException here, as there is no guard.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey v511sData in v511sList)
            {
                // Each item goes through the single-key v511sToV30B and is appended.
                v30BList.Add(v511sToV30B(v511sData));
            }
            // Returns the collection, which holds as many keys as the source enumerated.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V5.11s -> V3.0B変換
        /// </summary>
        /// <param name="v511sData">v5.11s ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v511sToV30B(DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey v511sData)
        {
            // Builds a separate V3.0B target for this V5.11s key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault before Transfer keeps the transferred values from being overwritten by
            // defaults.
            v30BData.SetDefault(true);

            // Object-typed local for Transfer's ref object parameter.
            object obj = v30BData;
            // Copies the V5.11s source with PropToField.
            CTransferByReflection.Transfer(v511sData, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v511sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && v511sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData equals "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString for the string-typed target member.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v511sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set last, so this string stays in the returned key.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion

        #region 5.12s用
        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// V5.12s -> v3.0B変換
        /// </summary>
        /// <param name="v512sList">v5.12s ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v512sToV30B(DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Address.CProgramKeyCollection v512sList)
        {
            // The V5.12s collection converter starts from a new empty V3.0B collection.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        
            // A null v512sList throws NullReferenceException at this foreach.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Address.CProgramKey v512sData in v512sList)
            {
                // Converts each item with the single-key v512sToV30B and appends the result.
                v30BList.Add(v512sToV30B(v512sData));
            }
            // Returns one converted key per source item. An empty source gives an empty result.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V5.12s -> V3.0B変換
        /// </summary>
        /// <param name="v512sData">v5.12s ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v512sToV30B(DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Address.CProgramKey v512sData)
        {
            // Builds a separate V3.0B target for this V5.12s key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the copy, so copied values win.
            v30BData.SetDefault(true);

            // Transfer takes a ref object, so the target is held in an object-typed local first.
            object obj = v30BData;
            // Copies the V5.12s source with PropToField.
            CTransferByReflection.Transfer(v512sData, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v512sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && v512sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is not null.
                string sCertificationData = string.Empty;
                // byteArrayToHexString gives the string form stored in CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v512sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the transfer so the converted string is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion
        #region 4.2.2用
        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// V4.2.2 -> v3.0B変換
        /// </summary>
        /// <param name="v422List">v4.2.2 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v422ToV30B(DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address.CProgramKeyCollection v422List)
        {
            // Every call creates its own V3.0B collection for the V4.2.2 keys.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();

            // A null v422List throws NullReferenceException here.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address.CProgramKey v422Data in v422List)
            {
                // Each V4.2.2 item is converted by the single-key v422ToV30B.
                v30BList.Add(v422ToV30B(v422Data));
            }
            // Returns one converted entry per enumerated item.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V4.2.2 -> V3.0B変換
        /// </summary>
        /// <param name="v422Data">v4.2.2 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v422ToV30B(DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address.CProgramKey v422Data)
        {
            // Builds a separate V3.0B target for this V4.2.2 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, so the reflection copy is layered on top of them.
            v30BData.SetDefault(true);

            // Object-typed local needed for the ref object destination.
            object obj = v30BData;
            // Copies the V4.2.2 source with PropToField.
            CTransferByReflection.Transfer(v422Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v422Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v422Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only when SmimeData is "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // CertData is rendered to a string by byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v422Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written after the transfer, so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion

        #region 5.0用
        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// V5.0 -> v3.0B変換
        /// </summary>
        /// <param name="v50List">v5.0 ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v50ToV30B(DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CProgramKeyCollection v50List)
        {
            // The V5.0 collection converter starts with a new, empty V3.0B collection.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();

            // A null v50List throws NullReferenceException at this foreach.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CProgramKey v50Data in v50List)
            {
                // Delegates each V5.0 key to the single-key v50ToV30B and appends the result.
                v30BList.Add(v50ToV30B(v50Data));
            }
            // For example, an empty V5.0 source returns an empty, non-null collection.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V5.0 -> V3.0B変換
        /// </summary>
        /// <param name="v50Data">v5.0 ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v50ToV30B(DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CProgramKey v50Data)
        {
            // Builds a separate V3.0B target for this V5.0 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault runs before Transfer so the copied values are not replaced by defaults.
            v30BData.SetDefault(true);

            // The object-typed local is required by Transfer's ref object parameter.
            object obj = v30BData;
            // Copies the V5.0 source with PropToField.
            CTransferByReflection.Transfer(v50Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v50Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v50Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only for SmimeData "Exist" with a non-null CertData.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the string stored in the target.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v50Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the transfer, so this is the final CertificationData.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion

        #region 5.1L用

        /// <summary>
        /// V5.1A -> V3.0B変換
        /// </summary>
        /// <param name="V51Data">V5.1A ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V51ToV30B(DRADEVIO.bt.psa.v4.DataObjectV51.Device.Address.CProgramKey V51Data)
        {
            // Only a single-key converter is offered for DataObjectV51 and the following
            // namespaces. Converting a collection of these keys is left to the caller, one item at
            // a time.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the transfer writes over them.
            v30BData.SetDefault(true);

            // The object-typed local allows the target to be passed as ref object.
            object obj = v30BData;
            // Copies the V5.1 source with PropToField.
            CTransferByReflection.Transfer(V51Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (V51Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V51Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData through byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V51Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the transfer so the string is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }
        #endregion

        #region 5.2用

        /// <summary>
        /// V5.2 -> V3.0B変換
        /// </summary>
        /// <param name="V52Data">V5.2 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V52ToV30B(DRADEVIO.bt.psa.v4.DataObjectV52.Device.Address.CProgramKey V52Data)
        {
            // CLSCompliant(false) on this method marks it as not CLS-compliant, so the compiler
            // does not check its signature against CLS rules. Each call builds its own target.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, and the reflection copy then writes over them.
            v30BData.SetDefault(true);

            // Object-typed local for the ref object destination of Transfer.
            object obj = v30BData;
            // Copies the V5.2 source with PropToField.
            CTransferByReflection.Transfer(V52Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (V52Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V52Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only when SmimeData equals "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the string value of CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V52Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the transfer, overriding any copied value.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #region 5.2.1用

        /// <summary>
        /// V5.2.1 -> V3.0B変換
        /// </summary>
        /// <param name="V521Data">V5.2.1 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V521ToV30B(DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CProgramKey V521Data)
        {
            // From the V5.2.1 converter onward, most converters also set the FAX CommLine
            // explicitly after the transfer.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault before Transfer, so copied values are not undone by defaults.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // The CommLine assignment that follows this call replaces whatever the transfer put
            // there, so the result's CommLine equals the source's
            // FaxConfiguration.FaxCommonMode.CommLine.CommLine.
            CTransferByReflection.Transfer(V521Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V521Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V521Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V521Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is non-null, after CommLine
                // has been set.
                string sCertificationData = string.Empty;
                // CertData is converted by byteArrayToHexString into the target's string form.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V521Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set last, so both the CommLine value and this string survive into the result.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }
        #endregion

        #region 5.15s用

        /// <summary>
        /// V5.15s -> V3.0B変換
        /// </summary>
        /// <param name="V515sData">V5.15s ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V515sToV30B(DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CProgramKey V515sData)
        {
            // This V5.15s converter has no CommLine step, so FaxConfiguration comes only from
            // SetDefault and the transfer.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are set before the reflection copy.
            v30BData.SetDefault(true);

            // Object-typed local for Transfer's ref object parameter.
            object obj = v30BData;
            // Copies the V5.15s source with PropToField.
            CTransferByReflection.Transfer(V515sData, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (V515sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && V515sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData is "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString yields the CertificationData string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V515sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the transfer so it is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }
        #endregion
        #region 5.13s用
        #region プログラムキー

        #region ProgramKeyコレクション

        /// <summary>
        /// V5.13s -> v3.0B変換
        /// </summary>
        /// <param name="v513sList">v5.13s ProgramKeyコレクション</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v513sToV30B(DRADEVIO.bt.psa.v4.DataObjectV513s.Device.Address.CProgramKeyCollection v513sList)
        {
            // The V5.13s collection converter fills a new V3.0B collection on each call.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection v30BList = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();

            // A null v513sList throws NullReferenceException here.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV513s.Device.Address.CProgramKey v513sData in v513sList)
            {
                // Each item is converted by the single-key v513sToV30B and appended.
                v30BList.Add(v513sToV30B(v513sData));
            }
            // Returns one key per source item. For example, two items give two Add calls.
            return v30BList;

        }
        #endregion

        #region ProgramKey

        /// <summary>
        /// V5.13s -> V3.0B変換
        /// </summary>
        /// <param name="v513sData">v5.13s ProgramKeyデータ</param>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v513sToV30B(DRADEVIO.bt.psa.v4.DataObjectV513s.Device.Address.CProgramKey v513sData)
        {
            // Builds a separate V3.0B target for this V5.13s key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, then the transfer writes over them.
            v30BData.SetDefault(true);

            // The object-typed local is needed for the ref object argument.
            object obj = v30BData;
            // Copies the V5.13s source with PropToField. There is no CommLine step in this method.
            CTransferByReflection.Transfer(v513sData, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // CertificationDataだけ別コピー
            if (v513sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && v513sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(v513sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written after the transfer, so this value stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion
        #region 5.2.1.1用

        /// <summary>
        /// V5.2.1.1 -> V3.0B変換
        /// </summary>
        /// <param name="v52111Data">V5.2.1.1 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v52111ToV30B(DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CProgramKey v52111Data)
        {
            // This DataObjectv52111 converter sets CommLine by hand but has no certificate step.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults go on before the reflection copy.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // After this PropToField copy, only CommLine is set explicitly. CertificationData is
            // whatever SetDefault and the transfer produced.
            CTransferByReflection.Transfer(v52111Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = v52111Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Returns the key with defaults, transferred members and the explicit CommLine value.
            return v30BData;
        }
        #endregion

        #region 5.2.1.1用

        /// <summary>
        /// V5.2.1.1 -> V3.0B変換
        /// </summary>
        /// <param name="V5211Data">V5.2.1.1 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V5211ToV30B(DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Address.CProgramKey V5211Data)
        {
            // The DataObjectV5211 converter follows the same three steps as v52111ToV30B: default,
            // transfer, then CommLine.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault runs before Transfer so the copy writes over the defaults.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // The CommLine assignment after this call overrides whatever the transfer set for that
            // member.
            CTransferByReflection.Transfer(V5211Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V5211Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Returns the V3.0B key. As in v52111ToV30B, CertificationData is not rebuilt from
            // CertData here.
            return v30BData;
        }
        #endregion
        #region 5.3用
        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V5.3 -> V3.0B変換
        /// </summary>
        /// <param name="V53Data">V5.3 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V53ToV30B(DRADEVIO.bt.psa.v4.DataObjectV53.Device.Address.CProgramKey V53Data)
        {
            // The V5.3 converter combines both extra steps: CommLine is set explicitly, then
            // CertificationData when the S/MIME flag allows it.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, so copied and explicit values come later and take precedence.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField. The CommLine assignment that follows then makes the
            // target's CommLine equal to the source's.
            CTransferByReflection.Transfer(V53Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V53Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V53Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V53Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only for SmimeData "Exist" with a non-null CertData, after CommLine has
                // been set.
                string sCertificationData = string.Empty;
                // byteArrayToHexString gives the string stored in CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V53Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set last, after both the transfer and CommLine.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }

            // Returns the fully patched key.
            return v30BData;
        }

        #endregion
        #endregion
        #endregion

        #region 5.4用

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V5.4 -> V3.0B変換
        /// </summary>
        /// <param name="V54Data">V5.4 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V54ToV30B(DRADEVIO.bt.psa.v4.DataObjectV54.Device.Address.CProgramKey V54Data)
        {
            // Builds a separate V3.0B target for this V5.4 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before any value is copied.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField. The following CommLine line overrides the copied CommLine.
            CTransferByReflection.Transfer(V54Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V54Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V54Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V54Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V54Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the transfer so it is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 5.5用

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V5.5 -> V3.0B変換
        /// </summary>
        /// <param name="V55Data">V5.5 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V55ToV30B(DRADEVIO.bt.psa.v4.DataObjectV55.Device.Address.CProgramKey V55Data)
        {
            // Builds a separate V3.0B target for this V5.5 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault precedes the copy so defaults do not replace copied values.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField, after which CommLine is set explicitly from the source.
            CTransferByReflection.Transfer(V55Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V55Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V55Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V55Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with CertData present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the string stored in the target.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V55Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written last so the converted string stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.0用

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.0 -> V3.0B変換
        /// </summary>
        /// <param name="V60Data">V6.0 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V60ToV30B(DRADEVIO.bt.psa.v4.DataObjectV60.Device.Address.CProgramKey V60Data)
        {
            // Builds a separate V3.0B target for this V6.0 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, then the reflection copy.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy, followed by the explicit CommLine assignment that replaces
            // whatever the copy set there.
            CTransferByReflection.Transfer(V60Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V60Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V60Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V60Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData via byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V60Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the transfer, so this is the final CertificationData.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.1

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.1 -> V3.0B変換
        /// </summary>
        /// <param name="V61Data">V6.1 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V61ToV30B(DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CProgramKey V61Data)
        {
            // Builds a separate V3.0B target for this V6.1 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault before Transfer, so copied values win over defaults.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField. CommLine is then overwritten with the source's value.
            CTransferByReflection.Transfer(V61Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V61Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V61Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V61Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only when SmimeData equals "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the CertificationData string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V61Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the copy so it is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.2

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.2 -> V3.0B変換
        /// </summary>
        /// <param name="V62Data">V6.2 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V62ToV30B(DRADEVIO.bt.psa.v4.DataObjectV62.Device.Address.CProgramKey V62Data)
        {
            // Builds a separate V3.0B target for this V6.2 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, so the copy lands on top of them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy. The CommLine line after it sets that member directly from the
            // source.
            CTransferByReflection.Transfer(V62Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V62Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V62Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V62Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only for SmimeData "Exist" with a non-null CertData.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V62Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written last so this value stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.3
        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.3 -> V3.0B変換
        /// </summary>
        /// <param name="V63Data">V6.3 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V63ToV30B(DRADEVIO.bt.psa.v4.DataObjectV63.Device.Address.CProgramKey V63Data)
        {
            // Builds a separate V3.0B target for this V6.3 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault precedes Transfer so copied values are not reset.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField, followed by the explicit CommLine assignment.
            CTransferByReflection.Transfer(V63Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V63Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V63Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V63Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the stored string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V63Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the copy so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.4

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.4 -> V3.0B変換
        /// </summary>
        /// <param name="V64Data">V6.4 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V64ToV30B(DRADEVIO.bt.psa.v4.DataObjectV64.Device.Address.CProgramKey V64Data)
        {
            // Builds a separate V3.0B target for this V6.4 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the transfer writes over them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy. The CommLine value is then replaced by the source's own.
            CTransferByReflection.Transfer(V64Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V64Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V64Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V64Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with CertData present.
                string sCertificationData = string.Empty;
                // Converts CertData through byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V64Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned last, so it stays in the result.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.5
        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.5 -> V3.0B変換
        /// </summary>
        /// <param name="V65Data">V6.5 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V65ToV30B(DRADEVIO.bt.psa.v4.DataObjectV65.Device.Address.CProgramKey V65Data)
        {
            // Builds a separate V3.0B target for this V6.5 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, then the reflection copy.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField. CommLine is overwritten explicitly right after.
            CTransferByReflection.Transfer(V65Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V65Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V65Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V65Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // byteArrayToHexString yields the CertificationData string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V65Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the transfer so it is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.6

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.6 -> V3.0B変換
        /// </summary>
        /// <param name="V66Data">V6.6 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V66ToV30B(DRADEVIO.bt.psa.v4.DataObjectV66.Device.Address.CProgramKey V66Data)
        {
            // Builds a separate V3.0B target for this V6.6 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault before the copy, so copied values take precedence.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy, then an explicit CommLine assignment from the source.
            CTransferByReflection.Transfer(V66Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V66Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V66Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V66Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only for SmimeData "Exist" with a non-null CertData.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V66Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written last so this value stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.6s

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.6s -> V3.0B変換
        /// </summary>
        /// <param name="V66sData">V6.6s ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V66sToV30B(DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Address.CProgramKey V66sData)
        {
            // Builds a separate V3.0B target for this V6.6s key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are set before Transfer writes over them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField. CommLine is then set directly from the source.
            CTransferByReflection.Transfer(V66sData, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V66sData.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V66sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && V66sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only when SmimeData equals "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the stored string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V66sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the copy so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.7

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.7 -> V3.0B変換
        /// </summary>
        /// <param name="V67Data">V6.7 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V67ToV30B(DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CProgramKey V67Data)
        {
            // Builds a separate V3.0B target for this V6.7 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, so the copy lands on top of them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy, followed by the explicit CommLine assignment.
            CTransferByReflection.Transfer(V67Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V67Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V67Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V67Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData through byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V67Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set last so the string is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.11

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.11 -> V3.0B変換
        /// </summary>
        /// <param name="V611Data">V6.11 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V611ToV30B(DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CProgramKey V611Data)
        {
            // Builds a separate V3.0B target for this V6.11 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault precedes Transfer so copied values are not reset.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField. The following line replaces the copied CommLine with the
            // source's value.
            CTransferByReflection.Transfer(V611Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V611Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V611Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V611Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with CertData present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the CertificationData string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V611Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written after the copy, so it is final.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.12

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.12 -> V3.0B変換
        /// </summary>
        /// <param name="V612Data">V6.12 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V612ToV30B(DRADEVIO.bt.psa.v4.DataObjectV612.Device.Address.CProgramKey V612Data)
        {
            // Builds a separate V3.0B target for this V6.12 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the transfer.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy, then CommLine is set explicitly from the source.
            CTransferByReflection.Transfer(V612Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V612Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V612Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V612Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V612Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned last so it stays in the result.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 6.13

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V6.13 -> V3.0B変換
        /// </summary>
        /// <param name="V613Data">V6.13 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V613ToV30B(DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address.CProgramKey V613Data)
        {
            // Builds a separate V3.0B target for this V6.13 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, and the copy writes over them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // Copies with PropToField. CommLine is overwritten explicitly afterwards.
            CTransferByReflection.Transfer(V613Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V613Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V613Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V613Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the stored string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V613Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the copy so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }

            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.4

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.4 -> V3.0B変換
        /// </summary>
        /// <param name="V74Data">V7.4 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V74ToV30B(DRADEVIO.bt.psa.v4.DataObjectV74.Device.Address.CProgramKey V74Data)
        {
            // Builds a separate V3.0B target for this V7.4 key. Unlike most 7.x converters after
            // it, this one still copies with PropToField.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault before Transfer, so copied values win over defaults.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy, followed by the explicit CommLine assignment.
            CTransferByReflection.Transfer(V74Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V74Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V74Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V74Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with CertData present.
                string sCertificationData = string.Empty;
                // Converts CertData through byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V74Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written last so this value stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.7

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.7 -> V3.0B変換
        /// </summary>
        /// <param name="V77Data">V7.7 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V77ToV30B(DRADEVIO.bt.psa.v4.DataObjectV77.Device.Address.CProgramKey V77Data)
        {
            // Builds a separate V3.0B target for this V7.7 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are set first. The FieldToField copy below then writes over them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // Uses the mode named FieldToField instead of PropToField. The explicit CommLine and
            // CertificationData steps still follow and override what this copy set.
            CTransferByReflection.Transfer(V77Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V77Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V77Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V77Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the CertificationData string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V77Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the field copy, so it replaces any CertificationData the copy
                // brought over.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.9

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.9 -> V3.0B変換
        /// </summary>
        /// <param name="V79Data">V7.9 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V79ToV30B(DRADEVIO.bt.psa.v4.DataObjectV79.Device.Address.CProgramKey V79Data)
        {
            // Builds a separate V3.0B target for this V7.9 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, then the FieldToField copy.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy. CommLine and, when flagged, CertificationData are set explicitly
            // afterwards.
            CTransferByReflection.Transfer(V79Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V79Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V79Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V79Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only when SmimeData equals "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V79Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the copy so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }

            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.11

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.11 -> V3.0B変換
        /// </summary>
        /// <param name="V711Data">V7.11 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V711ToV30B(DRADEVIO.bt.psa.v4.DataObjectV711.Device.Address.CProgramKey V711Data)
        {
            // Builds a separate V3.0B target for this V7.11 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault precedes the field copy so copied values are not reset.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy, followed by the explicit CommLine assignment from the source.
            CTransferByReflection.Transfer(V711Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V711Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V711Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V711Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only for SmimeData "Exist" with a non-null CertData.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the stored string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V711Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written last so it stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.16

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.16 -> V3.0B変換
        /// </summary>
        /// <param name="V716Data">V7.16 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V716ToV30B(DRADEVIO.bt.psa.v4.DataObjectV716.Device.Address.CProgramKey V716Data)
        {
            // Builds a separate V3.0B target for this V7.16 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the field copy.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy. CommLine is then overwritten with the source's value.
            CTransferByReflection.Transfer(V716Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V716Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V716Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V716Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData through byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V716Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the copy, so this is the final value.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.19

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.19 -> V3.0B変換
        /// </summary>
        /// <param name="V719Data">V7.19 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V719ToV30B(DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey V719Data)
        {
            // Builds a separate V3.0B target for this V7.19 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, so the field copy lands on top of them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy, then the explicit CommLine step.
            CTransferByReflection.Transfer(V719Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V719Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V719Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V719Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with CertData present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the CertificationData string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V719Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set last so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.22

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.22 -> V3.0B変換
        /// </summary>
        /// <param name="V722Data">V7.22 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V722ToV30B(DRADEVIO.bt.psa.v4.DataObjectV722.Device.Address.CProgramKey V722Data)
        {
            // Builds a separate V3.0B target for this V7.22 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault before the copy, so copied values win.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy. The CommLine line after it sets that member directly.
            CTransferByReflection.Transfer(V722Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V722Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V722Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V722Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V722Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written after the copy so it stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.27
        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.27 -> V3.0B変換
        /// </summary>
        /// <param name="V727Data">V7.27 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V727ToV30B(DRADEVIO.bt.psa.v4.DataObjectV727.Device.Address.CProgramKey V727Data)
        {
            // Builds a separate V3.0B target for this V7.27 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are set before the field copy writes over them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy, followed by the explicit CommLine assignment.
            CTransferByReflection.Transfer(V727Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V727Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V727Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V727Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData equals "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the stored string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V727Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned last so it is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.34

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.34 -> V3.0B変換
        /// </summary>
        /// <param name="V734Data">V7.34 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V734ToV30B(DRADEVIO.bt.psa.v4.DataObjectV734.Device.Address.CProgramKey V734Data)
        {
            // Builds a separate V3.0B target for this V7.34 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, then the field copy.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy. CommLine is overwritten explicitly afterwards.
            CTransferByReflection.Transfer(V734Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V734Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V734Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V734Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with a non-null CertData.
                string sCertificationData = string.Empty;
                // Converts CertData through byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V734Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set after the copy, so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion

        #region 7.42

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.42 -> V3.0B変換
        /// </summary>
        /// <param name="V742Data">V7.42 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V742ToV30B(DRADEVIO.bt.psa.v4.DataObjectV742.Device.Address.CProgramKey V742Data)
        {
            // Builds a separate V3.0B target for this V7.42 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault precedes the copy so copied values are not reset.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy, then the CommLine value is set from the source.
            CTransferByReflection.Transfer(V742Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V742Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V742Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V742Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Runs only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the CertificationData string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V742Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written last so this value stays.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }

            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.45

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.45 -> V3.0B変換
        /// </summary>
        /// <param name="V745Data">V7.45 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V745ToV30B(DRADEVIO.bt.psa.v4.DataObjectV745.Device.Address.CProgramKey V745Data)
        {
            // Builds a separate V3.0B target for this V7.45 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the field copy.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy, followed by the explicit CommLine assignment.
            CTransferByReflection.Transfer(V745Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V745Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V745Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V745Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only when SmimeData is "Exist" and CertData is present.
                string sCertificationData = string.Empty;
                // Converts CertData with byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V745Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned after the copy so it is kept.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the V3.0B key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
        #region 7.51

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.51 -> V3.0B変換
        /// </summary>
        /// <param name="V751Data">V7.51 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V751ToV30B(DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey V751Data)
        {
            // Builds a separate V3.0B target for this V7.51 key.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults first, and the field copy then writes over them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            // PDLが互換なので変換や移行にこだわらず同じFieldを利用する
            object obj = v30BData;
            // FieldToField copy. CommLine is then replaced by the source's value.
            CTransferByReflection.Transfer(V751Data, ref obj, CTransferByReflection.CopyMethod.FieldToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V751Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V751Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V751Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Entered only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // byteArrayToHexString turns CertData into the stored string.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V751Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Set last so it takes precedence.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the converted key.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion

        #region 7.0

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.0 -> V3.0B変換
        /// </summary>
        /// <param name="V70Data">V7.0 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V70ToV30B(DRADEVIO.bt.psa.v4.DataObjectV70.Device.Address.CProgramKey V70Data)
        {
            // Builds a separate V3.0B target for this V7.0 key. Unlike the FieldToField converters
            // for the later 7.x namespaces, this one copies with PropToField.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // SetDefault runs before the copy so copied values win.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy, followed by the explicit CommLine assignment from the source.
            CTransferByReflection.Transfer(V70Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V70Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V70Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V70Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Reached only when SmimeData is "Exist" and CertData is non-null.
                string sCertificationData = string.Empty;
                // Converts CertData through byteArrayToHexString.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V70Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Written after the copy, so this is the final CertificationData.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }
            // Returns the filled key.
            return v30BData;
        }

        #endregion

        #endregion
        #endregion

        #region 7.1

        #region プログラムキー

        #region ProgramKey

        /// <summary>
        /// V7.1 -> V3.0B変換
        /// </summary>
        /// <param name="V71Data">V7.1 ProgramKeyデータ</param>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey V71ToV30B(DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CProgramKey V71Data)
        {
            // Builds a separate V3.0B target for this V7.1 key, which is also copied with
            // PropToField.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey v30BData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey();
            // Defaults are applied before the transfer writes over them.
            v30BData.SetDefault(true);

            // リフレクションで値を入れる
            object obj = v30BData;
            // PropToField copy. The next line then sets CommLine directly from the source.
            CTransferByReflection.Transfer(V71Data, ref obj, CTransferByReflection.CopyMethod.PropToField);

            // FAXCommLineだけ転送
            v30BData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V71Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CertificationDataだけ別コピー
            if (V71Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V71Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                // Only for SmimeData "Exist" with CertData present. Otherwise CertificationData
                // keeps the value from SetDefault and the copy.
                string sCertificationData = string.Empty;
                // byteArrayToHexString produces the string stored in CertificationData.
                sCertificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V71Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Assigned last, after both the transfer and CommLine, so it stays in the result.
                v30BData.SendConfiguration.AddressInfo.CertificationData = sCertificationData;
            }

            // Returns the V3.0B key with defaults, copied members, the explicit CommLine and, when
            // flagged, the certificate string.
            return v30BData;
        }

        #endregion

        #endregion

        #endregion
    }
}
