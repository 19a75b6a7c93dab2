/*
 * Settings shared across the library's dialogs: the owner form, message box title, help path, a
 * Japanese-text flag, and where in the registry settings are kept. Callers fill it in before use,
 * and Copy returns a new instance with the same values, the form being shared by reference.
 */
using System.Windows.Forms;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// Until set, the strings are null, IsJapan is false and RegistryHKEYPlace is CURRENT_USER, the
    /// first member of its enum.
    /// </summary>
    public class CCommonSetting
    {
        #region 定義

        /// <summary>
        /// 親フォーム
        /// </summary>
        private System.Windows.Forms.Form myParentForm;

        /// <summary>
        /// メッセージボックスのタイトル
        /// </summary>
        private string myMessageBoxTitle;

        /// <summary>
        /// ヘルプパス
        /// </summary>
        private string myHelpPath;

        /// <summary>
        /// 和文か
        /// </summary>
        private bool myIsJapan;

        /// <summary>
        /// レジストリの格納先
        /// </summary>
        private Constant.Fixed.ERegistryHKEYPlace myRegistryHKEYPlace;

        /// <summary>
        /// レジストリのパス
        /// </summary>
        private string myRegistryPath;

        #endregion

        #region プロパティ

        /// <summary>
        /// 親フォーム
        /// <para>必ず設定してください</para>
        /// </summary>
        public System.Windows.Forms.Form ParentForm
        {
            // The value is stored as given; nothing here checks it for null.
            get { return myParentForm; }
            set { myParentForm = value; }
        }

        /// <summary>
        /// メッセージボックスのタイトル
        /// </summary>
        public string MessageBoxTitle
        {
            get { return myMessageBoxTitle; }
            set { myMessageBoxTitle = value; }
        }

        /// <summary>
        /// ヘルプパス
        /// </summary>
        public string HelpPath
        {
            get { return myHelpPath; }
            set { myHelpPath = value; }
        }

        /// <summary>
        /// 和文か
        /// </summary>
        public bool IsJapan
        {
            get { return myIsJapan; }
            set { myIsJapan = value; }
        }

        /// <summary>
        /// レジストリの格納先
        /// </summary>
        public Constant.Fixed.ERegistryHKEYPlace RegistryHKEYPlace
        {
            // Paired with RegistryPath to locate stored settings; the enum offers the current user
            // and local machine hives.
            get { return myRegistryHKEYPlace; }
            set { myRegistryHKEYPlace = value; }
        }

        /// <summary>
        /// レジストリのパス
        /// </summary>
        public string RegistryPath
        {
            get { return myRegistryPath; }
            set { myRegistryPath = value; }
        }

        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CCommonSetting Copy()
        {
            // The Form is a reference type, so the copy points at the same window; strings are
            // immutable and the rest are values, so sharing them cannot carry changes between
            // instances.
            return new CCommonSetting
            {
                ParentForm = this.ParentForm,
                MessageBoxTitle = this.MessageBoxTitle,
                HelpPath = this.HelpPath,
                IsJapan = this.IsJapan,
                RegistryHKEYPlace = this.RegistryHKEYPlace,
                RegistryPath = this.RegistryPath,
            };
        }

        #endregion
    }
}
