/*
 * Internal holder for a window's display position.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    class CAppSetting
    {
        #region 定義

        /// <summary>
        /// 表示位置
        /// </summary>
        private System.Drawing.Point myPoint;

        #endregion

        #region プロパティ

        /// <summary>
        /// 表示位置
        /// </summary>
        internal System.Drawing.Point Point
        {
            // Point is a struct, so until set this returns (0, 0), and callers receive a copy of
            // the value.
            get { return myPoint; }
            set { myPoint = value; }
        }

        #endregion
    }
}
