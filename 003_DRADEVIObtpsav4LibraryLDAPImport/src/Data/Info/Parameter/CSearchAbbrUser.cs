/*
 * Holds the search and import state for frequently used destinations and users: a starting number
 * for the search, five filter slots each made of an item, a matching method and a value, plus the
 * two-dimensional string arrays returned by the search and by the import step. The class is
 * internal and has only get/set properties, so the order in which these are filled is set by its
 * callers.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// Filter slot items start at 0, 1, 2, 3 and 4 for slots 1 to 5, since only slots 2 to 5 have
    /// initializers; all conditions start at 0, and the values and both arrays at null.
    /// </summary>
    class CSearchAbbrUser
    {
        #region 定義

        /// <summary>
        /// 検索開始番号
        /// </summary>
        private int myDirectories;

        /// <summary>
        /// フィルタ情報1項目
        /// </summary>
        private int myFilterItem01;

        /// <summary>
        /// フィルタ情報1検索方法
        /// </summary>
        private int myFilterCondition01;

        /// <summary>
        /// フィルタ情報1値
        /// </summary>
        private string myFilterValue01;

        /// <summary>
        /// フィルタ情報2項目
        /// </summary>
        private int myFilterItem02 = 1;

        /// <summary>
        /// フィルタ情報2検索方法
        /// </summary>
        private int myFilterCondition02;

        /// <summary>
        /// フィルタ情報2値
        /// </summary>
        private string myFilterValue02;

        /// <summary>
        /// フィルタ情報3項目
        /// </summary>
        private int myFilterItem03 = 2;

        /// <summary>
        /// フィルタ情報3検索方法
        /// </summary>
        private int myFilterCondition03;

        /// <summary>
        /// フィルタ情報3値
        /// </summary>
        private string myFilterValue03;

        /// <summary>
        /// フィルタ情報4項目
        /// </summary>
        private int myFilterItem04 = 3;

        /// <summary>
        /// フィルタ情報4検索方法
        /// </summary>
        private int myFilterCondition04;

        /// <summary>
        /// フィルタ情報4値
        /// </summary>
        private string myFilterValue04;

        /// <summary>
        /// フィルタ情報5項目
        /// </summary>
        private int myFilterItem05 = 4;

        /// <summary>
        /// フィルタ情報5検索方法
        /// </summary>
        private int myFilterCondition05;

        /// <summary>
        /// フィルタ情報5値
        /// </summary>
        private string myFilterValue05;

        /// <summary>
        /// 検索取得データ
        /// </summary>
        private string[,] mySearchArrayData;

        /// <summary>
        /// インポート部取得データ
        /// </summary>
        private string[,] myImportArrayData;

        #endregion

        #region プロパティ

        /// <summary>
        /// 検索開始番号
        /// </summary>
        internal int Directories
        {
            // Starts at 0 until set; any int, negative included, is kept as given.
            get { return myDirectories; }
            set { myDirectories = value; }
        }

        /// <summary>
        /// フィルタ情報1項目
        /// </summary>
        internal int FilterItem01
        {
            // Slot 1 has no initializer, so its item reads 0 until set, one less than slot 2's
            // default.
            get { return myFilterItem01; }
            set { myFilterItem01 = value; }
        }

        /// <summary>
        /// フィルタ情報1検索方法
        /// </summary>
        internal int FilterCondition01
        {
            // Conditions are plain ints with no range check; each slot's condition defaults to 0.
            get { return myFilterCondition01; }
            set { myFilterCondition01 = value; }
        }

        /// <summary>
        /// フィルタ情報1値
        /// </summary>
        internal string FilterValue01
        {
            // A value stays null until assigned, so readers must handle null as well as an empty
            // string.
            get { return myFilterValue01; }
            set { myFilterValue01 = value; }
        }

        /// <summary>
        /// フィルタ情報2項目
        /// </summary>
        internal int FilterItem02
        {
            // Default 1 keeps slot 2 on a different item from slot 1 when nothing has been chosen.
            get { return myFilterItem02; }
            set { myFilterItem02 = value; }
        }

        /// <summary>
        /// フィルタ情報2検索方法
        /// </summary>
        internal int FilterCondition02
        {
            // Each slot is three separate fields, not an array element, so adding a slot means
            // adding three fields and their properties.
            get { return myFilterCondition02; }
            set { myFilterCondition02 = value; }
        }

        /// <summary>
        /// フィルタ情報2値
        /// </summary>
        internal string FilterValue02
        {
            get { return myFilterValue02; }
            set { myFilterValue02 = value; }
        }

        /// <summary>
        /// フィルタ情報3項目
        /// </summary>
        internal int FilterItem03
        {
            // Defaults 2, 3 and 4 for slots 3 to 5 continue the sequence, so a fresh instance has
            // five distinct items in slot order.
            get { return myFilterItem03; }
            set { myFilterItem03 = value; }
        }

        /// <summary>
        /// フィルタ情報3検索方法
        /// </summary>
        internal int FilterCondition03
        {
            get { return myFilterCondition03; }
            set { myFilterCondition03 = value; }
        }

        /// <summary>
        /// フィルタ情報3値
        /// </summary>
        internal string FilterValue03
        {
            get { return myFilterValue03; }
            set { myFilterValue03 = value; }
        }

        /// <summary>
        /// フィルタ情報4項目
        /// </summary>
        internal int FilterItem04
        {
            get { return myFilterItem04; }
            set { myFilterItem04 = value; }
        }

        /// <summary>
        /// フィルタ情報4検索方法
        /// </summary>
        internal int FilterCondition04
        {
            get { return myFilterCondition04; }
            set { myFilterCondition04 = value; }
        }

        /// <summary>
        /// フィルタ情報4値
        /// </summary>
        internal string FilterValue04
        {
            get { return myFilterValue04; }
            set { myFilterValue04 = value; }
        }

        /// <summary>
        /// フィルタ情報5項目
        /// </summary>
        internal int FilterItem05
        {
            get { return myFilterItem05; }
            set { myFilterItem05 = value; }
        }

        /// <summary>
        /// フィルタ情報5検索方法
        /// </summary>
        internal int FilterCondition05
        {
            get { return myFilterCondition05; }
            set { myFilterCondition05 = value; }
        }

        /// <summary>
        /// フィルタ情報5値
        /// </summary>
        internal string FilterValue05
        {
            get { return myFilterValue05; }
            set { myFilterValue05 = value; }
        }

        /// <summary>
        /// 検索取得データ
        /// </summary>
        internal string[,] SearchArrayData
        {
            // Two-dimensional array, null until one is stored; its shape is whatever the assigner
            // supplies, so readers should check GetLength on both ranks rather than assume one.
            get { return mySearchArrayData; }
            set { mySearchArrayData = value; }
        }

        /// <summary>
        /// インポート部取得データ
        /// </summary>
        internal string[,] ImportArrayData
        {
            // A separate field from SearchArrayData, so assigning one leaves the other in place;
            // the setter stores the array reference itself, so later edits to that array show
            // through this property.
            get { return myImportArrayData; }
            set { myImportArrayData = value; }
        }
        #endregion
    }
}
