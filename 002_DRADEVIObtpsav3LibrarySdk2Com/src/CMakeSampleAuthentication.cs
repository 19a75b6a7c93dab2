/*
 * Creates sample user authentication data for bulk distribution: one device-authentication
 * setting, plus per-user and per-tracking entries numbered from a zero-based index. The per-entry
 * builders apply defaults first. They then set the number and a padded name, enable colour and
 * monochrome printing and colour sending, and flag the entry as new.
 */
using System;
using System.Resources;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// 一括配信用認証情報サンプルクラスです。
    /// </summary>
    public class CMakeSampleAuthentication
    {
        /// <summary>
        /// 認証設定情報を作成します。
        /// </summary>
        /// <returns>認証設定情報クラス</returns>
        public static CAuthSetting GetAuthSetting()
        {
            // There is no SetDefault call here, and the edit flag is NoChange rather than New,
            // unlike the per-user and per-track builders.
            var setting = new CAuthSetting();

            //認証形式
            setting.AuthMode.AuthType = "Device";
            //トラッキング情報
            setting.TrackMode.TrackType = "OnWithUserAuthentication";
            //管理者認証の代理先ユーザ名
            setting.AuthMode.AssignedAuthUser = "500";
            //編集フラグ
            setting.EditFlag = CEnumDefine.EEditFlag.NoChange;

            return setting;
        }
        /// <summary>
        /// ユーザ情報を作成します。
        /// </summary>
        /// <param name="index">認証番号に付与する連番</param>
        /// <returns>ユーザ情報クラス</returns>
        public static CUserInfo GetUserInfo(int index)
        {
            var user = new CUserInfo();

            // With index 4, the code below yields authentication number 5, user name user_0005 and
            // a completion notice address To_0005 at the sample domain.
            user.SetDefault();

            //認証番号
            user.AuthUserSetting.AuthNo = System.Convert.ToString(index + 1);
            //ユーザ名
            user.AuthUserSetting.UserName = string.Format("user_{0}", (index + 1).ToString("D4"));
            //完了通知送信先
            user.AuthUserSetting.Address = string.Format("To_{0}@abc.com", (index + 1).ToString("D4"));
            //プリント機能（カラー）
            user.AuthUserSetting.ColorPrint.IsPrint = true;
            //プリント機能（モノクロ）
            user.AuthUserSetting.BwPrint.IsPrint = true;
            //送信機能（カラー）
            user.AuthUserSetting.ColorSend.IsSend = true;
            //編集フラグ
            user.EditFlag = CEnumDefine.EEditFlag.New;

            return user;
        }
        /// <summary>
        /// トラック情報を作成します。
        /// </summary>
        /// <param name="index">認証番号に付与する連番</param>
        /// <returns>トラック情報クラス</returns>
        public static CTrackInfo GetTrackInfo(int index)
        {
            var track = new CTrackInfo();

            track.SetDefault();

            //トラックID
            track.TrackSetting.TrackID = System.Convert.ToString(index + 1);
            //トラック名
            track.TrackSetting.TrackName = string.Format("tr1_{0}", (index + 1).ToString("D4"));
            //プリント機能（カラー）
            track.TrackSetting.ColorPrint.IsPrint = true;
            //プリント機能（モノクロ）
            track.TrackSetting.BwPrint.IsPrint = true;
            //送信機能（カラー）
            track.TrackSetting.ColorSend.IsSend = true;
            //編集フラグ（新規追加）
            track.EditFlag = CEnumDefine.EEditFlag.New;

            // The track type is assigned after the edit flag; for index 4 this entry has ID 5 and
            // name tr1_0005.
            track.TrackSetting.TrackType = "Private";

            return track;
        }
    }
}
