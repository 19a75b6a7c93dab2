/*
 * Holds one setting-error entry: an ID paired with an error code, both starting as empty strings
 * rather than null. Copy makes a field-by-field duplicate, and Equals compares both strings
 * ordinally, ID first.
 */
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data
{
    /// <summary>
    /// SetErrorInfo要素
    /// </summary>
    public class CSetErrorInfo
    {
        /// <summary>
        /// 設定上エラーのコードで成功の場合
        /// </summary>
        public const string ErrorCode_Success = "Success";

        private string myID = string.Empty;
        private string mySetErrorCode = string.Empty;

        /// <summary>
        /// ID.
        /// </summary>
        public string ID
        {
            get { return myID; }
            set { myID = value; }
        }
        /// <summary>
        /// 設定上エラーのコード.
        /// </summary>
       public string SetErrorCode
        {
            get { return mySetErrorCode; }
            set { mySetErrorCode = value; }
        }
        /// <summary>
        /// Builds a new instance and assigns both strings through the properties; strings are
        /// immutable, so the copy shares no mutable state with the original.
        /// </summary>
        public CSetErrorInfo Copy()
        {
            CSetErrorInfo objSetErrorInfo = new CSetErrorInfo();
            objSetErrorInfo.ID = this.ID;
            objSetErrorInfo.SetErrorCode = this.SetErrorCode;
            return objSetErrorInfo;
        }
        /// <summary>
        /// Returns true only when both ID and SetErrorCode match case-sensitively; a mismatch in ID
        /// returns before the code is compared.
        /// </summary>
        public bool Equals(CSetErrorInfo objInfo)
        {
            if (!(this.ID.Equals(objInfo.ID)))
            {
                return false;
            }
            else if (!(this.SetErrorCode.Equals(objInfo.SetErrorCode)))
            {
                return false;
            }
            return true;
        }
    }//end class
}
