/*
 * Carries what a dialog run hands back to its caller: how it closed, which row choice applied at
 * the import limit, the device data with its collections, the automatic correction options and the
 * address of the LDAP server that was read. Copy duplicates the nested device data and correction
 * options through their own Copy methods rather than assigning the same objects.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data
{
    /// <summary>
    /// A fresh instance starts with Status NONE and LimitListSelect START_ROW, the first members of
    /// their enums, non-null nested objects and an empty server address.
    /// </summary>
    public class CResult
    {
        #region 定義

        //ステータス
        private Constant.Fixed.EStatus myStatus;

        //上限リスト選択用
        private Constant.Fixed.ELimitListSelect myLimitListSelect;

        //パラメータ用データ
        private Info.Parameter.CDeviceData myDeviceData = new Info.Parameter.CDeviceData();

        //略称自動変換
        private Info.Parameter.CAbbrAutoChange myAbbrAutoChange = new Info.Parameter.CAbbrAutoChange();

        //取得したLDAPサーバのアドレス
        private string myServerAddress = "";

        #endregion

        #region プロパティ

        /// <summary>
        /// ステータス
        /// </summary>
        public Constant.Fixed.EStatus Status
        {
            get { return myStatus; }
            set { myStatus = value; }
        }

        /// <summary>
        /// 上限リスト選択用
        /// </summary>
        public Constant.Fixed.ELimitListSelect LimitListSelect
        {
            get { return myLimitListSelect; }
            set { myLimitListSelect = value; }
        }

        /// <summary>
        /// パラメータ用データ
        /// </summary>
        public Info.Parameter.CDeviceData DeviceData
        {
            get { return myDeviceData; }
            set { myDeviceData = value; }
        }

        /// <summary>
        /// LDAPサーバのアドレス
        /// </summary>
        public string ServerAddress
        {
            get { return myServerAddress; }
            set { myServerAddress = value; }
        }

        /// <summary>
        /// 略称自動修正
        /// </summary>
        public Info.Parameter.CAbbrAutoChange AbbrAutoChange
        {
            get { return myAbbrAutoChange; }
            set { myAbbrAutoChange = value; }
        }

        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CResult Copy()
        {
            // Both nested Copy calls need DeviceData and AbbrAutoChange to be non-null; the
            // setters accept null, and Copy would then throw.
            return new CResult
            {
                Status = this.Status,
                LimitListSelect = this.LimitListSelect,
                DeviceData = this.DeviceData.Copy(),
                AbbrAutoChange = this.AbbrAutoChange.Copy(),
                ServerAddress = this.ServerAddress
            };
        }
        #endregion
    }
}
