/*
 * Describes the device side of an import: the authentication method, the department management
 * method, and three untyped lists for department, user and frequently used destination entries.
 * Copy builds a new instance but hands it the same three list objects, so changes to a list
 * through either instance are visible in both.
 */
using System;
using System.Collections.Generic;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter
{
    /// <summary>
    /// AuthType and TrackType start at None, the first member of each enum, and each list starts
    /// empty rather than null.
    /// </summary>
    public class CDeviceData
    {
        #region 定義

        /// <summary>
        /// 認証方法
        /// </summary>
        private Constant.Fixed.EAuthType myAuthType;

        /// <summary>
        /// 部門管理方法
        /// </summary>
        private Constant.Fixed.ETrackType myTrackType;

        /// <summary>
        /// 部門情報
        /// </summary>
        private System.Collections.Generic.List<System.Object> myTrackCollection = new List<object>();

        /// <summary>
        /// ユーザ情報
        /// </summary>
        private System.Collections.Generic.List<System.Object> myUserCollection = new List<object>();

        /// <summary>
        /// 略称情報
        /// </summary>
        private System.Collections.Generic.List<System.Object> myAbbrCollection = new List<object>();

        #endregion

        #region プロパティ

        /// <summary>
        /// 認証方法
        /// </summary>
        public Constant.Fixed.EAuthType AuthType
        {
            get { return myAuthType; }
            set { myAuthType = value; }
        }

        /// <summary>
        /// 部門管理方法
        /// </summary>
        public Constant.Fixed.ETrackType TrackType
        {
            get { return myTrackType; }
            set { myTrackType = value; }
        }

        /// <summary>
        /// 部門情報
        /// </summary>
        public System.Collections.Generic.List<System.Object> TrackCollection
        {
            // Elements are typed as object, so readers cast each entry to the record type they
            // expect.
            get { return myTrackCollection; }
            set { myTrackCollection = value; }
        }

        /// <summary>
        /// ユーザ情報
        /// </summary>
        public System.Collections.Generic.List<System.Object> UserCollection
        {
            get { return myUserCollection; }
            set { myUserCollection = value; }
        }

        /// <summary>
        /// 略称情報
        /// </summary>
        public System.Collections.Generic.List<System.Object> AbbrCollection
        {
            get { return myAbbrCollection; }
            set { myAbbrCollection = value; }
        }

        #endregion

        #region 内部処理

        /// <summary>
        /// インスタンスのコピーを返却する
        /// </summary>
        /// <returns>インスタンスのコピー</returns>
        internal CDeviceData Copy()
        {
            // The enums are copied by value; because the lists are not, CResult.Copy, which relies
            // on this method, yields a result whose collections are the source's own.
            return new CDeviceData
            {
                AuthType = this.AuthType,
                TrackType =this.TrackType,
                AbbrCollection = this.AbbrCollection,
                TrackCollection =this.TrackCollection,
                UserCollection = this.UserCollection
            };
        }

        #endregion
    }
}
