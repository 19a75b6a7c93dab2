/*
 * Holds the options for importing department records: whether password restriction applies and the
 * list of info keys to request. Copy produces a new instance with its own key list.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info
{
    public class CTrackRequestItems
    {
        #region 定義

        private bool myTrackTypePassword = false;
        /// <summary>
        /// Starts empty and untyped, so any object can be added as a key.
        /// </summary>
        private System.Collections.ArrayList myKeyList = new System.Collections.ArrayList();

        #endregion

        #region プロパティ

        /// <summary>
        /// パスワード制限
        /// </summary>
        public bool TrackTypePassword
        {
            get
            {
                return myTrackTypePassword;
            }
            set
            {
                myTrackTypePassword = value;
            }
        }

        /// <summary>
        /// 情報部のキー一覧
        /// </summary>
        public System.Collections.ArrayList KeyList
        {
            get
            {
                return myKeyList;
            }
            set
            {
                myKeyList = value;
            }
        }
        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CTrackRequestItems Copy()
        {
            // ArrayList.Clone makes a shallow copy: adding or removing keys on the copy leaves the
            // source list alone, but both hold the same key objects.
            return new CTrackRequestItems
            {
                myTrackTypePassword = this.TrackTypePassword,
                KeyList = (System.Collections.ArrayList)this.KeyList.Clone(),
            };
        }

        #endregion
    }
}
