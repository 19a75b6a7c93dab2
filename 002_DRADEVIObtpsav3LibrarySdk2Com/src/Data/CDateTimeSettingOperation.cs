using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data
{
    /// <summary>
    ///     日時設定オペレーション
    /// </summary>
    public class CDateTimeSettingOperation
    {
        /// <summary>
        /// サマータイム設定フラグ
        /// </summary>
        public Boolean SetSummerTime;

        /// <summary>
        /// NTPサーバートェイ
        /// </summary>
        public string ServerAddress;

        /// <summary>
        /// NTPサーバートェイポートナンバー
        /// </summary>
        public string PortNumber;
        /// <summary>
        /// 手動時の日時.
        /// </summary>
        public DateTime DateTimeforManual;

        /// <summary>
        /// サマータイム設定(CS252)サマータイム.
        /// </summary>
        public bool SwitchForSummertime;

        /// <summary>
        /// サマータイム設定(CS252)一時間経つ.
        /// </summary>
        public int anHourSummertime = 60;


        /// <summary>
        /// サマータイム設定(CS252)サマータイム詳細
        /// </summary>
        public CSummerTimeSetting SummerTimeDetailSetting = new CSummerTimeSetting();

        /// <summary>
        /// 動作に従って変更
        /// </summary>
        public bool chekedGmt;
        /// <summary>
        /// Empty until set.
        /// </summary>
        public string DateTimeGmt ="";

        /// <summary>
        /// オペレーション列挙型
        /// </summary>
        public enum DateTimeSettingOperationEnum
        {
            ToPc = 0,
            SetNtp = 1,
            Manual = 2,
            SummerTime = 3,
            Gmt=4,
            /// <summary>
            /// None is the default, so nothing applies until Operation is set.
            /// </summary>
            None=5,
        }

        /// <summary>
        /// オペレーション
        /// </summary>
        public DateTimeSettingOperationEnum Operation = DateTimeSettingOperationEnum.None;

    }
}
