/*
 * Holds the state that the LDAP import steps share: the request, the result, the settings being
 * edited, a list of forms and the application settings. Each field starts as a new empty object,
 * so a getter returns null only after a setter has stored null. Each setter swaps in the given
 * object itself; nothing is copied.
 */
using System.Collections;

using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data
{
    /// <summary>
    ///  CLDAPImportData  のクラス単位の要約の説明
    /// </summary>
    public class CLDAPImportData
    {
        #region フィールド
        /// <summary>
        /// Dialogs read their input from this request, such as the help path, the import limit and
        /// the user request items.
        /// </summary>
        private CRequest myRequest = new CRequest();

        private CResult myResult = new CResult();

        /// <summary>
        /// 設定情報
        /// </summary>
        private CSettingData mySettingData = new CSettingData();
        /// <summary>
        /// Form配列
        /// </summary>
        private ArrayList myForms = new ArrayList();
        /// <summary>
        /// アプリケーション設定情報
        /// </summary>
        private CAppSetting myAppSetting = new CAppSetting();
        #endregion

        #region プロパティ
        internal CRequest Request
        {
            get { return this.myRequest; }
            set { myRequest = value; }
        }
        internal CResult Result
        {
            get { return this.myResult; }
            set { myResult = value; }
        }
        /// <summary>
        /// 設定情報
        /// </summary>
        internal CSettingData SettingData
        {
            get { return this.mySettingData; }
            set { this.mySettingData = value; }
        }

        /// <summary>
        /// Untyped list, so anything read from it must be cast by the caller.
        /// </summary>
        internal ArrayList Forms
        {
            get { return this.myForms; }
            set { this.myForms = value; }
        }
        /// <summary>
        /// アプリケーション設定情報
        /// </summary>
        internal CAppSetting AppSetting
        {
            get { return this.myAppSetting; }
            set { this.myAppSetting = value; }
        }
        #endregion
    }
}
