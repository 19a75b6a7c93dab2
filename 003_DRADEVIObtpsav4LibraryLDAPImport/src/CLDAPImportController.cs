/*
 * Runs a wizard of modal Windows Forms for an LDAP import and turns the user's path through it
 * into a result. Execute copies the caller's request into a CLDAPImportData object that every form
 * shares, pushes the first form through nextFormControl, then keeps showing the form on top of the
 * shared Forms stack until the shared Result.Status leaves NONE. Each dialog result drives the
 * stack: Next pushes the following screen, Back pops screens and rebuilds one, and Cancel ends the
 * loop. Which screen follows is chosen per ImportItem from the Name of the form currently on top.
 */
using System;
using System.Windows.Forms;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Common;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.AbbrUser;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Track;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Settings;



namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40
{
    /// <summary>
    /// CLDAPImport
    /// </summary>
    public class CLDAPImportController
    {

        //-------------------
        // 変数スペース
        //
        private CRequest myRequest = new CRequest();

        /// <summary>
        /// Handed back to the caller through Result; Execute replaces it with a copy of the shared
        /// result once the dialogs finish.
        /// </summary>
        private CResult  myResult = new CResult();

        /// <summary>
        /// Shared state for the whole run: the working request, the Forms stack, the settings
        /// edited on each screen and the Result whose Status ends the loop. Each form is
        /// constructed with this same object.
        /// </summary>
        private CLDAPImportData myLDAPImportData = new CLDAPImportData();
        //
        //-------------------


        #region プロパティ

        /// <summary>
        /// Request
        /// </summary>
        public CRequest Request
        {
            // Execute reads this only once, at its start, so setting it during a run does not
            // affect that run.
            set { this.myRequest = value; }
            
            get { return this.myRequest; }
        }

        /// <summary>
        /// Result
        /// </summary>
        public CResult Result
        {
            set { this.myResult = value; }

            // After Execute returns this holds CANCEL, OK (with LimitListSelect set for
            // LIST_SELECT requests), or NONE with DeviceData null when Execute caught an
            // exception.
            get { return this.myResult; }
        }
        
        #endregion


        /// <summary>
        /// 実行メソッド
        /// </summary>
        public void Execute()
        {
            try
            {
                
                // The wait cursor covers building the first form; nextFormControl sets it again
                // before each later form is built.
                Cursor.Current = Cursors.WaitCursor;

                // All later steps read the request from the shared data, so the forms work on the
                // value returned by Copy() rather than on the caller's property.
                myLDAPImportData.Request = this.myRequest.Copy();
                
                // MessageUtl.Title is static, so this title applies to every later message box in
                // the library, and CLDAPImportServerSettingController's constructor can replace
                // it.
                MessageUtl.Title =  this.myLDAPImportData.Request.CommonSetting.MessageBoxTitle ;

                //--------------------------
                //インポート処理フォーム遷移判定処理
                //
                nextFormControl();

                // Status becomes CANCEL on the Cancel button and OK after Next on
                // FLDAPImportSelectRecord; when a step fails, its catch shows the message and
                // leaves Status NONE, so the loop shows the top form again.
                while (myLDAPImportData.Result.Status == EStatus.NONE) 
                {

                    showdialogFormControl();

                }
                //-------------------

                this.myResult = myLDAPImportData.Result.Copy();

                // Forms still on the stack are disposed here; forms popped by Back were already
                // disposed in showdialogFormControl.
                foreach (Form objDoneForm in this.myLDAPImportData.Forms)
                {
                    objDoneForm.Dispose();
                }

                if (myLDAPImportData.Result.Status == EStatus.OK)
                {
                    // When the caller fixed no limit, the user chose where to add on the limit
                    // screen; a user import skips that screen and keeps ImportStartRow's default.
                    // ImportStartRow true maps to START_ROW and false maps to SELECT_ROW.
                    if (myLDAPImportData.Request.ImportLimitSetting.Limit == ELimit.LIST_SELECT) 
                    {
                        myResult.LimitListSelect = (myLDAPImportData.SettingData.ImportStartRow) ? ELimitListSelect.START_ROW : ELimitListSelect.SELECT_ROW;
                    }
                }
                else
                {

                    // Any finish other than OK, such as Cancel, returns no device data.
                    myResult.DeviceData = null;
                }

            }
            catch (Exception exception)
            {
                myResult.Status = EStatus.NONE;
                myResult.DeviceData = null;
            }
            
        }
        

        /// <summary>
        /// インポート処理フォーム遷移判定処理
        /// </summary>
        private void showdialogFormControl()
        {
            try
            {
                // The top of the Forms stack is the screen to show, so nextFormControl must have
                // pushed at least one form first.
                Form objForm = (Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1];

                // A saved point of (0,0) counts as unset and leaves the form's own StartPosition;
                // any other point places the form exactly there.
                if (this.myLDAPImportData.AppSetting.Point.X != 0 || this.myLDAPImportData.AppSetting.Point.Y != 0)
                {
                    objForm.StartPosition = FormStartPosition.Manual;
                    objForm.Location = this.myLDAPImportData.AppSetting.Point;
                }

                // ShowDialog blocks until the form closes; a modal form is hidden rather than
                // disposed on close, so it can stay on the stack and be shown again later.
                DialogResult enmDialogResult = objForm.ShowDialog();
                switch (enmDialogResult)
                {
                //キャンセルボタン
                case DialogResult.Cancel:
                    // Setting the shared Status ends the loop in Execute, which then copies the
                    // shared result over myResult.
                    myLDAPImportData.Result.Status = EStatus.CANCEL;
                    myResult.Status = EStatus.CANCEL;
                    break;
                //次へボタン
                case DialogResult.Yes:
                    nextFormControl();
                    break;
                //戻るボタン
                case DialogResult.No:
                    //不要になったFormを解放し削除
                    ((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count-1]).Dispose();
                    // Back pops two forms and lets nextFormControl rebuild the previous screen
                    // from the one now on top, so that screen opens fresh. For example, stack
                    // [FImportLimitSetting, FSearchAbbrUser, FLDAPImportSelectRecord]: Back on the
                    // last removes it and FSearchAbbrUser, leaving [FImportLimitSetting], and a
                    // new FSearchAbbrUser is then pushed.
                    this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count-1] = null;
                    this.myLDAPImportData.Forms.RemoveAt(this.myLDAPImportData.Forms.Count - 1);
                    // If only one form was on the stack, the stack is now empty and
                    // nextFormControl pushes the first screen again.
                    if (this.myLDAPImportData.Forms.Count > 0)
                    {
                        ((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1]).Dispose();
                        this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1] = null;
                        this.myLDAPImportData.Forms.RemoveAt(this.myLDAPImportData.Forms.Count - 1);
                    }

                    nextFormControl();
                    break;
                // Any other dialog result throws to the catch below, which shows the message;
                // Status stays NONE, so the same form is shown again.
                default:
                    // 予期しない値
                    throw new InvalidOperationException(
                        string.Format("Unexpected dialog result: {0}", enmDialogResult));
                }

            }
            catch (Exception exception)
            {
                MessageBox.Show(exception.Message);
            }
        }


        /// <summary>
        /// 次のフォームを表示
        /// </summary>
        private void nextFormControl()
        {

            Cursor.Current = Cursors.WaitCursor;

            // An ImportItem outside these three cases pushes no form.
            switch (this.myLDAPImportData.Request.ImportItem)
            {
                //略称
                case EImportItem.ABBR:
                    nextFormControlAbbr();
                break;
                //Track
                case EImportItem.TRACK:
                    nextFormControlTrack();
                break;
                //宛先
                case EImportItem.USER:
                    nextFormControlUser();
                break;

            }

        }
        

        /// <summary>
        /// 略称インポート時の次画面を表示
        /// </summary>
        private void nextFormControlAbbr()
        {

            try
            {
                if (this.myLDAPImportData.Forms.Count == 0)
                {
                    // Abbreviation imports always start with the limit screen, whatever
                    // ImportLimitSetting.Limit holds.
                    this.myLDAPImportData.Forms.Add(new FImportLimitSetting(this.myLDAPImportData));
                }
                else
                {
                    // The next screen depends on the Name of the form on top, so each form's Name
                    // must equal one of these strings; an unknown name throws and the catch shows
                    // it. The order is FImportLimitSetting, FSearchAbbrUser,
                    // FLDAPImportSelectRecord, and Next on the last pushes nothing but sets OK.
                    switch (((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1]).Name)
                    {
                        case "FImportLimitSetting":
                            this.myLDAPImportData.Forms.Add(new FSearchAbbrUser(this.myLDAPImportData));
                        break;

                        //検索条件設定画面（略称）
                        case "FSearchAbbrUser":
                            this.myLDAPImportData.Forms.Add(new FLDAPImportSelectRecord(this.myLDAPImportData));
                        break;

                        //検索結果一覧画面
                        case "FLDAPImportSelectRecord":
                        //インポートデータ選択画面
                            this.myLDAPImportData.Result.Status = EStatus.OK;
                        break;

                        default:
                            // 予期しない値
                            throw new InvalidOperationException("Unexpected form: " + ((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1]).Name);
                    }
                }
                
            }
           catch (Exception exception)
            {
                MessageBox.Show(exception.Message);
            }

        }

        /// <summary>
        /// Trackインポート時の次画面を表示
        /// </summary>
        private void nextFormControlTrack()
        {

            try
            {
                if (this.myLDAPImportData.Forms.Count == 0)
                {
                    // Track imports show the limit screen first only when Limit is LIST_SELECT;
                    // otherwise they start at the Track search screen.
                    if (this.myLDAPImportData.Request.ImportLimitSetting.Limit == ELimit.LIST_SELECT)
                    {
                        this.myLDAPImportData.Forms.Add(new FImportLimitSetting(this.myLDAPImportData));
                    }
                    else
                    {
                        // The Track search settings are reset before each new FSearchTrack,
                        // including after Back, so that screen opens with default criteria.
                        this.myLDAPImportData.SettingData.SearchTrack.setDefault();
                        this.myLDAPImportData.Forms.Add(new FSearchTrack(this.myLDAPImportData));
                    }
                }
                else
                {
                    switch (((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1]).Name)
                    {
                    //インポート件数制限選択画面
                        case "FImportLimitSetting":
                            this.myLDAPImportData.SettingData.SearchTrack.setDefault();
                            this.myLDAPImportData.Forms.Add(new FSearchTrack(this.myLDAPImportData));
                        break;

                        //検索条件設定画面（Track）
                        case "FSearchTrack":
                            this.myLDAPImportData.Forms.Add(new FLDAPImportSelectRecord(this.myLDAPImportData));
                        break;

                        //検索結果一覧画面
                        case "FLDAPImportSelectRecord":
                        //インポートデータ選択画面
                            this.myLDAPImportData.Result.Status = EStatus.OK;
                        break;

                        default:
                            // 予期しない値
                            throw new InvalidOperationException("Unexpected form: " + ((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1]).Name);
                    }
                }
                
            }
           catch (Exception exception)
            {
                MessageBox.Show(exception.Message);
            }
           
        }

        /// <summary>
        /// 宛先インポート時の次画面を表示
        /// </summary>
        private void nextFormControlUser()
        {

            try
            {
                if (this.myLDAPImportData.Forms.Count == 0)
                {
                    // User imports show the limit screen first only when Limit is LIMIT_NO, the
                    // reverse of the Track case; any other Limit goes straight to the next screen.
                    if (this.myLDAPImportData.Request.ImportLimitSetting.Limit != ELimit.LIMIT_NO)
                    {
                       // With server authentication on and TrackOnWith off, the password/Track
                       // screen is skipped and the search screen comes next; every other
                       // combination shows FUserPasswordTrackSetting with its settings reset.
                       if (myLDAPImportData.Request.UserRequestItems.AuthTypeServer == true
                        && myLDAPImportData.Request.UserRequestItems.TrackOnWith == false)
                       {
                            this.myLDAPImportData.Forms.Add(new FSearchAbbrUser(this.myLDAPImportData));
                       }
                       else
                       {
                            this.myLDAPImportData.SettingData.UserPasswordTrackSetting.setDefault();
                            this.myLDAPImportData.Forms.Add(new FUserPasswordTrackSetting(this.myLDAPImportData));
                       }
                      
                    }
                    else
                    {
                        this.myLDAPImportData.Forms.Add(new FImportLimitSetting(this.myLDAPImportData));

                    }
                }
                else
                {
                    switch (((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1]).Name)
                    {
                    //インポート件数制限選択画面
                        case "FImportLimitSetting":
                            // The same choice as when a run starts without the limit screen, so
                            // both entry paths reach the same second screen.
                            if (myLDAPImportData.Request.UserRequestItems.AuthTypeServer == true
                                            && myLDAPImportData.Request.UserRequestItems.TrackOnWith == false)
                            {
                                this.myLDAPImportData.Forms.Add(new FSearchAbbrUser(this.myLDAPImportData));
                            }
                            else
                            {
                                this.myLDAPImportData.SettingData.UserPasswordTrackSetting.setDefault();
                                this.myLDAPImportData.Forms.Add(new FUserPasswordTrackSetting(this.myLDAPImportData));
                            }
                        break;

                    //本人認証・Trackを使用している場合の表示設定
                        case "FUserPasswordTrackSetting":
                            // User imports search with FSearchAbbrUser as well, so after it the
                            // flow matches the abbreviation import.
                            this.myLDAPImportData.Forms.Add(new FSearchAbbrUser(this.myLDAPImportData));
                            break;

                        //検索条件設定画面（宛先）
                        case "FSearchAbbrUser":
                            this.myLDAPImportData.Forms.Add(new FLDAPImportSelectRecord(this.myLDAPImportData));
                            break;

                        //検索結果一覧画面
                        case "FLDAPImportSelectRecord":
                        //インポートデータ選択画面
                            this.myLDAPImportData.Result.Status = EStatus.OK;
                        break;

                        default:
                            // 予期しない値
                            throw new InvalidOperationException("Unexpected form: " + ((Form)this.myLDAPImportData.Forms[this.myLDAPImportData.Forms.Count - 1]).Name);
                    }
                }
 
            }
           catch (Exception exception)
            {
                MessageBox.Show(exception.Message);
            }

        }
       
    }
}
