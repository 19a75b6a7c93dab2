namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// Groups the dialog's working settings: the import limit and start row options, the send mode
    /// on the receive tab, and the sub-settings for users, passwords and searches.
    /// </summary>
    class CSettingData
    {
        #region セッター・ゲッター

        /// <summary>
        /// インポート上限数設定
        /// </summary>
        private bool myImportLimitSetting;

        /// <summary>
        /// 取込開始位置
        /// Starts as true (START_ROW, ELimitListSelect's initial value), so a flow that skips the
        /// limit screen adds from the first free entry.
        /// </summary>
        private bool myImportStartRow = true;

        /// <summary>
        /// よく使う宛先 受信タブ 送信モード
        /// </summary>
        private Constant.FFixed.EAbbrSendMode myAbbrSendModeSelected;

        /// <summary>
        /// ユーザー・パスワード情報 設定
        /// </summary>
        private CUserPasswordTrackSetting myUserPasswordTrackSetting = new CUserPasswordTrackSetting();

        /// <summary>
        /// よく使う宛先・ユーザー情報 取り込み情報
        /// </summary>
        private CSearchAbbrUser mySearchAbbrUser = new CSearchAbbrUser();

        /// <summary>
        /// 部門情報 取り込み情報
        /// </summary>
        private CSearchTrack mySearchTrack = new CSearchTrack();

        /// <summary>
        /// インポート上限数設定
        /// </summary>
        internal bool ImportLimitSetting
        {
            get { return myImportLimitSetting; }
            set { myImportLimitSetting = value; }
        }

        /// <summary>
        /// 取込開始位置
        /// </summary>
        internal bool ImportStartRow
        {
            get { return myImportStartRow; }
            set { myImportStartRow = value; }
        }

        /// <summary>
        /// よく使う宛先 受信タブ 送信モード
        /// </summary>
        internal Constant.FFixed.EAbbrSendMode AbbrSendModeSelected
        {
            // This defaults to EMAIL, the enum's member with value 0.
            get { return myAbbrSendModeSelected; }
            set { myAbbrSendModeSelected = value; }
        }

        /// <summary>
        /// ユーザー・パスワード情報 設定
        /// </summary>
        internal CUserPasswordTrackSetting UserPasswordTrackSetting
        {
            get { return myUserPasswordTrackSetting; }
            set { myUserPasswordTrackSetting = value; }
        }

        /// <summary>
        /// よく使う宛先・ユーザー情報 取り込み情報
        /// </summary>
        internal CSearchAbbrUser SearchAbbrUser
        {
            get { return mySearchAbbrUser; }
            set { mySearchAbbrUser = value; }
        }

        /// <summary>
        /// 部門情報 取り込み情報
        /// </summary>
        internal CSearchTrack SearchTrack
        {
            get { return mySearchTrack; }
            set { mySearchTrack = value; }
        }
        #endregion
    }
}
