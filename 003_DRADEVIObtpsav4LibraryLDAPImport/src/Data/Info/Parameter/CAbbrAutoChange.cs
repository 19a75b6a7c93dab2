/*
 * Three on/off switches for automatic corrections applied to imported destinations: name length,
 * taking the address part out of an e-mail value, and removing extra characters from fax numbers.
 * All start off, and Copy returns a separate instance.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    public class CAbbrAutoChange
    {
        #region 定義

        private bool myNameMaxLength = false;
        private bool myEmailExtraction = false;
        private bool myFaxCut = false;

        #endregion

        #region プロパティ

        /// <summary>
        /// 名称の101文字以上を64文字にマスク・総件数を“総件数 - 102以降の件数“で表示
        /// </summary>
        public bool NameMaxLength
        {
            get { return myNameMaxLength; }
            set { myNameMaxLength = value; }
        }

        /// <summary>
        /// mailToからアドレス部以外を除去
        /// </summary>
        public bool EmailExtraction
        {
            get { return myEmailExtraction; }
            set { myEmailExtraction = value; }
        }

        /// <summary>
        /// Faxの不要文字を除去
        /// </summary>
        public bool FaxCut
        {
            get { return myFaxCut; }
            set { myFaxCut = value; }
        }
        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CAbbrAutoChange Copy()
        {
            // All three members are bools, so this copy is complete: changing either instance
            // afterwards does not affect the other.
            return new CAbbrAutoChange
            {
                NameMaxLength = this.NameMaxLength,
                EmailExtraction = this.EmailExtraction,
                FaxCut = this.FaxCut
            };
        }
        #endregion
    }
}
