/*
 * Records how an import behaves when it reaches the maximum number of entries: which option was
 * chosen, the maximum count, and the start row and row count for the list shown this time. Every
 * member is a value type, so Copy yields a fully separate instance.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// A new instance has Limit LIST_SELECT, the first enum member, and all three counts zero.
    /// </summary>
    public class CImportLimitSetting
    {
        #region 定義

        /// <summary>
        /// 上限数選択
        /// </summary>
        private Constant.Fixed.ELimit myLimit;

        /// <summary>
        /// 上限数に達した場合、最大連絡先数を表示
        /// </summary>
        private int myLimitMaxRowCount;

        /// <summary>
        /// 上限数に達した場合、今回の一覧画面に表示する開始行番号
        /// </summary>
        private int myListStartRowCount;

        /// <summary>
        /// 上限数に達した場合、今回の一覧画面に表示したい数量を設定
        /// </summary>
        private int myListSelectRowCount;

        #endregion

        #region プロパティ

        /// <summary>
        /// 上限数選択
        /// </summary>
        public Constant.Fixed.ELimit Limit
        {
            // LIST_SELECT is the initial choice; LIMIT_YES and LIMIT_NO pick what is shown once
            // the limit is reached.
            get { return myLimit; }
            set { myLimit = value; }
        }

        /// <summary>
        /// 上限数に達した場合、最大連絡先数を表示
        /// </summary>
        public int LimitMaxRowCount
        {
            get { return myLimitMaxRowCount; }
            set { myLimitMaxRowCount = value; }
        }

        /// <summary>
        /// 上限数に達した場合、今回の一覧画面に表示する開始行番号
        /// </summary>
        public int ListStartRowCount
        {
            // Nothing here checks that the start row or selected count fit within
            // LimitMaxRowCount; any int, zero or negative included, is stored.
            get { return myListStartRowCount; }
            set { myListStartRowCount = value; }
        }

        /// <summary>
        /// 上限数に達した場合、今回の一覧画面に表示したい数量を設定
        /// </summary>
        public int ListSelectRowCount
        {
            get { return myListSelectRowCount; }
            set { myListSelectRowCount = value; }
        }

        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CImportLimitSetting Copy()
        {
            return new CImportLimitSetting
            {
                Limit = this.Limit,
                LimitMaxRowCount = this.LimitMaxRowCount,
                ListStartRowCount = this.ListStartRowCount,
                ListSelectRowCount = this.ListSelectRowCount
            };
        }

        #endregion
    }
}
