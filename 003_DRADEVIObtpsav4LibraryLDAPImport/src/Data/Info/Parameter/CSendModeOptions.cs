/*
 * Three separate on/off flags for the send modes requested when importing frequently used
 * destinations: Email, Fax and IFax. All start false, and Copy returns an instance with the same
 * three values.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// Any combination of the flags, including none or all three, can be set; nothing here makes
    /// them exclusive.
    /// </summary>
    public class CSendModeOptions
    {
        #region 定義
        /// <summary>
        /// Eメール
        /// </summary>
        private bool myEmail = false;
        /// <summary>
        /// よく使う送信先
        /// </summary>
        private bool myFax = false;
        /// <summary>
        /// ユニバーサル送信
        /// </summary>
        private bool myIFax = false;

        #endregion

        #region プロパティ

        /// <summary>
        /// Eメール
        /// </summary>
        public bool Email
        {
            get
            {
                return myEmail;
            }
            set
            {
                myEmail = value;
            }
        }

        /// <summary>
        /// よく使う送信先
        /// </summary>
        public bool Fax
        {
            get
            {
                return myFax;
            }
            set
            {
                myFax = value;
            }
        }

        /// <summary>
        /// ユニバーサル送信
        /// </summary>
        public bool IFax
        {
            get
            {
                return myIFax;
            }
            set
            {
                myIFax = value;
            }
        }
        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CSendModeOptions Copy()
        {
            // Every member is a bool, so this copy shares nothing with its source and later
            // changes to either stay separate.
            return new CSendModeOptions
            {
                Email = this.Email,
                Fax = this.Fax,
                IFax = this.IFax
            };
        }
        #endregion
    }
}
