/*
 * Holds the options for filling in user passwords and departments from LDAP: whether a password is
 * used and whether it comes from an attribute or fixed text, and whether a department is used and
 * taken from an OU or an attribute. setDefault restores the initial choices unless Edit is set.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// Before setDefault runs, every flag is false and every string null, so no password or
    /// department route is selected.
    /// </summary>
    class CUserPasswordTrackSetting
    {
        #region 定義

        /// <summary>
        /// 編集するか
        /// </summary>
        private bool myEdit;

        /// <summary>
        /// パスワード情報を利用する
        /// </summary>
        private bool myPassword;

        /// <summary>
        /// パスワード情報を属性名にする
        /// </summary>
        private bool myPasswordToAttribute;

        /// <summary>
        /// パスワード情報を属性名にする 属性値
        /// </summary>
        private string myPasswordToAttributeValue;

        /// <summary>
        /// パスワード情報を文字列にする
        /// </summary>
        private bool myPasswordToText;

        /// <summary>
        /// パスワード情報に文字を入力する
        /// </summary>
        private string myPasswordToTextValue;

        /// <summary>
        /// ユーザ情報・部門管理情報を利用する
        /// </summary>
        private bool myTrack;

        /// <summary>
        /// 管理名抽出する値をOUにする
        /// </summary>
        private bool myTrackToOU;

        /// <summary>
        /// 管理名抽出する値を属性にする
        /// </summary>
        private bool myTrackToAttribute;

        /// <summary>
        /// 管理名抽出する値を属性にする 属性値
        /// </summary>
        private string myTrackToAttributeValue;

        #endregion

        #region プロパティ

        /// <summary>
        /// 編集するか
        /// </summary>
        internal bool Edit
        {
            // When true, setDefault returns without changing anything; setDefault never sets it
            // itself.
            get { return myEdit; }
            set { myEdit = value; }
        }

        /// <summary>
        /// パスワード情報を利用する
        /// </summary>
        internal bool Password
        {
            get { return myPassword; }
            set { myPassword = value; }
        }

        /// <summary>
        /// パスワード情報を属性名にする
        /// </summary>
        internal bool PasswordToAttribute
        {
            // PasswordToAttribute and PasswordToText are a pair of alternatives; the default
            // leaves the attribute route on.
            get { return myPasswordToAttribute; }
            set { myPasswordToAttribute = value; }
        }

        /// <summary>
        /// パスワード情報を属性名にする 属性値
        /// </summary>
        internal string PasswordToAttributeValue
        {
            get { return myPasswordToAttributeValue; }
            set { myPasswordToAttributeValue = value; }
        }

        /// <summary>
        /// パスワード情報を文字列にする
        /// </summary>
        internal bool PasswordToText
        {
            get { return myPasswordToText; }
            set { myPasswordToText = value; }
        }

        /// <summary>
        /// パスワード情報に文字を入力する 属性値
        /// </summary>
        internal string PasswordToTextValue
        {
            get { return myPasswordToTextValue; }
            set { myPasswordToTextValue = value; }
        }

        /// <summary>
        /// ユーザ情報・部門管理情報を利用する
        /// </summary>
        internal bool Track
        {
            // Track switches department use on or off; TrackToOU and TrackToAttribute then choose
            // the source.
            get { return myTrack; }
            set { myTrack = value; }
        }

        /// <summary>
        /// 管理名抽出する値をOUにする
        /// </summary>
        internal bool TrackToOU
        {
            get { return myTrackToOU; }
            set { myTrackToOU = value; }
        }

        /// <summary>
        /// 管理名抽出する値を属性にする
        /// </summary>
        internal bool TrackToAttribute
        {
            get { return myTrackToAttribute; }
            set { myTrackToAttribute = value; }
        }

        /// <summary>
        /// 管理名抽出する値を属性にする 属性値
        /// </summary>
        internal string TrackToAttributeValue
        {
            get { return myTrackToAttributeValue; }
            set { myTrackToAttributeValue = value; }
        }

        #endregion

        #region 内部処理

        /// <summary>
        /// デフォルト値を適用する
        /// </summary>
        internal void setDefault()
        {
            // Options are overwritten only while Edit is false, so values entered with Edit set
            // survive any later call.
            if (!this.Edit)
            {
                // Password use starts off, yet its route and attribute name are preset, so turning
                // it on needs no further choice.
                this.Password = false;
                this.PasswordToAttribute = true;
                this.PasswordToAttributeValue = "CN";
                this.PasswordToText = false;
                // Fixed text defaults to an empty string, not null, so after a reset readers see a
                // non-null value.
                this.PasswordToTextValue = "";
                // Department use starts off, with the OU route chosen over the attribute route.
                this.Track = false;
                this.TrackToOU = true;
                this.TrackToAttribute = false;
                // Preset attribute name for the department attribute route; its casing differs
                // from the password attribute default, and both are kept exactly as written.
                this.TrackToAttributeValue = "Ou";
            }
        }

        #endregion
    }
}
