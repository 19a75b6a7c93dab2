/*
 * Shows the LDAP server list dialog for a calling application, with the registry location, message
 * title and help path fixed at construction. The constructor converts this library's
 * registry-place enum into the one used by LDAPSearchLib, builds a CProviderDataController from
 * it, and sets the library-wide static title and help path. Execute then shows FServerList modally
 * over the parent form and disposes it.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Settings;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40
{
    /// <summary>
    /// LDAPサーバ機能画面を表示（呼出し元アプリケーション専用）
    /// </summary>
    public class CLDAPImportServerSettingController
    {

        //--------------------------
        //プライベート変数
        //
        private Form myParentForm = null;

        /// <summary>
        /// When true, Execute places the dialog just inside the parent's top-left corner, but only
        /// for parents no larger than 600 by 440.
        /// </summary>
        private bool myDialogSlide = false;

        /// <summary>
        /// Passed to FServerList; built from the registry place and path given to the constructor.
        /// </summary>
        private CProviderDataController myProviderDataController = null;
        //
        //--------------------------

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="objParentForm"></param>
        /// <param name="strMessageBoxTitle"></param>
        /// <param name="strHelpPath"></param>
        /// <param name="enmRegistryHKEYPlace"></param>
        /// <param name="strRedistryPath"></param>
        /// <param name="blnDialogSlide"> true = 親画面をスライドし左上に表示 、 false = 中央に表示（デフォルト)</param>
        public CLDAPImportServerSettingController(Form objParentForm, string strMessageBoxTitle, string strHelpPath, ERegistryHKEYPlace enmRegistryHKEYPlace, string strRedistryPath, bool blnDialogSlide = false)
        {

            //親画面を保持
            this.myParentForm = objParentForm;

            //表示位置を保持
            this.myDialogSlide = blnDialogSlide;

            //レジストリ設定の格納場所を設定
            DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace enmPlace = new DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace();
            // The two enums are separate types, so each value is mapped by hand; a value not
            // listed here keeps the default value of LDAPSearchLib's enum.
            switch (enmRegistryHKEYPlace)
            {
                case ERegistryHKEYPlace.CURRENT_USER:
                    enmPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER;
                    break;
                case ERegistryHKEYPlace.LOCAL_MACHINE:
                    enmPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.LOCAL_MACHINE;
                    break;
            }
            this.myProviderDataController = new CProviderDataController(enmPlace, strRedistryPath);

            //タイトルをセット
            MessageUtl.Title = strMessageBoxTitle;

            //ヘルプパスをセット
            HelpUtl.HelpPath = strHelpPath;

        }

        /// <summary>
        /// 実行メソッド
        /// </summary>
        public void Execute()
        {
            
            // Any exception while creating or showing the dialog is caught and ignored, so Execute
            // returns without telling the caller.
            try
            {
               
                FServerList frmServerList = new FServerList(myProviderDataController);
                
                if (myDialogSlide)
                {
                    Point objPoint = new Point();
                    objPoint = this.myParentForm.Location;
                    // Example: a 580 by 400 parent at (100, 50) gets the dialog at (106, 62); a
                    // wider or taller parent leaves the dialog at its default position.
                    if(myParentForm.Width <= 600 & myParentForm.Height <= 440){
                        objPoint.X += 6;
                        objPoint.Y += 12;
                        frmServerList.StartPosition = FormStartPosition.Manual;
                        frmServerList.Location = objPoint;
                    }

                }
                // Passing the parent as owner keeps the dialog above it; Dispose follows because a
                // form shown with ShowDialog is not disposed when it closes.
                frmServerList.ShowDialog(this.myParentForm);
                frmServerList.Dispose();


            }
            catch (Exception exception)
            {
            }

        }

    }
}
