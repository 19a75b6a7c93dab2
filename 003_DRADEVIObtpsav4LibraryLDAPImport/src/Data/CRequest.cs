/*
 * Bundles the parts of an LDAP import request: the common settings, the import limit, which item
 * type to import, the request items for address book, department and user creation, and a table of
 * SSL X509 certificates keyed by a unique key. Copy builds a new request from these parts. Some
 * parts are duplicated and one is shared, so a maintainer must know which changes to a copy reach
 * the source.
 */
using System.Collections;

using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data
{
    /// <summary>
    /// CRequest のクラス単位の要約の説明
    /// </summary>
    public class CRequest
    {
        #region フィールド
        /// <summary>
        /// 共通情報
        /// </summary>
        private CCommonSetting myCommonSetting = new CCommonSetting();
        /// <summary>
        /// インポートの方法
        /// </summary>
        private CImportLimitSetting myImportLimitSetting = new CImportLimitSetting();
        /// <summary>
        /// LDAPインポート対象
        /// </summary>
        private Fixed.EImportItem myImportItem;
        /// <summary>
        /// アドレス帳を作成するのに必要な情報
        /// </summary>
        private CAbbrRequestItems myAbbrRequestItems = new CAbbrRequestItems();
        /// <summary>
        /// 部門を作成するのに必要な情報
        /// </summary>
        private CTrackRequestItems myTrackRequestItems = new CTrackRequestItems();
        /// <summary>
        /// ユーザーを作成するのに必要な情報
        /// </summary>
        private CUserRequestItems myUserRequestItems = new CUserRequestItems();
        /// <summary>
        /// SSL通信設定X509証明書（ユニークキー、データ） 
        /// </summary>
        private Hashtable myX509List = new Hashtable();
        #endregion

        #region プロパティ
        /// <summary>
        /// 共通情報
        /// </summary>
        public CCommonSetting CommonSetting
        {
            get { return this.myCommonSetting; }
            set { myCommonSetting = value; }
        }
        /// <summary>
        /// インポートの方法
        /// </summary>
        public CImportLimitSetting ImportLimitSetting
        {
            get { return this.myImportLimitSetting; }
            set { myImportLimitSetting = value; }
        }
        /// <summary>
        /// LDAPインポート対象
        /// </summary>
        public Fixed.EImportItem ImportItem
        {
            // The field has no initializer, so a new request reports the enum's zero value until
            // this is set.
            get { return this.myImportItem; }
            set { myImportItem = value; }
        }
        /// <summary>
        /// アドレス帳を作成するのに必要な情報
        /// </summary>
        public CAbbrRequestItems AbbrRequestItems
        {
            get { return this.myAbbrRequestItems; }
            set { myAbbrRequestItems = value; }
        }
        /// <summary>
        /// 部門を作成するのに必要な情報
        /// </summary>
        public CTrackRequestItems TrackRequestItems
        {
            get { return this.myTrackRequestItems; }
            set { myTrackRequestItems = value; }
        }
        /// <summary>
        /// SSL通信設定X509証明書（ユニークキー、データ） 
        /// </summary>
        public Hashtable X509List
        {
            // Keys and values are untyped objects, so each reader must cast the entries.
            get { return this.myX509List; }
            set { myX509List = value; }
        }
        /// <summary>
        /// ユーザーを作成するのに必要な情報
        /// </summary>
        public CUserRequestItems UserRequestItems
        {
            get { return this.myUserRequestItems; }
            set { myUserRequestItems = value; }
        }
        #endregion

        #region CRequestのコピーメソッド
        public CRequest Copy()
        {
            CRequest temp = new CRequest();
            // Assigned by reference: the copy and the source share one CCommonSetting, so a change
            // through either shows in both.
            temp.CommonSetting = this.CommonSetting;
            // The limit and the three per-type item sets go through their own Copy methods, so how
            // deep these copies go depends on those classes.
            temp.ImportLimitSetting = this.ImportLimitSetting.Copy();
            temp.ImportItem = this.ImportItem;
            temp.AbbrRequestItems = this.AbbrRequestItems.Copy();
            temp.TrackRequestItems = this.TrackRequestItems.Copy();
            temp.UserRequestItems = this.UserRequestItems.Copy();

            // X509List is not set here, so the returned copy keeps its own new, empty Hashtable
            // rather than the source's certificates.
            return temp;
        }
        #endregion
    }
}
