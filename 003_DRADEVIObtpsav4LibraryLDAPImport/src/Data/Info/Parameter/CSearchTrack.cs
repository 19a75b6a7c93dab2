/*
 * Holds the options for importing department records from LDAP: whether the department name comes
 * from an OU or a named attribute, whether a password is set and whether it is the same as the
 * department value or fixed text, plus the import data array. setDefault resets these to their
 * initial choices unless Edit is set.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// Before setDefault runs, every flag is false, Directories is 0 and the strings and array are
    /// null.
    /// </summary>
    public class CSearchTrack
    {
        #region 定義

        /// <summary>
        /// 編集するか
        /// </summary>
        private bool myEdit;

        /// <summary>
        /// 検索開始番号
        /// </summary>
        private int myDirectories;

        /// <summary>
        /// 管理名抽出する値をOUにする
        /// </summary>
        private bool myTrackToOU;

        /// <summary>
        /// 管理名抽出する値を属性にする
        /// </summary>
        private bool myTrackToAttribute;

        /// <summary>
        /// 管理名抽出する値の属性名
        /// </summary>
        private string myTrackToAttributeValue;

        /// <summary>
        /// パスワード情報部の有無
        /// </summary>
        private bool myPassword;

        /// <summary>
        /// パスワード情報 管理番号と同じ
        /// </summary>
        private bool myPasswordToSame;

        /// <summary>
        /// パスワード情報に文字を入力する
        /// </summary>
        private bool myPasswordToText;

        /// <summary>
        /// パスワード情報 文字の値
        /// </summary>
        private string myPasswordToTextValue;

        /// <summary>
        /// インポート部取得データ
        /// </summary>
        private string[,] myImportArrayData;

        #endregion

        #region プロパティ

        /// <summary>
        /// 編集するか
        /// </summary>
        internal bool Edit
        {
            // Edit is the only guard in setDefault: while it is true, a call changes nothing.
            get { return myEdit; }
            set { myEdit = value; }
        }

        /// <summary>
        /// 検索開始番号
        /// </summary>
        internal int Directories
        {
            // setDefault does not touch Directories, so it keeps its value across resets.
            get { return myDirectories; }
            set { myDirectories = value; }
        }

        /// <summary>
        /// 管理名抽出する値をOUにする
        /// </summary>
        internal bool TrackToOU
        {
            // TrackToOU and TrackToAttribute act as a pair of choices; setDefault leaves exactly
            // one of them, TrackToOU, true.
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
        /// 管理名抽出する値の属性名
        /// </summary>
        internal string TrackToAttributeValue
        {
            get { return myTrackToAttributeValue; }
            set { myTrackToAttributeValue = value; }
        }

        /// <summary>
        /// パスワード情報部の有無
        /// </summary>
        internal bool Password
        {
            get { return myPassword; }
            set { myPassword = value; }
        }

        /// <summary>
        /// パスワード情報 管理番号と同じ
        /// </summary>
        internal bool PasswordToSame
        {
            get { return myPasswordToSame; }
            set { myPasswordToSame = value; }
        }

        /// <summary>
        /// パスワード情報に文字を入力する
        /// </summary>
        internal bool PasswordToText
        {
            get { return myPasswordToText; }
            set { myPasswordToText = value; }
        }

        /// <summary>
        /// パスワード情報 文字の値
        /// </summary>
        internal string PasswordToTextValue
        {
            get { return myPasswordToTextValue; }
            set { myPasswordToTextValue = value; }
        }

        /// <summary>
        /// インポート部取得データ
        /// </summary>
        internal string[,] ImportArrayData
        {
            get { return myImportArrayData; }
            set { myImportArrayData = value; }
        }

        #endregion

        #region 内部処理

        /// <summary>
        /// デフォルト値を適用する
        /// </summary>
        internal void setDefault()
        {
            // With Edit false each option is overwritten; with Edit true existing choices stay as
            // they are, and Edit itself is never changed here.
            if (!this.Edit)
            {
                this.TrackToOU = true;
                this.TrackToAttribute = false;
                // The attribute name is filled in even though the attribute route is off, so
                // switching to it later starts from this name.
                this.TrackToAttributeValue = "department";
                this.Password = false;
                // The default password choice is the same-value route rather than fixed text, with
                // the Password flag itself off.
                this.PasswordToSame = true;
                this.PasswordToText = false;
                this.PasswordToTextValue = "";
                // Clearing the import array means data fetched under the earlier options is not
                // kept after a reset.
                this.ImportArrayData = null;
            }
        }

        #endregion
    }
}
