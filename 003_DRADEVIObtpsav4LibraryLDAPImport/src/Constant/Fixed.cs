namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant
{
    /// <summary>
    /// Public enums shared by the dialog and its callers. Members without explicit values number
    /// from 0 in the order declared.
    /// </summary>
    public class Fixed
    {
        #region 定数値,列挙
        /// <summary>
        /// レジストリの格納先
        /// </summary>
        public enum ERegistryHKEYPlace
        {
            /// <summary>
            /// カレントユーザー
            /// </summary>
            CURRENT_USER,
            /// <summary>
            /// ローカルマシン
            /// </summary>
            LOCAL_MACHINE
        }
        /// <summary>
        /// ダイアログ終了時のステータス
        /// </summary>
        public enum EStatus
        {
            /// <summary>
            /// 初期値
            ///</summary>
            NONE,
            /// <summary>
            /// OK
            ///</summary>
            OK,
            /// <summary>
            /// CANCEL
            /// </summary>
            CANCEL
        }
        /// <summary>
        /// インポート上限数設定 の項目
        /// </summary>
        public enum ELimit
        {
            /// <summary>
            /// リスト選択(初期値))（
            /// </summary>
            LIST_SELECT,
            /// <summary>
            /// 上限数に達した場合、最大連絡先数を表示
            /// </summary>
            LIMIT_YES,
            /// <summary>
            /// 上限数に達した場合、取り込んだだけを表示
            /// </summary>
            LIMIT_NO
        }
        /// <summary>
        /// 【上限数に達した場合、今回の一覧画面に表示する設定時】の項目
        /// </summary>
        public enum ELimitListSelect
        {
            /// <summary>
            /// 開始行番号（初期値））
            /// </summary>
            START_ROW,
            /// <summary>
            /// 選択行（最大値設定時）
            /// </summary>
            SELECT_ROW
        }
        /// <summary>
        /// 部門情報 の項目
        /// </summary>
        public enum ETrackKey
        {
            /// <summary>
            /// 管理名
            /// </summary>
            TrackName,
            /// <summary>
            /// パスワード情報
            /// </summary>
            TrackPassword,
            /// <summary>
            /// 情報部
            /// </summary>
            TrackInfo,
            /// <summary>
            /// 編集フラグ
            /// </summary>
            EditFlag,
            /// <summary>
            /// 情報部複合オブジェクト
            /// </summary>
            TrackInfoObject,
        }
        /// <summary>
        /// ログインユーザの情報 の項目
        /// </summary>
        public enum EUserKey
        {
            /// <summary>
            /// ユーザ名
            /// </summary>
            UserName,
            /// <summary>
            /// パスワード
            /// </summary>
            Password,
            /// <summary>
            /// アドレス名
            /// </summary>
            Address,
            /// <summary>
            /// 部門追跡
            /// </summary>
            TrackName,
            /// <summary>
            /// 編集フラグ
            /// </summary>
            EditFlag,
            /// <summary>
            /// 情報部複合オブジェクト
            /// </summary>
            UserInfoObject,
        }
        /// <summary>
        /// よく使う宛先 の項目
        /// </summary>
        public enum EAbbrKey
        {
            /// <summary>
            /// 送信宛先方法
            /// </summary>
            SendMode,
            /// <summary>
            /// 宛先番号
            /// </summary>
            AbbrNo,
            /// <summary>
            /// 宛先名称
            /// </summary>
            AbbrName,
            /// <summary>
            /// Email送信宛先情報
            /// </summary>
            EmailToInfo,
            /// <summary>
            /// Fax送信宛先情報
            /// </summary>
            FaxPhoneNumber,
            /// <summary>
            /// InternetFax送信宛先情報
            /// </summary>
            IFaxToInfo,
            /// <summary>
            /// SMB送信先ホスト名
            /// </summary>
            SmbHost,
            /// <summary>
            /// SMB送信先保存フォルダ情報
            /// </summary>
            SmbFolder,
            /// <summary>
            /// SMB送信先アクセス用ユーザ名
            /// </summary>
            SmbUser,
            /// <summary>
            /// SMB送信先アクセス用ユーザパスワード
            /// </summary>
            SmbPassword,
            /// <summary>
            /// FTP送信先ホスト名
            /// </summary>
            FtpAddress,
            /// <summary>
            /// FTP送信先保存フォルダ情報
            /// </summary>
            FtpFolder,
            /// <summary>
            /// FTP送信先サーバにアクセスするユーザ名
            /// </summary>
            FtpUser,
            /// <summary>
            /// FTP送信先アクセス用ユーザパスワード
            /// </summary>
            FtpPassword,
            /// <summary>
            /// IP-Fax送信先
            /// </summary>
            IPAddressFaxHost,
            /// <summary>
            /// SIP-Fax送信先
            /// </summary>
            SipFaxPhoneNumber,
            /// <summary>
            /// WebDAV送信先ホスト名
            /// </summary>
            WebDavAddress,
            /// <summary>
            /// WebDAV送信先保存フォルダ情報
            /// </summary>
            WebDavFolder,
            /// <summary>
            /// WebDav送信先サーバにアクセスするユーザ名
            /// </summary>
            WebDavUser,
            /// <summary>
            /// WebDav送信先アクセス用ユーザパスワード
            /// </summary>
            WebDavPassword,
            /// <summary>
            /// 編集フラグ
            /// </summary>
            EditFlag,
            /// <summary>
            ///検索キー
            /// </summary>
            SerchKey,
            /// <summary>
            /// 情報部の複合オブジェクト
            /// </summary>
            AbbrInfoObject,
            /// <summary>
            /// 証明書データ
            /// </summary>
            CertData,
            /// <summary>
            /// 証明書データのサイズ。-1の時は指定あり
            /// </summary>
            CertSize,
            /// <summary>
            /// 証明書データの送信方法。0:指定なし、1:メールアドレスを指定
            /// </summary>
            CertAddressType,
        }
        /// <summary>
        /// インポートする宛先タイプの選択肢
        /// </summary>
        public enum EImportItem
        {
            /// <summary>よく使う宛先</summary>
            ABBR,
            /// <summary>部門情報</summary>
            TRACK,
            /// <summary>ユーザ情報</summary>
            USER,
        }
        
        /// <summary>
        /// デバイスの送信方法を定義
        /// </summary>
        public enum ESendMode
        {
            /// <summary>
            /// メールサーバ
            /// </summary>
            Email,
            /// <summary>
            ///  FTPサーバ
            /// </summary>
            Ftp,
            /// <summary>
            /// Windows共有フォルダ
            /// </summary>
            Smb,
            /// <summary>
            /// Fax
            /// </summary>
            Fax,
            /// <summary>
            /// BOX
            /// </summary>
            Box,
            /// <summary>
            /// インターネットFax
            /// </summary>
            Ifax,
            /// <summary>
            /// よく使う送信先(アドレス帳)
            /// </summary>
            Abbr,
            /// <summary>
            /// よく使う送信先(グループ)
            /// </summary>
            GroupAbbr,
            /// <summary>
            /// ユニバーサル送信
            /// </summary>
            UniversalSend,
            /// <summary>
            /// 送信先なし
            /// </summary>
            None,
            /// <summary>
            /// 未登録
            /// </summary>
            NotRegistered,
            /// <summary>
            /// ボックス本体
            /// </summary>
            BoxBody,
            /// <summary>
            /// Fieryボックス本体
            /// </summary>
            BoxFiery,
            /// <summary>
            /// SipFax
            /// </summary>
            SipFax,
            /// <summary>
            /// IP-Fax
            /// </summary>
            IPAddressFax,
            /// <summary>
            /// WebDAV
            /// </summary>
            WebDav
        }
        /// <summary>
        /// 編集情報
        /// </summary>
        public enum EEditFlag
        {
            /// <summary>
            /// 更新
            /// </summary>
            Modified,
            /// <summary>
            /// 新規に追加された情報かどうか
            /// </summary>
            Appended,
            /// <summary>
            /// 削除する対象かどうか
            /// </summary>
            Deleted,
            /// <summary>
            /// デバイスに登録
            /// </summary>
            Registered,
            /// <summary>
            /// デバイスに登録していない
            /// </summary>
            NotRegistered,
            /// <summary>
            /// エラー
            /// </summary>
            OnError,
            /// <summary>
            /// 重複エラー
            /// </summary>
            OnErrorDuplicate,
        }
        /// <summary>
        /// ユーザ認証を行うかどうか
        /// </summary>
        public enum EAuthType
        {
            /// <summary>
            /// ログイン未実施
            /// </summary>
            None,
            /// <summary>
            /// ログイン画面　システム管理者へログイン
            /// </summary>
            Device,
            /// <summary>
            /// ローカルユーザ認証
            /// </summary>
            Server,
        }
        /// <summary>
        /// 部門管理の方法
        /// </summary>
        public enum ETrackType
        {
            /// <summary>
            /// ログイン未実施
            /// </summary>
            None,
            /// <summary>
            /// ログイン画面　パスワード付き部門管理
            /// </summary>
            AccountPassword,
            /// <summary>
            /// ログイン画面　認証付き部門管理
            /// </summary>
            OnWithUserAuthentication,
            /// <summary>
            /// ログイン画面　パスワード認証
            /// </summary>
            Password,
        }

        #endregion
    }
}
