/*
 * Holds the options for importing user records: whether server user authentication is on, whether
 * department management with authentication is on, and the list of info keys to request. Both
 * flags start false and the key list starts empty.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info
{
    public class CUserRequestItems
    {
        #region 定義

        private bool myAuthTypeServer = false;

        private bool myTrackOnWith = false;

        /// <summary>
        /// Any object can be added, so readers cast each element to the type they expect.
        /// </summary>
        private System.Collections.ArrayList myKeyList = new System.Collections.ArrayList();
        #endregion

        #region プロパティ

        /// <summary>
        /// サーバユーザ認証
        /// </summary>
        public bool AuthTypeServer
        {
            get
            {
                return myAuthTypeServer;
            }
            set
            {
                myAuthTypeServer = value;
            }
        }

        /// <summary>
        /// 認証付き部門管理
        /// </summary>
        public bool TrackOnWith
        {
            get
            {
                return myTrackOnWith;
            }
            set
            {
                myTrackOnWith = value;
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
        internal CUserRequestItems Copy()
        {
            // The two flags are copied by value and the key list by ArrayList.Clone, so the copy's
            // list can change membership on its own though its elements are the same objects.
            return new CUserRequestItems
            {
                AuthTypeServer = this.AuthTypeServer,
                TrackOnWith = this.TrackOnWith,
                KeyList = (System.Collections.ArrayList)this.KeyList.Clone(),
            };
        }

        #endregion
    }
}
