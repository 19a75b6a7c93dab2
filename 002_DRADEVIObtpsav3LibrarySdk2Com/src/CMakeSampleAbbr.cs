/*
 * Builds sample address book entries for bulk setting: a personal e-mail address, a scan group and
 * a one-touch key, each numbered from a zero-based index. Every method starts from the entity's
 * defaults, then fills in the number and a name padded to four digits. It also marks the entry
 * with the New edit flag.
 */
using System;
using System.Resources;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// 一括設定用アドレス帳情報サンプルクラスです。
    /// </summary>
    public class CMakeSampleAbbr
    {
        /// <summary>
        /// 個人アドレス情報を作成します。
        /// </summary>
        /// <param name="index">アドレス番号に付与する連番</param>
        /// <returns>個人アドレス情報クラス</returns>
        public static CAbbr GetAbbr(int index)
        {
            var abbr = new CAbbr();

            // Defaults are applied first so the assignments below overwrite them rather than the
            // other way round.
            abbr.SetDefault(true);

            //アドレス番号
            abbr.AbbrNo = System.Convert.ToString(index + 1);
            //登録名
            abbr.Name = string.Format("Mail_{0}", (index + 1).ToString("D4"));
            //宛先
            abbr.SendConfiguration.AddressInfo.SendMode = "Email";
            // The index is shifted by one and zero-padded, so index 0 gives entry number 1, name
            // Mail_0001 and a matching To_0001 address. From index 9999 on, the number simply
            // grows beyond four digits.
            abbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = string.Format("To_{0}@abc.com", (index + 1).ToString("D4"));
            //検索キー
            abbr.SearchKey = "Other";

            //よく使用する宛先
            abbr.WellUse = "true";
            //編集フラグ
            abbr.EditFlag = CEnumDefine.EEditFlag.New;

            //以下はIPFaxのT38を選択時など、必要なプロパティの設定を行います。
            abbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting = "LineNotUsed";
            abbr.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod = "DirectMethod";
            abbr.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode = "TCP";

            return abbr;
        }
        /// <summary>
        /// グループ宛先情報を作成します。
        /// </summary>
        /// <param name="index">アドレス番号に付与する連番</param>
        /// <returns>グループ宛先情報クラス</returns>
        public static CGroupAbbr GetGroupAbbr(int index)
        {
            var group = new CGroupAbbr();

            group.SetDefault(true);

            //アドレス番号
            group.GroupAbbrNo = System.Convert.ToString(index + 1);
            //グループの利用アプリケーション
            group.SendGroup = "Scan";
            //グループ名
            group.Name = string.Format("Mail_{0}", (index + 1).ToString("D4"));
            //グループに登録されているアドレス一覧（宛先番号）
            group.AbbrNoList.Add("1");
            // The member list holds address numbers 1 and 2 whatever the index, so every group
            // built here refers to the entries GetAbbr creates for indexes 0 and 1.
            group.AbbrNoList.Add("2");
            //編集フラグ
            group.EditFlag = CEnumDefine.EEditFlag.New;

            return group;
        }
        /// <summary>
        /// ワンタッチ情報を作成します。
        /// </summary>
        /// <param name="index">アドレス番号に付与する連番</param>
        /// <returns>ワンタッチ情報クラス</returns>
        public static CProgramKey GetProgramKey(int index)
        {
            var program = new CProgramKey();

            // Unlike the other two builders, this one passes false to SetDefault.
            program.SetDefault(false);

            //登録アプリケーション
            program.SendConfiguration.SendGroup = "Scan";
            //たたき先
            program.SendConfiguration.AddressInfo.SendMode = "Email";
            //アドレス番号
            program.KeyNo = System.Convert.ToString(index + 1);
            //名称
            program.Name = string.Format("Mail_{0}", (index + 1).ToString("D4"));
            //画面に表示する宛先情報
            program.SendConfiguration.AddressInfo.EmailMode.ToInfo = string.Format("To_{0}@abc.com", (index + 1).ToString("D4"));
            //編集フラグ
            program.EditFlag = CEnumDefine.EEditFlag.New;

            return program;
        }
    }
}
