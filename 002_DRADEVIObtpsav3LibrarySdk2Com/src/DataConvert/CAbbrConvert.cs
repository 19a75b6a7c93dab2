/*
 * Converts address entries held in CAbbr objects from many versioned data-object namespaces into
 * the V3.0B CAbbr type, and converts the two oldest versions into the V3.0 type. Every
 * single-entry converter builds an empty target and fills it through
 * CTransferByReflection.Transfer. It then overrides chosen members by hand: the Delete edit flag
 * and, depending on the version, the S/MIME certificate as hex text, the fax CommLine value,
 * Furigana and Language. Each collection overload walks its source list and passes each entry to
 * the single-entry overload of the same name. All members are static and share no state, so calls
 * may come in any order.
 */
using System;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v4.DataObjectV34;
using DRADEVIO.bt.psa.v4.DataObjectV40;
using DRADEVIO.bt.psa.v4.DataObjectV52;
using DRADEVIO.bt.psa.v3.DataObjectV30;
using DRADEVIO.bt.psa.v3.DataObjectV32;
using DRADEVIO.bt.psa.v2.DataObject;
using DRADEVIO.bt.psa.v2.DataObjectV23;
using DRADEVIO.bt.psa.v4.DataObjectV41;
using DRADEVIO.bt.psa.v4.DataObjectV42;
using DRADEVIO.bt.psa.v4.DataObjectV421;
using DRADEVIO.bt.psa.v4.DataObjectV53;
using DRADEVIO.bt.psa.v4.DataObjectV54;
using DRADEVIO.bt.psa.v4.DataObjectV55;
using DRADEVIO.bt.psa.v4.DataObjectV521;
using DRADEVIO.bt.psa.v4.DataObjectv52111;
using DRADEVIO.bt.psa.v4.DataObjectV5211;
using DRADEVIO.bt.psa.v4.DataObjectV60;
using DRADEVIO.bt.psa.v4.DataObjectV61;
using DRADEVIO.bt.psa.v4.DataObjectV62;
using DRADEVIO.bt.psa.v4.DataObjectV63;
using DRADEVIO.bt.psa.v4.DataObjectV64;
using DRADEVIO.bt.psa.v4.DataObjectV65;
using DRADEVIO.bt.psa.v4.DataObjectV66;
using DRADEVIO.bt.psa.v4.DataObjectV66s;
using DRADEVIO.bt.psa.v4.DataObjectV67;
using DRADEVIO.bt.psa.v4.DataObjectV611;
using DRADEVIO.bt.psa.v4.DataObjectV612;
using DRADEVIO.bt.psa.v4.DataObjectV613;
using DRADEVIO.bt.psa.v4.DataObjectV70;
using DRADEVIO.bt.psa.v4.DataObjectV71;
using DRADEVIO.bt.psa.v4.DataObjectV74;
using DRADEVIO.bt.psa.v4.DataObjectV77;
using DRADEVIO.bt.psa.v4.DataObjectV79;
using DRADEVIO.bt.psa.v4.DataObjectV511s;
using DRADEVIO.bt.psa.v4.DataObjectV512s;
using DRADEVIO.bt.psa.v4.DataObjectV513s;
using DRADEVIO.bt.psa.v4.DataObjectV515s;
using DRADEVIO.bt.psa.v4.DataObjectV711;
using DRADEVIO.bt.psa.v4.DataObjectV716;
using DRADEVIO.bt.psa.v4.DataObjectV719;
using DRADEVIO.bt.psa.v4.DataObjectV722;
using DRADEVIO.bt.psa.v4.DataObjectV727;
using DRADEVIO.bt.psa.v4.DataObjectV734;
using DRADEVIO.bt.psa.v4.DataObjectV742;
using DRADEVIO.bt.psa.v4.DataObjectV745;
using DRADEVIO.bt.psa.v4.DataObjectV751;

using DOV34 = DRADEVIO.bt.psa.v4.DataObjectV34;
using DOV40 = DRADEVIO.bt.psa.v4.DataObjectV40;
using DOV52 = DRADEVIO.bt.psa.v4.DataObjectV52;
using DOV51 = DRADEVIO.bt.psa.v4.DataObjectV51;
using DOV50 = DRADEVIO.bt.psa.v4.DataObjectV50;
using DOV422 = DRADEVIO.bt.psa.v4.DataObjectV422;
using DOV401 = DRADEVIO.bt.psa.v4.DataObjectV401;
using DOV345 = DRADEVIO.bt.psa.v4.DataObjectV345;
using DOV30 = DRADEVIO.bt.psa.v3.DataObjectV30;
using DOV32 = DRADEVIO.bt.psa.v3.DataObjectV32;
using DOV20 = DRADEVIO.bt.psa.v2.DataObject;
using DOV23 = DRADEVIO.bt.psa.v2.DataObjectV23;
using DOV41 = DRADEVIO.bt.psa.v4.DataObjectV41;
using DOV42 = DRADEVIO.bt.psa.v4.DataObjectV42;
using DOV421 = DRADEVIO.bt.psa.v4.DataObjectV421;
using DOV53 = DRADEVIO.bt.psa.v4.DataObjectV53;
using DOV54 = DRADEVIO.bt.psa.v4.DataObjectV54;
using DOV55 = DRADEVIO.bt.psa.v4.DataObjectV55;
using DOV521 = DRADEVIO.bt.psa.v4.DataObjectV521;
using DOV52111 = DRADEVIO.bt.psa.v4.DataObjectv52111;
using DOV5211 = DRADEVIO.bt.psa.v4.DataObjectV5211;
using DOV60 = DRADEVIO.bt.psa.v4.DataObjectV60;
using DOV61 = DRADEVIO.bt.psa.v4.DataObjectV61;
using DOV62 = DRADEVIO.bt.psa.v4.DataObjectV62;
using DOV63 = DRADEVIO.bt.psa.v4.DataObjectV63;
using DOV64 = DRADEVIO.bt.psa.v4.DataObjectV64;
using DOV65 = DRADEVIO.bt.psa.v4.DataObjectV65;
using DOV66 = DRADEVIO.bt.psa.v4.DataObjectV66;
using DOV66s = DRADEVIO.bt.psa.v4.DataObjectV66s;
using DOV67 = DRADEVIO.bt.psa.v4.DataObjectV67;
using DOV611 = DRADEVIO.bt.psa.v4.DataObjectV611;
using DOV612 = DRADEVIO.bt.psa.v4.DataObjectV612;
using DOV613 = DRADEVIO.bt.psa.v4.DataObjectV613;
using DOV70 = DRADEVIO.bt.psa.v4.DataObjectV70;
using DOV71 = DRADEVIO.bt.psa.v4.DataObjectV71;
using DOV74 = DRADEVIO.bt.psa.v4.DataObjectV74;
using DOV77 = DRADEVIO.bt.psa.v4.DataObjectV77;
using DOV79 = DRADEVIO.bt.psa.v4.DataObjectV79;
using DOV511s = DRADEVIO.bt.psa.v4.DataObjectV511s;
using DOV512s = DRADEVIO.bt.psa.v4.DataObjectV512s;
using DOV513s = DRADEVIO.bt.psa.v4.DataObjectV513s;
using DOV515s = DRADEVIO.bt.psa.v4.DataObjectV515s;
using DOV711 = DRADEVIO.bt.psa.v4.DataObjectV711;
using DOV716 = DRADEVIO.bt.psa.v4.DataObjectV716;
using DOV719 = DRADEVIO.bt.psa.v4.DataObjectV719;
using DOV722 = DRADEVIO.bt.psa.v4.DataObjectV722;
using DOV727 = DRADEVIO.bt.psa.v4.DataObjectV727;
using DOV734 = DRADEVIO.bt.psa.v4.DataObjectV734;
using DOV742 = DRADEVIO.bt.psa.v4.DataObjectV742;
using DOV745 = DRADEVIO.bt.psa.v4.DataObjectV745;
using DOV751 = DRADEVIO.bt.psa.v4.DataObjectV751;
using DOV3B = DRADEVIO.bt.psa.v3.DataObjectV30B;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// All members are static and the class has no fields, so each converter depends only on its
    /// argument. The class itself is not declared static, so it can still be instantiated, though
    /// no member needs an instance.
    /// </summary>
    public class CAbbrConvert
    {
        /// V5.2용 데이터 객체를 V3.0B로
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbrCollection V52ToV30B(DOV52.Device.Address.CAbbrCollection V52List)
        {
            // A new V3.0B collection is created on each call and the source list is only read, so
            // an empty source yields an empty, non-null collection.
            DOV3B.Device.Address.CAbbrCollection V30List = new DOV3B.Device.Address.CAbbrCollection();
            // foreach on a null list throws NullReferenceException. Entries are not checked for
            // null here, so a null entry goes straight to the single-entry overload.
            foreach (DOV52.Device.Address.CAbbr V52Data in V52List)
            {
                // Each entry is converted by the single-entry V52ToV30B overload and appended in
                // enumeration order, with one Add per source entry.
                V30List.Add(V52ToV30B(V52Data));
            }

            return V30List;
        }

        /// V5.2용 데이터 객체를 V3.0B로
        [CLSCompliant(false)]
        public static DataObjectV30B.Device.Address.CAbbr V52ToV30B(DRADEVIO.bt.psa.v4.DataObjectV52.Device.Address.CAbbr V52Data)
        {
            // A fresh target is built on every call, so no two results share their top-level
            // object.
            DataObjectV30B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            // Transfer takes its target by ref as object, and a ref argument must have exactly the
            // parameter's type. The typed instance is therefore passed through this object-typed
            // local, which refers to the same object.
            object V30Set = V30Data;
            // Bulk copy from the V5.2 entry in PropToField mode. The method later returns V30Data
            // rather than V30Set, so the result depends on Transfer filling the instance it was
            // given instead of assigning another object to the ref.
            CTransferByReflection.Transfer(V52Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // The source and target EEditFlag enums are distinct types in different namespaces, so
            // the Delete state is carried over explicitly. Because it comes after Transfer, this
            // assignment wins over whatever the copy wrote. Only Delete is mapped: any other
            // source value leaves the target flag as Transfer or the constructor set it.
            if (V52Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV52.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Example: a V5.2 entry flagged Delete yields a V3.0B entry flagged Delete, so the
                // deleted state survives the conversion.
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }


            // Short-circuit && reads SmimeSetting.CertData only when SmimeData equals "Exist".
            // String == is ordinal and case-sensitive, so "exist" or null skips the block.
            // SendConfiguration and AddressInfo must be non-null on every source, and SmimeSetting
            // too when the marker is "Exist", or this line throws NullReferenceException.
            if (V52Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V52Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                // CMessageUtility.byteArrayToHexString encodes the certificate bytes as a hex
                // string. The empty string set just before is always replaced whenever this branch
                // runs.
                certificationData = CMessageUtility.byteArrayToHexString(V52Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // The V3.0B target holds the certificate as text. When the condition fails,
                // CertificationData keeps whatever Transfer put there.
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V52Data.Furigana;
            // 言語情報の取得
            V30Data.Language = V52Data.Language;

            // Furigana and Language were assigned by hand just above, after Transfer, so the
            // returned entry carries the source values for both whether or not the reflection copy
            // matched those members.
            return V30Data;
        }

        /// V5.1用データ客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection V51ToV30B(DOV51.Device.Address.CAbbrCollection V51List)
        {
            // Mirrors the V5.2 collection converter for V5.1 entries: a new result collection, the
            // source only read, and an empty result for an empty input.
            DOV3B.Device.Address.CAbbrCollection V30List = new DOV3B.Device.Address.CAbbrCollection();
            // A null V51List throws NullReferenceException as soon as enumeration starts.
            foreach (DOV51.Device.Address.CAbbr V51Data in V51List)
            {
                // The loop variable's V5.1 type selects the single-entry V51ToV30B overload, and
                // results keep the source order.
                V30List.Add(V51ToV30B(V51Data));
            }

            return V30List;
        }

        /// v5.1用データオブジェクトをv3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr V51ToV30B(DRADEVIO.bt.psa.v4.DataObjectV51.Device.Address.CAbbr V51Data)
        {
            // Each V5.1 entry gets its own new V3.0B instance.
            DataObjectV30B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();

            // Object-typed alias for the ref object parameter of Transfer; V30Set and V30Data name
            // one instance.
            object V30Set = V30Data;

            // PropToField copy from V5.1. It must come before the explicit assignments below,
            // because a copy run afterwards could overwrite them.
            CTransferByReflection.Transfer(V51Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Checked against the V5.1 namespace's own EEditFlag.Delete. A source marked Delete
            // comes back marked Delete in the V3.0B enum.
            if (V51Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV51.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Worked cases: "Exist" with certificate bytes present writes hex text. "Exist" with
            // CertData null, or any other SmimeData, leaves CertificationData to Transfer.
            if (V51Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V51Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                // CMessageUtility decides the text format of the encoding; this method does not.
                certificationData = CMessageUtility.byteArrayToHexString(V51Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V51Data.Furigana;
            // 言語情報の取得
            V30Data.Language = V51Data.Language;

            // Furigana and Language are copied explicitly here too. The fax CommLine value is left
            // to Transfer, as in the V5.0 and V5.2 converters.
            return V30Data;
        }

        /// V5.0 データ客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection V50ToV30B(DOV50.Device.Address.CAbbrCollection V50List)
        {
            // Collection form for V5.0 entries. Every enumerated entry leads to exactly one Add on
            // the new V3.0B collection.
            DOV3B.Device.Address.CAbbrCollection V30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV50.Device.Address.CAbbr V50Data in V50List)
            {
                // The loop variable's V5.0 type selects the single-entry V50ToV30B overload.
                V30List.Add(V50ToV30B(V50Data));
            }

            return V30List;
        }

        /// V5.0 データ客体をV3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr V50ToV30B(DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CAbbr V50Data)
        {
            // The new V3.0B target is created before any copying.
            DataObjectV30B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            // Needed because a variable typed as the V3.0B CAbbr cannot be passed where ref object
            // is expected.
            object V30Set = V30Data;
            // PropToField copy from the V5.0 entry into the target instance that V30Set refers to.
            CTransferByReflection.Transfer(V50Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Only EEditFlag.Delete of the V5.0 enum is translated; other edit states get no
            // explicit mapping.
            if (V50Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV50.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // The certificate is converted only for the exact marker "Exist" with bytes present. A
            // null SmimeData compares unequal without throwing.
            if (V50Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V50Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                // Hex text made from the raw certificate bytes of the V5.0 entry.
                certificationData = CMessageUtility.byteArrayToHexString(V50Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V50Data.Furigana;
            // 言語情報の取得
            V30Data.Language = V50Data.Language;

            // Like the V5.1 and V5.2 converters, this one assigns Furigana and Language by hand
            // but leaves FaxCommonMode.CommLine to Transfer. V521ToV30B and the converters after
            // it in this class assign CommLine explicitly.
            return V30Data;
        }

        /// v4.22データオブジェクトをv3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection v422ToV30B(DOV422.Device.Address.CAbbrCollection v422List)
        {
            // Collection form for V4.22 entries, returning a new V3.0B collection.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            // Enumerating a null v422List throws NullReferenceException.
            foreach (DOV422.Device.Address.CAbbr v422Data in v422List)
            {
                // Passes each entry to the single-entry v422ToV30B overload and keeps the source
                // order.
                v30List.Add(v422ToV30B(v422Data));
            }

            return v30List;
        }

        /// v4.22データオブジェクトをv3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr v422ToV30B(DOV422.Device.Address.CAbbr v422Data)
        {
            // The DataObjectV30B name resolves through the enclosing DRADEVIO.bt.psa.v3 namespace
            // to the same namespace the DOV3B alias names, so this matches the declared return
            // type.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            // Object-typed local so the instance can go through Transfer's ref object parameter.
            object v30Set = v30Data;
            // PropToField copy from the V4.22 entry.
            CTransferByReflection.Transfer(v422Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // After the copy, the V4.22 enum's Delete maps to the V3.0B Delete, overriding
            // whatever Transfer wrote to EditFlag.
            if (v422Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV422.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Certificate handling for V4.22 uses the same marker test and null-bytes guard as the
            // V5.x converters.
            if (v422Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v422Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v422Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // Stores the hex text in the target's AddressInfo.
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // No Furigana or Language assignment follows, so those members hold only what Transfer
            // copied.
            return v30Data;
        }

        /// V5.11sデータ客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection v511sToV30B(DOV511s.Device.Address.CAbbrCollection v511sList)
        {
            // Builds a V3.0B collection from V5.11s entries, with one result per enumerated entry.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV511s.Device.Address.CAbbr v511sData in v511sList)
            {
                // The single-entry v511sToV30B overload converts each entry.
                v30List.Add(v511sToV30B(v511sData));
            }

            return v30List;
        }

        /// V5.11sデータ客体をV3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr v511sToV30B(DOV511s.Device.Address.CAbbr v511sData)
        {
            // Fresh V3.0B target for the V5.11s entry.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // Reflection copy in PropToField mode, the mode every V3.0B conversion in this class
            // uses until V77ToV30B, which switches to FieldToField.
            CTransferByReflection.Transfer(v511sData, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // Maps the V5.11s namespace's Delete value; any other flag value is not translated
            // here.
            if (v511sData.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // If SmimeData is "Exist" but CertData is null, the block is skipped instead of
            // passing null to the hex encoder.
            if (v511sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && v511sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v511sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                // CertificationData receives the encoded text.
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // Returns without setting Furigana, Language or CommLine by hand; those members hold
            // only what the reflection copy produced.
            return v30Data;
        }

        /// V5.12sデータ客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection V512sToV30B(DOV512s.Device.Address.CAbbrCollection V512sList)
        {
            // Collection form for V5.12s entries.
            DOV3B.Device.Address.CAbbrCollection V30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV512s.Device.Address.CAbbr V512sData in V512sList)
            {
                // Each converted entry is appended in source order through the single-entry
                // V512sToV30B overload.
                V30List.Add(V512sToV30B(V512sData));
            }

            return V30List;
        }

        /// v5.12s用データオブジェクトをv3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr V512sToV30B(DOV512s.Device.Address.CAbbr V512sData)
        {
            // New V3.0B entry for each V5.12s source.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy. The explicit flag and certificate steps after it must run second
            // for their values to stand.
            CTransferByReflection.Transfer(V512sData, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // Delete in the V5.12s enum becomes Delete in the V3.0B enum.
            if (V512sData.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Throws NullReferenceException if the source's SendConfiguration or AddressInfo is
            // null, since both are dereferenced before the string comparison.
            if (V512sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && V512sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V512sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // The result carries the copied values plus the two explicit overrides.
            return v30Data;
        }

        /// <summary>
        /// Single-entry converter for V5.15s. Its return type is written with the DOV3B alias,
        /// which names the same DataObjectV30B namespace the body uses, so the types agree.
        /// </summary>
        public static DOV3B.Device.Address.CAbbr V515sToV30B(DOV515s.Device.Address.CAbbr V515sData)
        {
            // The new target is of that same V3.0B CAbbr type.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // The explicit object cast makes overload resolution on Transfer see the source as
            // object. The mode is PropToField, as in the other V5.1x converters.
            CTransferByReflection.Transfer((object)V515sData, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // Only the Delete member of the V5.15s enum is mapped across.
            if (V515sData.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Certificate conversion requires both the exact "Exist" marker and non-null bytes.
            if (V515sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && V515sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V515sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // This converter does not set Furigana, Language or CommLine by hand.
            return v30Data;
        }

        /// V5.13sデータ客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection V513sToV30B(DOV513s.Device.Address.CAbbrCollection V513sList)
        {
            // Collection form for V5.13s entries.
            DOV3B.Device.Address.CAbbrCollection V30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV513s.Device.Address.CAbbr V513sData in V513sList)
            {
                // Appends the result of the single-entry V513sToV30B for each source entry.
                V30List.Add(V513sToV30B(V513sData));
            }

            return V30List;
        }


        /// V5.13sデータ客体をV3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr V513sToV30B(DOV513s.Device.Address.CAbbr V513sData)
        {
            // New V3.0B target.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from the V5.13s entry.
            CTransferByReflection.Transfer(V513sData, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // The V5.13s Delete value maps to V3.0B Delete. This runs after the copy, so the copy
            // does not overwrite it.
            if (V513sData.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV513s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // The encoder is not called when CertData is null, even if the marker says "Exist".
            if (V513sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && V513sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V513sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            return v30Data;
        }

        /// V4.01用データ客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection v401ToV30B(DOV401.Device.Address.CAbbrCollection v401List)
        {
            // Collection form for V4.01. It passes each entry to the single-entry v401ToV30B
            // overload defined further down.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV401.Device.Address.CAbbr v401Data in v401List)
            {
                // Converted entries are appended in enumeration order.
                v30List.Add(v401ToV30B(v401Data));
            }

            return v30List;
        }

        /// V3.45用データ客体をV3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr v345ToV30B(DOV345.Device.Address.CAbbr v345Data)
        {
            // Single-entry converter for V3.45, returning a new V3.0B entry.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from the V3.45 entry.
            CTransferByReflection.Transfer(v345Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // V3.45 Delete becomes V3.0B Delete; other flags are left to Transfer.
            if (v345Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV345.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // The marker test uses ordinal equality, so only the exact text "Exist" enables the
            // conversion.
            if (v345Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v345Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v345Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // No Furigana, Language or CommLine assignment follows for V3.45.
            return v30Data;
        }

        /// V4.01用データ客体をV3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr v401ToV30B(DOV401.Device.Address.CAbbr v401Data)
        {
            // New V3.0B target for the V4.01 entry.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from V4.01 into the shared instance.
            CTransferByReflection.Transfer(v401Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // Delete mapping between the V4.01 and V3.0B enums, applied after the copy.
            if (v401Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV401.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // A V4.01 entry with the "Exist" marker and certificate bytes gets its bytes rewritten
            // as hex text; other entries skip this step.
            if (v401Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v401Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v401Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // Furigana and Language are not set explicitly for V4.01.
            return v30Data;
        }

        /// V3.4用データリスト客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection v34ToV30B(DOV34.Device.Address.CAbbrCollection v34List)
        {
            // Collection form for V3.4 entries; an empty list returns an empty V3.0B collection.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV34.Device.Address.CAbbr v34Data in v34List)
            {
                // The single-entry v34ToV30B overload is chosen by the loop variable's V3.4 type.
                v30List.Add(v34ToV30B(v34Data));
            }

            return v30List;
        }

        /// V3.4用データ客体をV3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr v34ToV30B(DOV34.Device.Address.CAbbr v34Data)
        {
            // New V3.0B target for the V3.4 entry.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from V3.4.
            CTransferByReflection.Transfer(v34Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // Only the V3.4 Delete state is translated to the V3.0B enum.
            if (v34Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV34.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // SmimeSetting is dereferenced only when the marker matches, thanks to short-circuit
            // evaluation.
            if (v34Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v34Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v34Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // The result has the copied values plus the flag and certificate overrides.
            return v30Data;
        }

        /// V4.0用データ客体をV3.0Bへ変換
        public static DOV3B.Device.Address.CAbbrCollection v40ToV30B(DOV40.Device.Address.CAbbrCollection v40List)
        {
            // Collection form for V4.0 entries.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV40.Device.Address.CAbbr v40Data in v40List)
            {
                // Each V4.0 entry goes to the single-entry v40ToV30B overload and is appended in
                // order.
                v30List.Add(v40ToV30B(v40Data));
            }

            return v30List;
        }

        /// V4.0用データ客体をV3.0Bへ変換
        public static DataObjectV30B.Device.Address.CAbbr v40ToV30B(DOV40.Device.Address.CAbbr v40Data)
        {
            // New V3.0B target for the V4.0 entry.
            DataObjectV30B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from V4.0.
            CTransferByReflection.Transfer(v40Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // The V4.0 Delete becomes the V3.0B Delete; other values keep what Transfer wrote.
            if (v40Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV40.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Hex conversion runs only for the exact "Exist" marker with non-null certificate
            // bytes.
            if (v40Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v40Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v40Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // No Furigana or Language override is applied for V4.0.
            return v30Data;
        }

        /// V3.2データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbrCollection v32ToV30B(DOV32.Device.Address.CAbbrCollection v30List)
        {
            // Builds the V3.0B collection from V3.2 entries; the parameter v30List holds DOV32
            // objects.
            DOV3B.Device.Address.CAbbrCollection V30BList = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV32.Device.Address.CAbbr v30Data in v30List)
            {
                // Each entry goes to the single-entry v32ToV30B overload.
                V30BList.Add(v32ToV30B(v30Data));
            }

            return V30BList;
        }


        /// V3.2データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DataObjectV30B.Device.Address.CAbbr v32ToV30B(DOV32.Device.Address.CAbbr v30Data)
        {
            // The local is declared through the DOV3B alias and created through the DataObjectV30B
            // name; both denote the same type.
            DOV3B.Device.Address.CAbbr v30BData = new DataObjectV30B.Device.Address.CAbbr();
            object v30BSet = v30BData;

            // PropToField copy from the V3.2 entry held in v30Data.
            CTransferByReflection.Transfer(v30Data, ref v30BSet, CTransferByReflection.CopyMethod.PropToField);

            // Compared with the DOV32 enum's Delete before being set in the V3.0B enum.
            if (v30Data.EditFlag == DOV32.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30BData.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // The V3.2 source must have non-null SendConfiguration and AddressInfo for this test
            // to run without throwing.
            if (v30Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v30Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v30Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30BData.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // The returned V3.0B entry carries the copied values with the flag and certificate
            // overrides.
            return v30BData;
        }


        /// V3.0データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbrCollection v30ToV30B(DOV30.Device.Address.CAbbrCollection v30List)
        {
            // Collection form from V3.0 to V3.0B.
            DOV3B.Device.Address.CAbbrCollection V30BList = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV30.Device.Address.CAbbr v30Data in v30List)
            {
                // Each V3.0 entry passes through the single-entry v30ToV30B overload.
                V30BList.Add(v30ToV30B(v30Data));
            }

            return V30BList;
        }

        /// V3.0データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DataObjectV30B.Device.Address.CAbbr v30ToV30B(DOV30.Device.Address.CAbbr v30Data)
        {
            // New V3.0B target built from a V3.0 source.
            DOV3B.Device.Address.CAbbr v30BData = new DataObjectV30B.Device.Address.CAbbr();
            object v30BSet = v30BData;

            // PropToField copy from V3.0.
            CTransferByReflection.Transfer(v30Data, ref v30BSet, CTransferByReflection.CopyMethod.PropToField);

            // Compared with the DOV30 enum's Delete; the target uses the separate V3.0B enum.
            if (v30Data.EditFlag == DOV30.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30BData.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // This converter has no S/MIME step, so CertificationData keeps whatever Transfer
            // wrote. The V3.0 source goes only through the copy and the Delete mapping.
            return v30BData;
        }

        /// V2.x客体をV3.0へ変換
        public static DOV30.Device.Address.CAbbrCollection v23toV30(DOV23.Device.Address.CAbbrCollection v23List)
        {
            // Produces a V3.0 collection, not a V3.0B one.
            DOV30.Device.Address.CAbbrCollection v30List = new DOV30.Device.Address.CAbbrCollection();
            foreach (DOV23.Device.Address.CAbbr v23Data in v23List)
            {
                // Each V2.3 entry is converted by the single-entry v23toV30 overload.
                v30List.Add(v23toV30(v23Data));
            }

            return v30List;
        }

        /// V2.x客体をV3.0へ変換
        /// データ客体
        /// V3.0 データ客体
        public static DOV30.Device.Address.CAbbr v23toV30(DOV23.Device.Address.CAbbr v23Data)
        {
            // The target here is the V3.0 CAbbr.
            DOV30.Device.Address.CAbbr v30Data = new DOV30.Device.Address.CAbbr();
            // Although named v23Set, this local refers to the new V3.0 target, which Transfer
            // fills through the ref.
            object v23Set = v30Data;
            // PropToProp mode, unlike the PropToField mode used for the V3.0B targets.
            CTransferByReflection.Transfer(v23Data, ref v23Set, CTransferByReflection.CopyMethod.PropToProp);

            // Maps the V2.3 Delete onto the V3.0 Delete after the copy.
            if (v23Data.EditFlag == DOV23.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DOV30.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // The result type matches the parameter of v30ToV30B, so passing this result there
            // takes a V2.3 entry on to V3.0B.
            return v30Data;
        }

        /// V20用データ客体をV30へ
        public static DOV30.Device.Address.CAbbrCollection v20toV30(DOV20.Device.Address.CAbbrCollection sourceList)
        {
            // Produces a V3.0 collection from V2.0 entries; an empty source yields an empty
            // result.
            DOV30.Device.Address.CAbbrCollection destList = new DOV30.Device.Address.CAbbrCollection();
            foreach (DOV20.Device.Address.CAbbr source in sourceList)
            {
                // Each entry is converted by the single-entry v20toV30 overload and added in
                // order.
                destList.Add(v20toV30(source));
            }

            return destList;
        }

        /// V20用データ客体をV30へ
        public static DOV30.Device.Address.CAbbr v20toV30(DOV20.Device.Address.CAbbr source)
        {
            // New V3.0 target for the V2.0 entry.
            DOV30.Device.Address.CAbbr dest = new DOV30.Device.Address.CAbbr();
            // Object-typed alias so dest can be passed as Transfer's ref object argument.
            object set = dest;
            // PropToProp copy from the V2.0 entry, the same mode used for V2.3.
            CTransferByReflection.Transfer(source, ref set, CTransferByReflection.CopyMethod.PropToProp);

            // Delete in the V2.0 enum becomes Delete in the V3.0 enum; other values keep what
            // Transfer wrote.
            if (source.EditFlag == DOV20.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                dest.EditFlag = DOV30.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Like the V2.3 result, this output can be handed to v30ToV30B to reach V3.0B.
            return dest;
        }

        /// V4.1データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbrCollection v41ToV30B(DOV41.Device.Address.CAbbrCollection v41List)
        {
            // Collection form for V4.1 entries.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV41.Device.Address.CAbbr v41Data in v41List)
            {
                // Delegates to the single-entry v41ToV30B overload, preserving order.
                v30List.Add(v41ToV30B(v41Data));
            }

            return v30List;
        }

        /// V4.1データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbr v41ToV30B(DOV41.Device.Address.CAbbr v41Data)
        {
            // New V3.0B target for the V4.1 entry.
            DOV3B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from V4.1.
            CTransferByReflection.Transfer(v41Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // The V4.1 Delete state is mapped explicitly because the enum types differ.
            if (v41Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV41.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Certificate bytes become hex text only with the exact "Exist" marker and non-null
            // data.
            if (v41Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v41Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v41Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // No Furigana or Language override is applied for V4.1.
            return v30Data;
        }

        /// V4.2データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbrCollection v42ToV30B(DOV42.Device.Address.CAbbrCollection v42List)
        {
            // Collection form for V4.2 entries.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV42.Device.Address.CAbbr v42Data in v42List)
            {
                // The single-entry v42ToV30B overload converts each entry in turn.
                v30List.Add(v42ToV30B(v42Data));
            }

            return v30List;
        }

        /// V4.2データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbr v42ToV30B(DOV42.Device.Address.CAbbr v42Data)
        {
            // New V3.0B target for the V4.2 entry.
            DOV3B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from V4.2.
            CTransferByReflection.Transfer(v42Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // V4.2 Delete maps to V3.0B Delete after the copy.
            if (v42Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV42.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // With the "Exist" marker and a null CertData, CertificationData is left as Transfer
            // set it.
            if (v42Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v42Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v42Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // The result has the copied values with the flag and certificate overrides only.
            return v30Data;
        }

        /// V4.21データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbrCollection v421ToV30B(DOV421.Device.Address.CAbbrCollection v421List)
        {
            // Collection form for V4.21 entries.
            DOV3B.Device.Address.CAbbrCollection v30List = new DOV3B.Device.Address.CAbbrCollection();
            foreach (DOV421.Device.Address.CAbbr v421Data in v421List)
            {
                // Each entry is converted by the single-entry v421ToV30B overload and appended.
                v30List.Add(v421ToV30B(v421Data));
            }

            return v30List;
        }

        /// V4.21データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        public static DOV3B.Device.Address.CAbbr v421ToV30B(DOV421.Device.Address.CAbbr v421Data)
        {
            // New V3.0B target for the V4.21 entry.
            DOV3B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from V4.21.
            CTransferByReflection.Transfer(v421Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // The V4.21 Delete value is carried over explicitly; other values are not mapped.
            if (v421Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV421.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Hex conversion of the V4.21 certificate follows the same marker and null guard.
            if (v421Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && v421Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(v421Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                v30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // Furigana and Language are not overridden for V4.21.
            return v30Data;
        }


        /// V5.21データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V521ToV30B(DOV521.Device.Address.CAbbr V521Data)
        {
            // New V3.0B target for the V5.21 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V5.21. The CommLine, certificate, Furigana and Language
            // assignments that follow all run after it, so their values stand.
            CTransferByReflection.Transfer(V521Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Delete in the V5.21 enum maps to Delete in the V3.0B enum.
            if (V521Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V521Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Just before this, CommLine was copied through
            // FaxConfiguration.FaxCommonMode.CommLine on both objects. Each link in that chain
            // must be non-null on the source and on the new target, or that assignment throws
            // NullReferenceException.
            if (V521Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V521Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                // Hex text from the V5.21 certificate bytes.
                certificationData = CMessageUtility.byteArrayToHexString(V521Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V521Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V521Data.Language;

            // The returned entry carries the explicit CommLine, certificate, Furigana and Language
            // values on top of the reflection copy.
            return V30Data;
        }


        /// V5.21.11データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr v52111ToV30B(DOV52111.Device.Address.CAbbr v52111Data)
        {
            // New V3.0B target for the V5.21.11 entry.
            DOV3B.Device.Address.CAbbr v30Data = new DataObjectV30B.Device.Address.CAbbr();
            object v30Set = v30Data;

            // PropToField copy from the V5.21.11 entry.
            CTransferByReflection.Transfer(v52111Data, ref v30Set, CTransferByReflection.CopyMethod.PropToField);

            // The enum comes from the DataObjectv52111 namespace, matching the DOV52111 alias used
            // in the signature.
            if (v52111Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // The V3.0B Delete is set only when the source is Delete.
                v30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            v30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = v52111Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // フリガナ情報の取得
            v30Data.Furigana = v52111Data.Furigana;

            // 言語情報の取得
            v30Data.Language = v52111Data.Language;

            // This converter has no S/MIME step, so CertificationData is whatever Transfer copied.
            // CommLine, Furigana and Language are set by hand.
            return v30Data;
        }

        /// V5.21.1用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V5211ToV30B(DOV5211.Device.Address.CAbbr V5211Data)
        {
            // New V3.0B target for the V5.21.1 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V5.21.1.
            CTransferByReflection.Transfer(V5211Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // The Delete state is mapped across the two enum types.
            if (V5211Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // A source flagged Delete yields a target flagged Delete.
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V5211Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // フリガナ情報の取得
            V30Data.Furigana = V5211Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V5211Data.Language;

            // As in the V5.21.11 converter, there is no certificate conversion here; CommLine,
            // Furigana and Language were assigned explicitly above.
            return V30Data;
        }

        /// V5.3用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V53ToV30B(DOV53.Device.Address.CAbbr V53Data)
        {
            // New V3.0B target for the V5.3 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V5.3.
            CTransferByReflection.Transfer(V53Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V5.3 Delete becomes V3.0B Delete.
            if (V53Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV53.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V53Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // CommLine is already set at this point; the certificate step below needs the exact
            // "Exist" marker and non-null bytes.
            if (V53Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V53Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V53Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V53Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V53Data.Language;

            // The result carries all four explicit overrides: flag, CommLine, certificate text,
            // and Furigana with Language.
            return V30Data;
        }

        /// V5.4用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V54ToV30B(DOV54.Device.Address.CAbbr V54Data)
        {
            // New V3.0B target for the V5.4 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V5.4.
            CTransferByReflection.Transfer(V54Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Only the V5.4 Delete value is translated.
            if (V54Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV54.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V54Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Ordinal comparison: a marker of "EXIST" would not match and the certificate would
            // not be converted.
            if (V54Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V54Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V54Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V54Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V54Data.Language;

            // Furigana and Language come from the V5.4 source by direct assignment.
            return V30Data;
        }

        /// V5.5用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V55ToV30B(DOV55.Device.Address.CAbbr V55Data)
        {
            // New V3.0B target for the V5.5 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V5.5.
            CTransferByReflection.Transfer(V55Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V5.5 Delete maps to V3.0B Delete after the copy.
            if (V55Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV55.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V55Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // When the marker matches but CertData is null, the encoder is not called.
            if (V55Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V55Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V55Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V55Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V55Data.Language;

            // The returned entry has the copied values plus the explicit overrides.
            return V30Data;
        }

        /// V6.0用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V60ToV30B(DOV60.Device.Address.CAbbr V60Data)
        {
            // New V3.0B target for the V6.0 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.0.
            CTransferByReflection.Transfer(V60Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Delete is mapped explicitly; other V6.0 edit states keep what Transfer wrote.
            if (V60Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV60.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V60Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // A null SendConfiguration or AddressInfo on the V6.0 source makes this test throw.
            if (V60Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V60Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V60Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V60Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V60Data.Language;

            // CommLine, certificate, Furigana and Language all come from explicit assignments
            // after the copy.
            return V30Data;
        }

        /// V6.1用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V61ToV30B(DOV61.Device.Address.CAbbr V61Data)
        {
            // New V3.0B target for the V6.1 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.1.
            CTransferByReflection.Transfer(V61Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V6.1 Delete becomes V3.0B Delete.
            if (V61Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV61.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V61Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Hex conversion for the V6.1 certificate bytes when the marker is exactly "Exist".
            if (V61Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V61Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V61Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V61Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V61Data.Language;

            // The result is the instance created at the top of the method.
            return V30Data;
        }

        /// V6.2用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V62ToV30B(DOV62.Device.Address.CAbbr V62Data)
        {
            // New V3.0B target for the V6.2 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.2.
            CTransferByReflection.Transfer(V62Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // The Delete state is mapped between the V6.2 and V3.0B enums.
            if (V62Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV62.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V62Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // SmimeSetting is read only when the marker matches.
            if (V62Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V62Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V62Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V62Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V62Data.Language;

            // Furigana and Language come from the V6.2 source.
            return V30Data;
        }

        /// V6.3用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V63ToV30B(DOV63.Device.Address.CAbbr V63Data)
        {
            // New V3.0B target for the V6.3 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.3.
            CTransferByReflection.Transfer(V63Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V6.3 Delete maps to V3.0B Delete; other values are untouched by this step.
            if (V63Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV63.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V63Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The certificate text is written only for the "Exist" marker with non-null bytes.
            if (V63Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V63Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V63Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V63Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V63Data.Language;

            // The returned entry carries the V6.3 CommLine, certificate text, Furigana and
            // Language.
            return V30Data;
        }

        /// V6.4用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V64ToV30B(DOV64.Device.Address.CAbbr V64Data)
        {
            // New V3.0B target for the V6.4 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.4.
            CTransferByReflection.Transfer(V64Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Only the V6.4 Delete is translated.
            if (V64Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV64.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V64Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // An SmimeData other than "Exist", including null, skips the certificate step.
            if (V64Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V64Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V64Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V64Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V64Data.Language;

            // The result has the reflection copy plus the explicit overrides.
            return V30Data;
        }

        /// V6.5用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V65ToV30B(DOV65.Device.Address.CAbbr V65Data)
        {
            // New V3.0B target for the V6.5 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.5.
            CTransferByReflection.Transfer(V65Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V6.5 Delete becomes V3.0B Delete after the copy.
            if (V65Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV65.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V65Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The source's SendConfiguration and AddressInfo must be non-null here.
            if (V65Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V65Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V65Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V65Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V65Data.Language;

            // Furigana and Language come from the V6.5 source.
            return V30Data;
        }

        /// V6.6用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V66ToV30B(DOV66.Device.Address.CAbbr V66Data)
        {
            // New V3.0B target for the V6.6 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.6.
            CTransferByReflection.Transfer(V66Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // The Delete mapping runs after the copy, so it takes precedence.
            if (V66Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV66.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V66Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Certificate bytes become hex text only when present and marked "Exist".
            if (V66Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V66Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V66Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V66Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V66Data.Language;

            // The returned V3.0B entry reflects the V6.6 source with the explicit overrides.
            return V30Data;
        }

        /// <summary>
        /// Converts a single V6.6s entry to V3.0B with the same steps as the V6.6 converter,
        /// against the V6.6s namespace's types.
        /// </summary>
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V66sToV30B(DOV66s.Device.Address.CAbbr V66sData)
        {
            // New V3.0B target for the V6.6s entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.6s.
            CTransferByReflection.Transfer(V66sData, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // The V6.6s Delete maps to the V3.0B Delete.
            if (V66sData.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V66sData.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The certificate step is skipped when CertData is null.
            if (V66sData.SendConfiguration.AddressInfo.SmimeData == "Exist" && V66sData.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V66sData.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V66sData.Furigana;

            // 言語情報の取得
            V30Data.Language = V66sData.Language;

            // CommLine, Furigana and Language come from the V6.6s source by direct assignment.
            return V30Data;
        }


        /// V6.7用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V67ToV30B(DOV67.Device.Address.CAbbr V67Data)
        {
            // New V3.0B target for the V6.7 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.7.
            CTransferByReflection.Transfer(V67Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Only Delete is translated from the V6.7 enum.
            if (V67Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV67.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V67Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The marker comparison is case-sensitive.
            if (V67Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V67Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V67Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V67Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V67Data.Language;

            // The returned entry has the explicit overrides applied after the copy.
            return V30Data;
        }

        /// V6.11用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V611ToV30B(DOV611.Device.Address.CAbbr V611Data)
        {
            // New V3.0B target for the V6.11 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.11.
            CTransferByReflection.Transfer(V611Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V6.11 Delete becomes V3.0B Delete.
            if (V611Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV611.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V611Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Hex conversion runs only for a present certificate with the "Exist" marker.
            if (V611Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V611Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V611Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V611Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V611Data.Language;

            // Furigana and Language come from the V6.11 source.
            return V30Data;
        }

        /// V6.12用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V612ToV30B(DOV612.Device.Address.CAbbr V612Data)
        {
            // New V3.0B target for the V6.12 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.12.
            CTransferByReflection.Transfer(V612Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // The Delete state is carried across the two enum types.
            if (V612Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV612.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V612Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // A null AddressInfo on the V6.12 source makes this test throw NullReferenceException.
            if (V612Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V612Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V612Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V612Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V612Data.Language;

            // The result carries the V6.12 CommLine, certificate text, Furigana and Language.
            return V30Data;
        }

        /// V6.13用データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V613ToV30B(DOV613.Device.Address.CAbbr V613Data)
        {
            // New V3.0B target for the V6.13 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V6.13.
            CTransferByReflection.Transfer(V613Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V6.13 Delete maps to V3.0B Delete.
            if (V613Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V613Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The certificate step requires both the exact marker and non-null bytes.
            if (V613Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V613Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V613Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V613Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V613Data.Language;

            // The returned entry is the target after the copy and overrides.
            return V30Data;
        }

        /// V7.1データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V71ToV30B(DOV71.Device.Address.CAbbr V71Data)
        {
            // New V3.0B target for the V7.1 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V7.1, the last mode of this kind before the FieldToField
            // converters.
            CTransferByReflection.Transfer(V71Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V7.1 Delete becomes V3.0B Delete.
            if (V71Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV71.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V71Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // SmimeSetting is dereferenced only when the marker is "Exist".
            if (V71Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V71Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V71Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V71Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V71Data.Language;

            // Furigana and Language come from the V7.1 source.
            return V30Data;
        }


        /// V7.0データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V70ToV30B(DOV70.Device.Address.CAbbr V70Data)
        {
            // New V3.0B target for the V7.0 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V7.0.
            CTransferByReflection.Transfer(V70Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // Only the V7.0 Delete value is mapped.
            if (V70Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV70.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V70Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // A null CertData skips conversion even with a matching marker.
            if (V70Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V70Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V70Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V70Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V70Data.Language;

            // The result has the copied values with the explicit overrides on top.
            return V30Data;
        }

        /// V7.4データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V74ToV30B(DOV74.Device.Address.CAbbr V74Data)
        {
            // New V3.0B target for the V7.4 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // PropToField copy from V7.4.
            CTransferByReflection.Transfer(V74Data, ref V30Set, CTransferByReflection.CopyMethod.PropToField);

            // V7.4 Delete maps to V3.0B Delete.
            if (V74Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV74.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V74Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The certificate text is produced only for the exact "Exist" marker.
            if (V74Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V74Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V74Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V74Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V74Data.Language;

            // CommLine, Furigana and Language come from the V7.4 source.
            return V30Data;
        }

        /// V7.7データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V77ToV30B(DOV77.Device.Address.CAbbr V77Data)
        {
            // New V3.0B target for the V7.7 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // This converter uses FieldToField mode instead of PropToField, as do all the
            // converters after it in this class.
            CTransferByReflection.Transfer(V77Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // V7.7 Delete becomes V3.0B Delete. It is set after the copy, so the copy mode does
            // not affect this result.
            if (V77Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV77.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V77Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Certificate handling is unchanged by the switch in copy mode.
            if (V77Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V77Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V77Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V77Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V77Data.Language;

            // The explicit assignments fix CommLine, Furigana and Language whatever the
            // FieldToField copy did with them.
            return V30Data;
        }

        /// V7.9データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V79ToV30B(DOV79.Device.Address.CAbbr V79Data)
        {
            // New V3.0B target for the V7.9 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.9.
            CTransferByReflection.Transfer(V79Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // Only the V7.9 Delete value is translated.
            if (V79Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV79.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V79Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Hex conversion runs when the marker is "Exist" and bytes are present.
            if (V79Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V79Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V79Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V79Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V79Data.Language;

            // The returned entry carries the explicit overrides.
            return V30Data;
        }

        /// V7.11データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V711ToV30B(DOV711.Device.Address.CAbbr V711Data)
        {
            // New V3.0B target for the V7.11 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.11.
            CTransferByReflection.Transfer(V711Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // V7.11 Delete maps to V3.0B Delete.
            if (V711Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV711.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V711Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The source's SendConfiguration and AddressInfo must be non-null.
            if (V711Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V711Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V711Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V711Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V711Data.Language;

            // Furigana and Language come from the V7.11 source.
            return V30Data;
        }

        /// V7.16データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V716ToV30B(DOV716.Device.Address.CAbbr V716Data)
        {
            // New V3.0B target for the V7.16 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.16.
            CTransferByReflection.Transfer(V716Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // The Delete state is mapped across enum types after the copy.
            if (V716Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV716.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V716Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // A null certificate skips the conversion.
            if (V716Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V716Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V716Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V716Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V716Data.Language;

            // The result is the target instance with all overrides applied.
            return V30Data;
        }

        /// V7.19データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V719ToV30B(DOV719.Device.Address.CAbbr V719Data)
        {
            // New V3.0B target for the V7.19 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.19.
            CTransferByReflection.Transfer(V719Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // In the V7.19 enum the member is spelled DELETE; a source with that value yields the
            // V3.0B Delete.
            if (V719Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.DELETE)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V719Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The marker test is the same case-sensitive "Exist" check.
            if (V719Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V719Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                // The fully qualified name refers to the same CMessageUtility class the using
                // directive brings in.
                certificationData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.byteArrayToHexString(V719Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V719Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V719Data.Language;

            // CommLine, Furigana and Language come from the V7.19 source.
            return V30Data;
        }

        /// V7.22データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V722ToV30B(DOV722.Device.Address.CAbbr V722Data)
        {
            // New V3.0B target for the V7.22 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.22.
            CTransferByReflection.Transfer(V722Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // V7.22 Delete becomes V3.0B Delete.
            if (V722Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V722Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Certificate conversion requires the marker and non-null bytes.
            if (V722Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V722Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V722Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V722Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V722Data.Language;

            // The returned entry carries the explicit overrides.
            return V30Data;
        }

        /// V7.27データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V727ToV30B(DOV727.Device.Address.CAbbr V727Data)
        {
            // New V3.0B target for the V7.27 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.27.
            CTransferByReflection.Transfer(V727Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // Only Delete is translated from the V7.27 enum.
            if (V727Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V727Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // SmimeSetting is read only when the marker matches.
            if (V727Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V727Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V727Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V727Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V727Data.Language;

            // Furigana and Language come from the V7.27 source.
            return V30Data;
        }

        /// V7.34データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V734ToV30B(DOV734.Device.Address.CAbbr V734Data)
        {
            // New V3.0B target for the V7.34 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.34.
            CTransferByReflection.Transfer(V734Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // V7.34 Delete maps to V3.0B Delete.
            if (V734Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V734Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // A SmimeData other than exactly "Exist" leaves CertificationData to the copy.
            if (V734Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V734Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V734Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V734Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V734Data.Language;

            // The result has the copied values plus the explicit overrides.
            return V30Data;
        }

        /// V7.42データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V742ToV30B(DOV742.Device.Address.CAbbr V742Data)
        {
            // New V3.0B target for the V7.42 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.42.
            CTransferByReflection.Transfer(V742Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // The Delete state is carried over after the copy.
            if (V742Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV742.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V742Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Hex conversion for the V7.42 certificate when present.
            if (V742Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V742Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V742Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V742Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V742Data.Language;

            // CommLine, Furigana and Language come from the V7.42 source.
            return V30Data;
        }


        /// V7.45データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V745ToV30B(DOV745.Device.Address.CAbbr V745Data)
        {
            // New V3.0B target for the V7.45 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.45.
            CTransferByReflection.Transfer(V745Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // V7.45 Delete becomes V3.0B Delete.
            if (V745Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV745.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V745Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // The source's AddressInfo must be non-null for this test.
            if (V745Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V745Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V745Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V745Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V745Data.Language;

            // The returned entry carries the explicit overrides.
            return V30Data;
        }

        /// V7.51データ客体をV3.0Bへ変換
        /// データ客体
        /// V3.0B データ客体
        [CLSCompliant(false)]
        public static DOV3B.Device.Address.CAbbr V751ToV30B(DOV751.Device.Address.CAbbr V751Data)
        {
            // New V3.0B target for the V7.51 entry.
            DOV3B.Device.Address.CAbbr V30Data = new DataObjectV30B.Device.Address.CAbbr();
            object V30Set = V30Data;

            // FieldToField copy from V7.51.
            CTransferByReflection.Transfer(V751Data, ref V30Set, CTransferByReflection.CopyMethod.FieldToField);

            // Only the V7.51 Delete value is mapped.
            if (V751Data.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                V30Data.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Fax回線情報の取得
            V30Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine = V751Data.FaxConfiguration.FaxCommonMode.CommLine.CommLine;

            // Certificate text is written only for the "Exist" marker with non-null bytes.
            if (V751Data.SendConfiguration.AddressInfo.SmimeData == "Exist" && V751Data.SendConfiguration.AddressInfo.SmimeSetting.CertData != null)
            {
                string certificationData = string.Empty;
                certificationData = CMessageUtility.byteArrayToHexString(V751Data.SendConfiguration.AddressInfo.SmimeSetting.CertData);
                V30Data.SendConfiguration.AddressInfo.CertificationData = certificationData;
            }

            // フリガナ情報の取得
            V30Data.Furigana = V751Data.Furigana;

            // 言語情報の取得
            V30Data.Language = V751Data.Language;

            // The result holds the V7.51 CommLine, certificate text, Furigana and Language on top
            // of the reflection copy.
            return V30Data;
        }


    }
}
