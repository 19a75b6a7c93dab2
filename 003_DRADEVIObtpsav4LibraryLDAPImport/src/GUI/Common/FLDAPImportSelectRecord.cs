/*
 * Shows the search results held in the shared CLDAPImportData as rows of a list for one import
 * kind (ABBR, TRACK or USER), lets the user mark which rows to import, and writes the marked rows
 * back into the same object's Result. The constructor loads resources, and the first activation
 * runs mySetting, which builds the kind-specific columns and rows and marks rows whose key is
 * already in the request's key list. Buttons, the context menu, double click and keys all go
 * through setListViewSelected. It rewrites the status text in column 0, which is the only place
 * selection state is kept, marks selected rows that share a key, recounts the selection and
 * refreshes the enable states. Import checks the count against the request's limit, turns each
 * selected row into a Hashtable in the result's device data and closes with Yes; Back closes with
 * No, and any other close asks for confirmation first.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Collections;

using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.AbbrUser;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.FFixed;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;


namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Common
{
    internal partial class FLDAPImportSelectRecord : FDialog
    {
        #region 識別子
        /// <summary>
        /// Shared wizard data. Its Request and SettingData parts supply the search results, limits
        /// and key lists shown here, importDataSetting writes the chosen records into its Result,
        /// and the Back handler stores the form location in its AppSetting.
        /// </summary>
        private CLDAPImportData myLDAPImportData;
        /// <summary>
        /// Snapshot rebuilt on each setListViewSelected call, sized 2 by row count: row 0 holds
        /// each list row's status text and row 1 its key from column 1. Duplicate marks are decided
        /// on this copy and written to the list at the same time.
        /// </summary>
        private String[,] mySelectAndKeys;
        /// <summary>
        /// False until the first activation has built the list.
        /// </summary>
        private Boolean myActivate;
        /// <summary>
        /// One flag per list column, allocated once the columns exist. True means the next click on
        /// that column sorts descending, and clicking any column clears the flags of all the
        /// others.
        /// </summary>
        private Boolean[] mySortAscending;

        /// <summary>
        /// Status texts kept in column 0 of each row. SELECT marks a row for import, and it is the
        /// only status that is counted and imported.
        /// </summary>
        private String SELECTED_TEXT_SELECT;
        private String SELECTED_TEXT_UNSELECT;
        /// <summary>
        /// Status for a row whose key already appears in the request's key list.
        /// setListViewSelected never overwrites it, so such a row can be neither selected nor
        /// unselected.
        /// </summary>
        private String SELECTED_TEXT_DUP_IN;
        /// <summary>
        /// Status for a selected row whose key equals that of another selected row. It replaces
        /// SELECT, so the row is not counted or imported until the clash is gone.
        /// </summary>
        private String SELECTED_TEXT_DUP_ME;

        /// <summary>
        /// Texts for the S/MIME column of e-mail rows, chosen by GetCertStatus.
        /// </summary>
        private String myConstHaveSMime;
        private String myConstNoneSMime;

        #endregion



        #region コンストラクタ
        /// <summary>
        /// Takes the shared import data; no list content is built here, because that waits for the
        /// first activation.
        /// </summary>
        public FLDAPImportSelectRecord(CLDAPImportData objLDAPImportData) : base()
        {
            // Must run before myInit, which sets resources, help and menus on the controls created
            // here.
            InitializeComponent();

            // LDAPインポートデータセット
            this.myLDAPImportData = objLDAPImportData;

            myInit();
        }
        #endregion



        #region イベントプロシージャ
        //==========[列クリック]==========
        private void ListView1_ColumnClick(object sender, ColumnClickEventArgs e)
        {
            // Exceptions while sorting are swallowed without a message.
            try
            {
                Cursor.Current = Cursors.WaitCursor;
                for (int i = 0; i <= this.lstData.Columns.Count - 1; i++)
                {
                    if (i == e.Column)
                    {
                        // Example: the first click on column 2 finds false, sorts ascending and
                        // stores true, and a second click sorts descending and stores false. A
                        // click on column 3 in between resets column 2 to false, so going back to
                        // column 2 starts ascending again.
                        if (!mySortAscending[i])
                        {
                            this.lstData.ListViewItemSorter = new ListViewItemComparerAscending(e.Column);
                            mySortAscending[i] = true;
                        }
                        else
                        {
                            this.lstData.ListViewItemSorter = new ListViewItemComparerDescending(e.Column);
                            mySortAscending[i] = false;
                        }
                    }
                    else
                    {
                        mySortAscending[i] = false;
                    }
                }

                this.lstData.Sort();
                Cursor.Current = Cursors.Default;
            }
            catch (Exception)
            {
            }
        }

        //==========[リストビュー ダブルクリック]==========
        private void lstData_DoubleClick(object sender, EventArgs e)
        {
            if (1 > this.lstData.SelectedIndices.Count)
            {
                return;
            }

            // The action depends only on the row at SelectedIndices[0]. If its status is empty,
            // every highlighted row is selected; otherwise every highlighted row is unselected.
            // Example: if that row is unselected and another highlighted row is selected, both end
            // up selected. DUP_IN rows among them keep their status either way.
            setListViewSelected(this.lstData.Items[this.lstData.SelectedIndices[0]].Text == "" ? true : false);
        }

        //==========[Selectボタン クリック]==========
        private void btnSelect_Acs_Click(object sender, EventArgs e)
        {
            // Focus goes back to the list, so keyboard use, including the Apps key menu in
            // lstData_KeyUp, continues on the highlighted rows.
            setListViewSelected(true);
            this.lstData.Focus();
        }

        //==========[UnSelectボタン クリック]==========
        private void btnUnSelect_Acs_Click(object sender, EventArgs e)
        {
            setListViewSelected(false);
            this.lstData.Focus();
        }

        //==========[Selectメニュー クリック]==========
        private void mnuSelect_Select_Click(object sender, EventArgs e)
        {
            // The menu items act on the same highlighted rows as the buttons, and setSelectEnabled
            // enables each item exactly when the matching button is enabled.
            setListViewSelected(true);
        }

        //==========[UnSelectメニュー クリック]==========
        private void mnuSelect_UnSelect_Click(object sender, EventArgs e)
        {
            setListViewSelected(false);
        }

        //==========[リストビュー キーアップ]==========
        private void lstData_KeyUp(object sender, KeyEventArgs e)
        {
            // States are refreshed on every key release, because arrow keys and shortcuts change
            // which rows are highlighted without any click.
            this.setSelectEnabled();

            // With no row highlighted there is no row to place the menu at.
            if (1 > this.lstData.SelectedIndices.Count)
            {
                return;
            }

            //メニュー表示
            if (e.KeyCode == Keys.Apps)
            {
                // 通常コンテキストメニュー
                Point pos = new Point(
                    this.lstData.Items[this.lstData.SelectedIndices[0]].Bounds.X + 10,
                    this.lstData.Items[this.lstData.SelectedIndices[0]].Bounds.Y + 10);

                // The menu is placed 10 pixels inside the first highlighted row and then clamped:
                // Y is kept at most 20 above the list's bottom, X at least 0 and Y at least 20.
                // Example: a row at Y=500 in a list 300 high gives 280, and a row scrolled above
                // the top at Y=-50 gives -40, which is raised to 20. The minimum is applied last,
                // so in a list under 40 pixels high Y ends as 20.
                if (this.lstData.Size.Height - 20 < pos.Y)
                {
                    pos.Y = this.lstData.Size.Height - 20;
                }

                if (0 > pos.X)
                {
                    pos.X = 0;
                }

                if (20 > pos.Y)
                {
                    pos.Y = 20;
                }

                this.mnuSelect.Show(this.lstData, pos);
            }
        }

        //==========[リストビュー マウスアップ]==========
        private void lstData_MouseUp(object sender, MouseEventArgs e)
        {
            // States are refreshed after any mouse release, because a click may change the
            // highlighted rows.
            this.setSelectEnabled();

            if (1 > this.lstData.SelectedIndices.Count)
            {
                return;
            }

            //メニュー表示
            if (e.Button == MouseButtons.Right)
            {
                // 通常コンテキストメニュー表示（一括登録メニューなし）
                Point pos = new Point(
                    e.X + 10,
                    e.Y + 10);
                // The menu opens 10 pixels right of and below the pointer, and only when at least
                // one row is highlighted.
                this.mnuSelect.Show(this.lstData, pos);  // 通常コンテキストメニュー表示
            }
        }

        //==========[OKボタン クリック]==========
        private void btnImport_Acs_Click(object sender, EventArgs e)
        {
            Cursor.Current = Cursors.WaitCursor;
            // A failed limit check sets None, which keeps this modal dialog open; the button sets
            // no DialogResult of its own, so the form's value decides. Yes closes the dialog and
            // is one of the two results the Closing handler lets through without a question. As
            // the form's AcceptButton, Enter also runs this code.
            if (!chkImport())
            {
                Cursor.Current = Cursors.Default;
                this.DialogResult = DialogResult.None;
            }
            else
            {
                // A failed import keeps the dialog open, as a failed check does.
                this.DialogResult = this.importDataSetting() ? DialogResult.Yes : DialogResult.None;
            }

        }

        //==========[BACKボタン クリック]==========
        private void btnBack_Acs_Click(object sender, EventArgs e)
        {
            // No closes the modal dialog without the confirmation in the Closing handler. The
            // window position is stored in the shared settings so it is still available after this
            // form is gone.
            this.DialogResult = DialogResult.No;
            myLDAPImportData.AppSetting.Point = this.Location;
            Cursor.Current = Cursors.WaitCursor;
        }

        //==========[Cancelボタン クリック]==========
        private void btnCancel_Click(object sender, EventArgs e)
        {
            // btnCancel also carries DialogResult.Cancel and is the form's CancelButton, so Escape
            // reaches the same Closing handler. Cancel is neither Yes nor No, so the confirmation
            // question is asked.
            this.Close();
        }

        //==========[フォームクロージング イベント]==========
        private void FLDAPImportSelectRecord_Closing(object sender, System.ComponentModel.CancelEventArgs e)
        {
            // Only Yes (after an import) and No (Back) close without a prompt; Cancel, None and
            // the window's close box all ask first.
            if (this.DialogResult != DialogResult.Yes && this.DialogResult != DialogResult.No)
            {
                // Confirming sets Cancel as the result for the caller, and declining stops the
                // close and brings the dialog back to the front.
                if (DialogResult.Yes == MessageUtl.Question(this, myGetResource(1)))
                {   //中止
                    e.Cancel = false;
                    this.DialogResult = DialogResult.Cancel;
                }
                else
                {
                    e.Cancel = true;
                    this.Activate();
                }
            }
        }

        //==========[フォームアクティベイト イベント]==========
        private void FLDAPImportSelectRecord_Activated(object sender, EventArgs e)
        {
            // Activated fires each time the dialog regains focus, for example after a message box.
            // The flag stops mySetting, which clears and rebuilds the list, from wiping the user's
            // selections.
            if (!myActivate)
            {
                mySetting();
                myActivate = true;
            }

        }

        private void lnkHelp_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Opens the help file set in myInit, using the keyword loaded from the form's
            // resources.
            Help.ShowHelp(this, HelpProvider1.HelpNamespace, this.HelpProvider1.GetHelpKeyword(this));
        }
        #endregion

        #region Privateメソッド
        //==========[初期化]==========
        private void myInit()
        {
            // フォームリソース設定
            myFormResourceSetting(ToolTip1);

            // ヘルプ
            this.HelpProvider1.HelpNamespace = myLDAPImportData.Request.CommonSetting.HelpPath;

            // コンテキストメニューリソース設定
            myContextMenuResourceSetting(this.mnuSelect, "mnuSelect");

            // S/MIMEマーク
            myConstHaveSMime = myGetResource(21);
            // These texts are read before the first activation because setListViewItem writes them
            // into e-mail rows.
            myConstNoneSMime = myGetResource(22);

            return;
        }

        //==========[設定]==========
        private void mySetting()
        {
            // Any exception in this set-up, including the unexpected ImportItem throw below, ends
            // as a warning message. A throw from the title switch leaves the list unbuilt.
            try
            {
                Cursor.Current = Cursors.WaitCursor;
                this.Refresh();
                ////==========[画面初期化]==========

                // キー
                SELECTED_TEXT_SELECT = myGetResource(3);
                // The empty string is used so that rows whose status cell was never written count
                // as unselected. The other three texts must be set before setListViewItem runs,
                // because its duplicate check writes DUP_IN.
                SELECTED_TEXT_UNSELECT = "";
                SELECTED_TEXT_DUP_IN = myGetResource(5);
                SELECTED_TEXT_DUP_ME = myGetResource(6);

                // ウィンドウタイトル
                switch (myLDAPImportData.Request.ImportItem)
                {
                    // ABBR imports keep the title from the form resources.
                    case EImportItem.ABBR:
                        break;
                    case EImportItem.TRACK:
                        // For TRACK, a resource title replaces the default whenever a limit is
                        // set.
                        if (myLDAPImportData.Request.ImportLimitSetting.Limit != ELimit.LIMIT_NO)
                        {
                            this.Text = myGetResource(7);
                        }
                        break;
                    case EImportItem.USER:
                        if (myLDAPImportData.Request.ImportLimitSetting.Limit != ELimit.LIMIT_NO)
                        {
                            // USER with a limit takes the same title as TRACK when server
                            // authentication is on and no track comes with the user, and a
                            // different resource title otherwise.
                            if (myLDAPImportData.Request.UserRequestItems.AuthTypeServer == true && myLDAPImportData.Request.UserRequestItems.TrackOnWith == false)
                            {
                                this.Text = myGetResource(7);
                            }
                            else
                            {
                                this.Text = myGetResource(2);
                            }
                        }
                        break;
                    default:
                        throw new InvalidOperationException(string.Format("Unexpected ImportItem: {0}", myLDAPImportData.Request.ImportItem));
                }


                // リストビュー
                this.initListView();
                this.setListViewItem();
                // Columns are created by setListViewItem, so the sort flags can only be sized
                // after it returns.
                this.mySortAscending = new bool[this.lstData.Columns.Count];

                // Import stays disabled until setListViewSelected counts at least one SELECT row.
                btnImport_Acs.Enabled = false;

                // setListViewItem has highlighted row 0, and every row starts unselected, so only
                // Select is enabled unless that row is DUP_IN.
                setSelectEnabled();

                if (myLDAPImportData.Request.ImportItem != EImportItem.ABBR)
                {
                    // For TRACK and USER, column 1 counts as already ascending, so the first click
                    // on it sorts descending.
                    this.mySortAscending[1] = true;
                }

                // The auto-change options are offered only for ABBR imports whose request asks for
                // them.
                if (myLDAPImportData.Request.AbbrRequestItems.AutoChange
                    && myLDAPImportData.Request.ImportItem == EImportItem.ABBR)
                {
                    grpAutoChange.Visible = true;
                    // FAX hides the e-mail option. The fax option moves up by that height while
                    // the group shrinks and moves down by the same amount, so the group's bottom
                    // edge stays put. Example: a 20-pixel checkbox moves the group top down by 20
                    // and cuts its height by 20.
                    if (myLDAPImportData.SettingData.AbbrSendModeSelected == EAbbrSendMode.FAX)
                    {
                        chkAutoChangeEmailExtraction_Acs.Visible = false;
                        chkAutoChangeFaxCut_Acs.Top -= chkAutoChangeEmailExtraction_Acs.Height;
                        grpAutoChange.Height -= chkAutoChangeEmailExtraction_Acs.Height;
                        grpAutoChange.Top += chkAutoChangeEmailExtraction_Acs.Height;
                    }
                    else
                    {
                        // Other modes hide the fax option and shrink the group the same way,
                        // without moving a checkbox.
                        chkAutoChangeFaxCut_Acs.Visible = false;
                        grpAutoChange.Height -= chkAutoChangeFaxCut_Acs.Height;
                        grpAutoChange.Top += chkAutoChangeFaxCut_Acs.Height;
                    }
                }
                this.Refresh();
                Cursor.Current = Cursors.Default;
            }
            catch (Exception ex)
            {
                MessageUtl.Warning(this, ex.Message);
            }
        }

        //==========[リストビュー 初期化]==========
        private void initListView()
        {
            // Clear removes columns as well as items, so setListViewItem can add a fresh column
            // set.
            this.lstData.BeginUpdate();
            this.lstData.Items.Clear();
            this.lstData.Clear();

            this.lstData.View = View.Details;
            // Multi-select lets Select, Unselect and double click change several rows at once.
            this.lstData.MultiSelect = true;
            this.lstData.FullRowSelect = true;
            this.lstData.GridLines = true;
            this.lstData.AllowColumnReorder = false;
            // Keeps highlighted rows visible while focus is on the Select or Unselect button,
            // which act on those rows.
            this.lstData.HideSelection = false;
            this.lstData.HoverSelection = false;

            this.lstData.HeaderStyle = ColumnHeaderStyle.Clickable;

            this.lstData.EndUpdate();
        }

        //==========[リストビュー 設定]==========
        private void setListViewItem()
        {
            try
            {
                ////リストビューカラム追加

                this.lstData.BeginUpdate();

                // リストビューコラム設定
                lstData.Columns.Add(myGetResource(8), 80, HorizontalAlignment.Left);
                // Column 0 is the status column for every kind, and column 1 holds the key used
                // for the duplicate checks. The columns after them depend on the kind and its
                // settings, and importDataSetting reads SubItems by these same positions.
                switch (myLDAPImportData.Request.ImportItem)
                {
                    case EImportItem.ABBR:
                        lstData.Columns.Add(myGetResource(9), 150, HorizontalAlignment.Left);

                        // 送信モードの設定
                        switch (myLDAPImportData.SettingData.AbbrSendModeSelected)
                        {
                            // E-mail rows get an extra S/MIME column, filled from GetCertStatus
                            // below.
                            case EAbbrSendMode.EMAIL:
                                lstData.Columns.Add(myGetResource(10), 150, HorizontalAlignment.Left);
                                lstData.Columns.Add(myGetResource(20), 80, HorizontalAlignment.Left);
                                break;
                            case EAbbrSendMode.FAX:
                                lstData.Columns.Add(myGetResource(11), 150, HorizontalAlignment.Left);
                                break;
                            case EAbbrSendMode.IFAX:
                                lstData.Columns.Add(myGetResource(12), 150, HorizontalAlignment.Left);
                                break;
                            default:
                                throw new InvalidOperationException(string.Format("Unexpected AbbrSendModeSelected: {0}", myLDAPImportData.SettingData.AbbrSendModeSelected));
                        }
                        break;

                    case EImportItem.TRACK:
                        lstData.Columns.Add(myGetResource(13), 150, HorizontalAlignment.Left);
                        // The password column appears only when the track search settings include
                        // a password.
                        if (myLDAPImportData.SettingData.SearchTrack.Password == true)
                        {
                            lstData.Columns.Add(myGetResource(14), 150, HorizontalAlignment.Left);
                        }
                        break;

                    case EImportItem.USER:
                        lstData.Columns.Add(myGetResource(15), 150, HorizontalAlignment.Left); // ユーザーネーム
                        // The password column appears only with local authentication and the
                        // password setting on; the same test sets idPassword in importDataSetting.
                        if ((myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false) && myLDAPImportData.SettingData.UserPasswordTrackSetting.Password) // ユーザー データの 追加：パスワード（ローカル認証）をする時
                        {
                            lstData.Columns.Add(myGetResource(16), 150, HorizontalAlignment.Left); // パスワード
                        }
                        lstData.Columns.Add(myGetResource(17), 150, HorizontalAlignment.Left); // メールアドレス
                        // The track column depends on TrackOnWith and the Track setting, the same
                        // test that sets idTrack in importDataSetting.
                        if (myLDAPImportData.Request.UserRequestItems.TrackOnWith && myLDAPImportData.SettingData.UserPasswordTrackSetting.Track) // ユーザー データの 追加：トラック（ローカル認証）をする時
                        {
                            lstData.Columns.Add(myGetResource(18), 150, HorizontalAlignment.Left); // トラック
                        }
                        break;

                    default:
                        throw new InvalidOperationException(string.Format("Unexpected ImportItem: {0}", myLDAPImportData.Request.ImportItem));
                }


                // 値作成
                switch (myLDAPImportData.Request.ImportItem)
                {
                    case EImportItem.ABBR:
                        // ImportArrayData is indexed [field, record]. Each c is one record and
                        // each r one field, copied to slot r+1 because slot 0 is the status
                        // column. Example: with 2 fields (upper bound 1), iEmailCol is 2 and a row
                        // starts with 3 slots; for e-mail it grows to 4, and slot 3 holds the
                        // S/MIME text.
                        Int32 iEmailCol = myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(0) + 1;
                        string[] sEmailColArray = new string[myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(0) + 2];
                        for (int c = 0; c <= myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(1); c++)
                        {
                            for (int r = 0; r <= myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(0); r++)
                            {
                                sEmailColArray[r + 1] = myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData[r, c];
                            }

                            // S/MIME
                            if ( myLDAPImportData.SettingData.AbbrSendModeSelected == EAbbrSendMode.EMAIL )
                            {
                                // Adds room for the S/MIME column after the last field.
                                Array.Resize(ref sEmailColArray, iEmailCol + 2);
                                // The certificate list is keyed by the result's column index as
                                // text. The row keeps that index in its Tag, which the import
                                // below looks the certificate up by, whatever the sort.
                                sEmailColArray[iEmailCol + 1] = GetCertStatus(c.ToString());
                            }

                            // Tag is set only on ABBR rows; TRACK and USER rows leave it null.
                            lstData.Items.Add(new ListViewItem(sEmailColArray)).Tag = c;
                        }
                        break;

                    case EImportItem.USER:
                        // USER rows come from the same SearchAbbrUser result as ABBR rows, with
                        // field r in slot r+1, so the field order has to match the columns added
                        // above.
                        string[] sUserArray = new string[myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(0) + 2];

                        for (int c = 0; c <= myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(1); c++)
                        {
                            for (int r = 0; r <= myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(0); r++)
                            {
                                sUserArray[r + 1] = myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData[r, c];
                            }

                            lstData.Items.Add(new ListViewItem(sUserArray));
                        }
                        break;

                    case EImportItem.TRACK:
                        string[] sTrackArray = new string[myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(0) + 2];

                        for (int c = 0; c <= myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(1); c++)
                        {
                            for (int r = 0; r <= myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(0); r++)
                            {
                                sTrackArray[r + 1] = myLDAPImportData.SettingData.SearchTrack.ImportArrayData[r, c];
                            }

                            // The password goes into the last slot and overwrites whatever the
                            // record's last field put there. With PasswordToSame it is the
                            // record's first field; otherwise it is the fixed PasswordToTextValue.
                            if (myLDAPImportData.SettingData.SearchTrack.Password)
                            {
                                if (myLDAPImportData.SettingData.SearchTrack.PasswordToSame)
                                {
                                    sTrackArray[sTrackArray.GetUpperBound(0)] = myLDAPImportData.SettingData.SearchTrack.ImportArrayData[0, c];
                                }
                                else
                                {
                                    sTrackArray[sTrackArray.GetUpperBound(0)] = myLDAPImportData.SettingData.SearchTrack.PasswordToTextValue;
                                }
                            }
                            lstData.Items.Add(new ListViewItem(sTrackArray));
                        }
                        break;
                    default:
                        throw new InvalidOperationException(string.Format("Unexpected ImportItem: {0}", myLDAPImportData.Request.ImportItem));
                }


                // 重複チェック
                if (myLDAPImportData.Request.ImportItem == EImportItem.TRACK)
                {
                    // Any row whose key column equals an entry of the request's track key list
                    // becomes DUP_IN. Every key is checked for every row, so a row matching
                    // several entries ends the same way.
                    if (myLDAPImportData.Request.TrackRequestItems.KeyList != null)
                    {
                        // 登録トラック名と比較する
                        for (int i = 0; i < this.lstData.Items.Count; i++)
                        {
                            for (int l = 0; l < myLDAPImportData.Request.TrackRequestItems.KeyList.Count; l++)
                            {
                                if (this.lstData.Items[i].SubItems[1].Text == myLDAPImportData.Request.TrackRequestItems.KeyList[l].ToString())
                                {
                                    this.lstData.Items[i].SubItems[0].Text = SELECTED_TEXT_DUP_IN;
                                }
                            }
                        }
                    }
                }
                else if (myLDAPImportData.Request.ImportItem == EImportItem.USER)
                {
                    // The same marking for users, compared against the user key list.
                    if (myLDAPImportData.Request.UserRequestItems != null)
                    {
                        // 登録ユーザー名と比較する
                        for (int i = 0; i < this.lstData.Items.Count; i++)
                        {
                            for (int l = 0; l < myLDAPImportData.Request.UserRequestItems.KeyList.Count; l++)
                            {
                                if (this.lstData.Items[i].SubItems[1].Text == myLDAPImportData.Request.UserRequestItems.KeyList[l].ToString())
                                {
                                    this.lstData.Items[i].SubItems[0].Text = SELECTED_TEXT_DUP_IN;
                                }
                            }
                        }
                    }
                }


                // カラム幅調整（コンテンツ以上、ヘッダー未満に）
                for (int i = 0; i < lstData.Columns.Count; i++)
                {
                    // Replaces the fixed widths given above with the ListView autosize setting.
                    lstData.Columns[i].Width = -2;
                }


                // Highlights the first row; with no search results this indexing throws, and the
                // catch reports it.
                this.lstData.Items[0].Selected = true;
                btnSelect_Acs.Focus();
                lstData.Focus();

                this.lstData.EndUpdate();


                // リスト一覧の件数
                lblListCount_No.Text = this.lstData.Items.Count.ToString();


            }
            catch (Exception ex)
            {
                MessageUtl.Warning(this, ex.Message);
            }
        }

        //==========[OKボタン チェック]==========
        private Boolean chkImport()
        {

            try
            {
                // The selected count is parsed from lblSelectCount_No, which setListViewSelected
                // keeps equal to the number of SELECT rows.
                switch (myLDAPImportData.Request.ImportLimitSetting.Limit)
                {
                    // ImportStartRow chooses the cap: ListStartRowCount when a start row is given,
                    // otherwise ListSelectRowCount. The cap itself is allowed, so with a cap of
                    // 100, 100 selected rows pass and 101 fail with a warning that names 100.
                    case ELimit.LIST_SELECT:
                        // 画面で選択されたリストの件数チェック
                        if (myLDAPImportData.SettingData.ImportStartRow)
                        {
                            // 開始行指定有りの場合
                            if (myLDAPImportData.Request.ImportLimitSetting.ListStartRowCount >=
                               Convert.ToInt32(lblSelectCount_No.Text))
                            {
                                // 上限値内の場合
                                break;
                            }
                            // 上限値以上の場合

                            MessageUtl.Warning(this, string.Format(
                                myGetResource(19),
                                myLDAPImportData.Request.ImportLimitSetting.ListStartRowCount));

                            lstData.Focus();
                            return false;

                        }
                        // 開始行指定無しの場合
                        if (myLDAPImportData.Request.ImportLimitSetting.ListSelectRowCount >=
                           Convert.ToInt32(lblSelectCount_No.Text))
                        {
                            // 上限値内の場合
                            break;
                        }
                        // 上限値以上の場合

                        MessageUtl.Warning(this, string.Format(
                            myGetResource(19),
                            myLDAPImportData.Request.ImportLimitSetting.ListSelectRowCount));

                        lstData.Focus();
                        return false;
                    // Compared with LimitMaxRowCount the same way.
                    case ELimit.LIMIT_YES:
                        // MFP登録可能最大件数との比較

                        // 上限数内の場合
                        if (myLDAPImportData.Request.ImportLimitSetting.LimitMaxRowCount >=
                           Convert.ToInt32(lblSelectCount_No.Text))
                        {
                            break;
                        }

                        // 上限値以上の場合
                        MessageUtl.Warning(this, string.Format(
                            myGetResource(19),
                            myLDAPImportData.Request.ImportLimitSetting.LimitMaxRowCount));

                        lstData.Focus();
                        return false;

                    // No cap, so any count passes.
                    case ELimit.LIMIT_NO:
                        break;
                    default:
                        throw new InvalidOperationException(string.Format("Unexpected Limit: {0}", myLDAPImportData.Request.ImportLimitSetting.Limit));
                    
                }
                return true;
            }
            catch (Exception ex)
            {
                MessageUtl.Warning(this, ex.Message);
            }

            return true;
        }

        //==========[選択データの設定 処理]==========
        private Boolean importDataSetting()
        {
            try
            {
                // Each SELECT row becomes one Hashtable keyed by the kind's key enum and is
                // appended to the matching collection in the result's device data. DUP_IN, DUP_ME
                // and unselected rows are left out.
                switch (myLDAPImportData.Request.ImportItem)
                {
                    case EImportItem.ABBR:
                        // リストビューの設定
                        for (int i = 0; i < this.lstData.Items.Count; i++)
                        {
                            // selectに設定されているか
                            if (this.lstData.Items[i].Text == SELECTED_TEXT_SELECT
                                && this.lstData.Items[i].SubItems[1].Text != string.Empty)
                            {
                                // Reached only for SELECT rows with a non-empty name in column 1.
                                Hashtable htAbbrItems = new Hashtable();

                                switch (myLDAPImportData.SettingData.AbbrSendModeSelected)
                                {
                                    case EAbbrSendMode.EMAIL:
                                        // In every send mode, column 2 holds the destination; only
                                        // the key it is stored under changes.
                                        htAbbrItems.Add(EAbbrKey.AbbrName, this.lstData.Items[i].SubItems[1].Text); // 宛先名
                                        htAbbrItems.Add(EAbbrKey.SendMode, ESendMode.Email.ToString()); // 送信方法
                                        htAbbrItems.Add(EAbbrKey.EmailToInfo, this.lstData.Items[i].SubItems[2].Text); // 送信先情報
                                        // 証明書
                                        if (null != myLDAPImportData.Request.X509List
                                            && myLDAPImportData.Request.X509List.ContainsKey(this.lstData.Items[i].Tag.ToString()))
                                        {
                                            // One X509List entry supplies both the certificate
                                            // bytes and their length as text. Rows without an
                                            // entry get no certificate keys at all.
                                            htAbbrItems.Add(EAbbrKey.CertData, (Byte[])myLDAPImportData.Request.X509List[this.lstData.Items[i].Tag.ToString()]); // Cert本体
                                            htAbbrItems.Add(EAbbrKey.CertSize,
                                                ((Byte[])myLDAPImportData.Request.X509List[this.lstData.Items[i].Tag.ToString()]).Length.ToString()); // Cert Size
                                            htAbbrItems.Add(EAbbrKey.CertAddressType, "Abbr"); // Cert AdressType
                                        }
                                        break;
                                    case EAbbrSendMode.FAX:
                                        htAbbrItems.Add(EAbbrKey.AbbrName, this.lstData.Items[i].SubItems[1].Text); // 宛先名
                                        htAbbrItems.Add(EAbbrKey.SendMode, ESendMode.Fax.ToString()); // 送信方法
                                        htAbbrItems.Add(EAbbrKey.FaxPhoneNumber, this.lstData.Items[i].SubItems[2].Text); // 送信先情報
                                        break;
                                    case EAbbrSendMode.IFAX:
                                        htAbbrItems.Add(EAbbrKey.AbbrName, this.lstData.Items[i].SubItems[1].Text); // 宛先名
                                        htAbbrItems.Add(EAbbrKey.SendMode, ESendMode.Ifax.ToString()); // 送信方法
                                        htAbbrItems.Add(EAbbrKey.IFaxToInfo, this.lstData.Items[i].SubItems[2].Text); // 送信先情報
                                        break;
                                    default:
                                        throw new InvalidOperationException(string.Format("Unexpected AbbrSendModeSelected: {0}", myLDAPImportData.SettingData.AbbrSendModeSelected));
                                }

                                htAbbrItems.Add(EAbbrKey.EditFlag, EEditFlag.Registered); // 編集フラグ
                                // The search key comes from CommonUtl.GetSearchKey, which is given
                                // the window handle, the name and the IsJapan setting.
                                htAbbrItems.Add(EAbbrKey.SerchKey, CommonUtl.GetSearchKey(this.Handle, this.lstData.Items[i].SubItems[1].Text, myLDAPImportData.Request.CommonSetting.IsJapan));

                                myLDAPImportData.Result.DeviceData.AbbrCollection.Add(htAbbrItems);
                            }
                        }

                        // All three checkbox states are copied, including those of hidden
                        // checkboxes.
                        myLDAPImportData.Result.AbbrAutoChange.NameMaxLength = chkAutoChangeNameMaxLength_Acs.Checked;
                        myLDAPImportData.Result.AbbrAutoChange.EmailExtraction = chkAutoChangeEmailExtraction_Acs.Checked;
                        myLDAPImportData.Result.AbbrAutoChange.FaxCut = chkAutoChangeFaxCut_Acs.Checked;

                        break;
                    case EImportItem.TRACK:

                        // リストビューの設定
                        for (int i = 0; i < this.lstData.Items.Count; i++)
                        {
                            // selectに設定されているか
                            if (this.lstData.Items[i].Text == SELECTED_TEXT_SELECT)
                            {
                                Hashtable htTrackItems = new Hashtable();

                                htTrackItems.Add(ETrackKey.TrackName, this.lstData.Items[i].SubItems[1].Text); // トラック名

                                if (myLDAPImportData.SettingData.SearchTrack.Password)
                                {
                                    // Column 2 is read as the password only when the password
                                    // column was added.
                                    htTrackItems.Add(ETrackKey.TrackPassword, this.lstData.Items[i].SubItems[2].Text); // パスワード
                                }

                                htTrackItems.Add(ETrackKey.EditFlag, EEditFlag.Registered); // 編集フラグ

                                myLDAPImportData.Result.DeviceData.TrackCollection.Add(htTrackItems);
                            }
                        }
                        break;

                    case EImportItem.USER:
                        // These positions mirror the USER columns built in setListViewItem, and -1
                        // means the column is absent. Example: local authentication with passwords
                        // and tracks gives password 2, address 3 and track 4; server
                        // authentication with tracks gives no password, address 2 and track 3.
                        int idPassword = (!myLDAPImportData.Request.UserRequestItems.AuthTypeServer && myLDAPImportData.SettingData.UserPasswordTrackSetting.Password) ? 2 : -1;
                        int idAddress = (-1 != idPassword) ? 3 : 2;
                        int idTrack = -1;
                        if (myLDAPImportData.Request.UserRequestItems.TrackOnWith && myLDAPImportData.SettingData.UserPasswordTrackSetting.Track)
                        {
                            idTrack = (-1 != idPassword) ? 4 : 3;
                        }

                        // リストビューの設定
                        for (int i = 0; i < this.lstData.Items.Count; i++)
                        {
                            // selectに設定されているか
                            if (this.lstData.Items[i].Text == SELECTED_TEXT_SELECT)
                            {
                                Hashtable htUserItems = new Hashtable();

                                htUserItems.Add(EUserKey.UserName, this.lstData.Items[i].SubItems[1].Text); // ユーザー名

                                if (-1 != idPassword)
                                {
                                    htUserItems.Add(EUserKey.Password, this.lstData.Items[i].SubItems[idPassword].Text); // パスワード
                                }

                                htUserItems.Add(EUserKey.Address, this.lstData.Items[i].SubItems[idAddress].Text); // アドレス

                                if (-1 != idTrack)
                                {
                                    htUserItems.Add(EUserKey.TrackName, this.lstData.Items[i].SubItems[idTrack].Text); // トラック名
                                }

                                htUserItems.Add(EUserKey.EditFlag, EEditFlag.Registered); // 編集フラグ

                                myLDAPImportData.Result.DeviceData.UserCollection.Add(htUserItems);
                            }
                        }

                        break;
                    default:
                        throw new InvalidOperationException(string.Format("Unexpected ImportItem: {0}", myLDAPImportData.Request.ImportItem));
                }
                return true;
            }
            catch (Exception ex)
            {
                MessageUtl.Warning(this, ex.Message);
            }

            // The entries added before the error are dropped, so none of them is imported later.
            myLDAPImportData.Result.DeviceData = new Data.Info.Parameter.CDeviceData();
            return false;
        }

        /// <summary>
        /// Central handler for every select and unselect action. It sets the status of each
        /// highlighted row except DUP_IN rows, and for TRACK and USER it recomputes the duplicate
        /// marks over the whole list. It then recounts SELECT rows into lblSelectCount_No, enables
        /// Import only when that count is above zero, and refreshes the button and menu states.
        /// </summary>
        private void setListViewSelected(Boolean blnSelect)
        {
            if (1 > this.lstData.SelectedIndices.Count)
            {
                return;
            }

            Cursor.Current = Cursors.WaitCursor;

            for (int i = 0; i < this.lstData.SelectedIndices.Count; i++)
            {
                // リストビューを選択状態に
                if (this.lstData.Items[this.lstData.SelectedIndices[i]].Text != SELECTED_TEXT_DUP_IN)
                {
                    this.lstData.Items[this.lstData.SelectedIndices[i]].Text = blnSelect ? SELECTED_TEXT_SELECT : SELECTED_TEXT_UNSELECT;
                }
            }


            // 内部一致チェック
            if (myLDAPImportData.Request.ImportItem != EImportItem.ABBR)
            {
                // チェック前に全部の重複状態を解除
                for (int i = 0; i < this.lstData.Items.Count; i++)
                {
                    // Every DUP_ME row goes back to SELECT first, so a clash that has been removed
                    // no longer marks the remaining row. Example: rows 2 and 5 share a key and are
                    // both DUP_ME; unselecting row 5 empties its status, and row 2 returns to
                    // SELECT here and stays so.
                    if (this.lstData.Items[i].Text == SELECTED_TEXT_DUP_ME)
                    {
                        this.lstData.Items[i].Text = SELECTED_TEXT_SELECT;
                    }

                }

                // 一致する行を探す
                this.mySelectAndKeys = new String[2, this.lstData.Items.Count]; // 0:ステータス、1:Keyの順
                for (int i = 0; i < this.lstData.Items.Count; i++)
                {
                    this.mySelectAndKeys[0, i] = this.lstData.Items[i].SubItems[0].Text;
                    this.mySelectAndKeys[1, i] = this.lstData.Items[i].SubItems[1].Text;
                }

                // 一致する行を調べる
                for (int i = 0; i <= this.lstData.Items.Count - 1; i++)
                {
                    // Each SELECT row is compared with every later row that is SELECT or DUP_ME,
                    // and equal keys mark both. The inner loop continues after a match, so every
                    // copy of a key is caught. Example: keys A, B, A, all selected, give DUP_ME,
                    // SELECT, DUP_ME, and the count is 1. The work grows with the square of the
                    // row count.
                    if (this.mySelectAndKeys[0, i] == SELECTED_TEXT_SELECT)
                    {
                        for (int j = i + 1; j <= this.lstData.Items.Count - 1; j++)
                        {
                            if ((this.mySelectAndKeys[0, j] == SELECTED_TEXT_SELECT
                                    || this.mySelectAndKeys[0, j] == SELECTED_TEXT_DUP_ME)
                                && this.mySelectAndKeys[1, i] == this.mySelectAndKeys[1, j])
                            {
                                this.mySelectAndKeys[0, i] = SELECTED_TEXT_DUP_ME;
                                this.mySelectAndKeys[0, j] = SELECTED_TEXT_DUP_ME;
                                this.lstData.Items[i].Text = SELECTED_TEXT_DUP_ME;
                                this.lstData.Items[j].Text = SELECTED_TEXT_DUP_ME;
                            }
                        }
                    }
                }
            }

            // 選択行数更新
            Int32 iSelectCount = 0;
            // Only SELECT rows count. DUP_ME rows are excluded, so selecting nothing but clashing
            // rows leaves Import disabled.
            for (Int32 i = 0; i <= this.lstData.Items.Count - 1; i++)
            {
                if (this.lstData.Items[i].Text == SELECTED_TEXT_SELECT)
                {
                    iSelectCount += 1;
                }
            }
            lblSelectCount_No.Text = iSelectCount.ToString();

            btnImport_Acs.Enabled = (0 < iSelectCount);

            setSelectEnabled();

            Cursor.Current = Cursors.Default;

        }

        //====================[Select/UnSelect メニュー活性化]=================
        private void setSelectEnabled()
        {
            if (1 > this.lstData.SelectedIndices.Count)
            {
                btnSelect_Acs.Enabled = false;
                btnUnSelect_Acs.Enabled = false;
                mnuSelect_Select.Enabled = false;
                mnuSelect_UnSelect.Enabled = false;
                return;
            }

            Cursor.Current = Cursors.WaitCursor;

            Boolean blnSelect = false;
            Boolean blnUnSelect = false;

            // Select is enabled when any highlighted row is unselected, and Unselect when any is
            // SELECT or DUP_ME; once a flag is set, its check is skipped for the remaining rows.
            // DUP_IN rows enable neither, so highlighting only such rows disables both.
            for (int i = 0; i < this.lstData.SelectedIndices.Count; i++)
            {
                if (false == blnUnSelect)
                {
                    if (this.lstData.SelectedItems[i].Text == SELECTED_TEXT_UNSELECT)
                    {
                        blnUnSelect = true;
                    }
                }

                if (false == blnSelect)
                {
                    if (this.lstData.SelectedItems[i].Text == SELECTED_TEXT_SELECT
                        || this.lstData.SelectedItems[i].Text == SELECTED_TEXT_DUP_ME)
                    {
                        blnSelect = true;
                    }
                }
            }

            btnSelect_Acs.Enabled = blnUnSelect;
            btnUnSelect_Acs.Enabled = blnSelect;
            mnuSelect_Select.Enabled = blnUnSelect;
            mnuSelect_UnSelect.Enabled = blnSelect;

            Cursor.Current = Cursors.Default;
        }

        #endregion

        #region S/MIME
        /// <summary>
        /// Returns the have or none S/MIME text for the record index given as text.
        /// </summary>
        private String GetCertStatus(String sKey)
        {
            if ( HaveCertFile(sKey) )
            {
                return myConstHaveSMime ;
            }
            return myConstNoneSMime ;
        }

        /// <summary>
        /// True only when the request holds a non-empty certificate list with an entry under sKey;
        /// a null list gives false.
        /// </summary>
        private Boolean HaveCertFile(String sKey)
        {
            // 証明書リストが無い
            if (null == myLDAPImportData.Request.X509List
                    || 0 == myLDAPImportData.Request.X509List.Count)
                return false;

            // キーに対する値を持っていない
            if (!myLDAPImportData.Request.X509List.ContainsKey(sKey))
                return false;

            return true;
        }
        #endregion
    }
}
