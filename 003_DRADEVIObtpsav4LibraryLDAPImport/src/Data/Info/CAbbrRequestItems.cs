/*
 * Bundles the options for importing frequently used destinations: which send modes are requested
 * and whether values are filled in automatically. Copy returns a new instance, duplicating the
 * send mode options instead of sharing them.
 */
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info
{
    public class CAbbrRequestItems
    {
        #region 定義

        /// <summary>
        /// Starts with every send mode off, since each CSendModeOptions flag defaults to false.
        /// </summary>
        private CSendModeOptions mySendModeOptions = new CSendModeOptions();
        private bool myAutoChange = false;

        #endregion

        #region プロパティ

        /// <summary>
        /// 送信オプション
        /// </summary>
        public CSendModeOptions SendModeOptions
        {
            get
            {
                return mySendModeOptions;
            }
            set
            {
                mySendModeOptions = value;
            }
        }

        /// <summary>
        /// 自動的に入力する
        /// </summary>
        public bool AutoChange
        {
            get
            {
                return myAutoChange;
            }
            set
            {
                myAutoChange = value;
            }
        }

        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CAbbrRequestItems Copy()
        {
            // SendModeOptions must be non-null here, as its own Copy is called; AutoChange is a
            // plain bool and is copied by value.
            return new CAbbrRequestItems
            {
                SendModeOptions = this.SendModeOptions.Copy(),
                AutoChange = this.AutoChange
            };
        }

        #endregion
    }
}
