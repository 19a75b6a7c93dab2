/*
 * Shows a dialog where the user picks how rows are limited on import and, for ABBR imports, a send
 * mode, then writes those choices back into the shared CLDAPImportData. The constructor stores
 * that object, and myInit fills the controls from its Request and from any earlier SettingData.
 * btnNext_Acs_Click copies the selections into SettingData and closes the dialog with
 * DialogResult.Yes. Any other close goes through FImportLimitSetting_Closing, which asks for
 * confirmation and then either closes with Cancel or keeps the dialog open.
 */
using System;
using System.Windows.Forms;

using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.FFixed;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Common {
    /// <summary>
    /// <LI>機能： 動的読み込み設定画面クラス</LI>
    /// <LI>補足： なし</LI>
    /// </summary>
    internal partial class FImportLimitSetting : FDialog {

        #region フィールド
        /// <summary>
        /// Shared import state passed in by the caller. It is read by myInit and written by
        /// btnNext_Acs_Click, so the caller sees the choices in the same object.
        /// </summary>
        private CLDAPImportData myLDAPImportData;
        #endregion

        #region コンストラクタ
        /// <summary>
        /// <ITEM>機能： 動的読み込み設定画面のコンストラクタ</ITEM>
        /// <ITEM>引数： LDAPImportData 共通設定</ITEM>
        /// </summary>
        public FImportLimitSetting(CLDAPImportData objLDAPImportData) {
            this.InitializeComponent();
            myLDAPImportData = objLDAPImportData;

            // myInit must run after myLDAPImportData is assigned, because it reads Request and
            // SettingData from it.
            this.myInit();
        }
        #endregion

        #region イベントハンドラ
        /// <summary>
        /// <ITEM>機能： 読み込み行数設定ボタン押下</ITEM>
        /// </summary>
        private void btnNext_Acs_Click(Object sender, EventArgs e) {
            Cursor.Current = Cursors.WaitCursor;

            // Marks the settings as saved, so a later myInit on the same data restores these
            // choices instead of the defaults.
            myLDAPImportData.SettingData.ImportLimitSetting = true;
            // Only the start option counts as true; any other state, including a hidden row panel
            // where the select option stays checked by default, stores false.
            myLDAPImportData.SettingData.ImportStartRow = this.rdoFromStartRowCount_Acs.Checked;

            // 送信モードの保持
            if (myLDAPImportData.Request.ImportItem == EImportItem.ABBR) {
                if (this.rdoEmail_Acs.Checked) {
                    myLDAPImportData.SettingData.AbbrSendModeSelected = EAbbrSendMode.EMAIL;
                } else if (this.rdoFax_Acs.Checked) {
                    myLDAPImportData.SettingData.AbbrSendModeSelected = EAbbrSendMode.FAX;
                } else {
                    // Reached when neither e-mail nor fax is checked, so IFAX is the fallback.
                    myLDAPImportData.SettingData.AbbrSendModeSelected = EAbbrSendMode.IFAX;
                }
            }

            // The dialog position is kept in the application settings.
            myLDAPImportData.AppSetting.Point = this.Location;
            // Setting DialogResult on a modal form closes it, and the value Yes lets the Closing
            // handler skip the confirmation.
            this.DialogResult = DialogResult.Yes;
        }

        /// <summary>
        /// <ITEM>機能： キャンセルボタン押下</ITEM>
        /// </summary>
        private void btnCancel_Click(Object sender, EventArgs e) {
            // The Closing handler sees a result other than Yes or No here, so the user is asked
            // before the dialog closes.
            Close();
        }

        /// <summary>
        /// <ITEM>機能： 動的読込み設定の終了</ITEM>
        /// </summary>
        private void FImportLimitSetting_Closing(Object sender, System.ComponentModel.CancelEventArgs e) {
            // Any result other than Yes or No triggers the question, for example the Cancel
            // button, the Escape key through CancelButton, or the title-bar close box.
            if (!((this.DialogResult == DialogResult.Yes) | (this.DialogResult == DialogResult.No))) {        // 「OK」、「いいえ」押下で強制終了の場合スルー
                if (MessageUtl.Question(this, this.myGetResource(2)) == DialogResult.Yes) {        // 処理を終了しますか？
                    e.Cancel = false;
                    this.DialogResult = DialogResult.Cancel;
                } else {
                    // Answering No keeps the dialog open and returns focus to it.
                    e.Cancel = true;
                    this.Activate();
                }
            }
        }

        /// <summary>
        /// <ITEM>機能： リンクラベルのクリック</ITEM>
        /// </summary>
        private void lnkHelp_LinkClicked(Object sender, LinkLabelLinkClickedEventArgs e) {
            // Opens the help file set in myInit at the keyword stored for this form.
            Help.ShowHelp(this, this.HelpProvider1.HelpNamespace, this.HelpProvider1.GetHelpKeyword(this));
        }
        #endregion

        #region プライベート メソッド
        /// <summary>
        /// <ITEM>機能： 初期化</ITEM>
        /// <ITEM>補足： 呼び出し画面から受け取ったLDAPImportDataをもとに各情報を初期化</ITEM>
        /// </summary>
        private void myInit() {
            try {
                Cursor.Current = Cursors.WaitCursor;

                this.myFormResourceSetting(this.ToolTip1);

                this.HelpProvider1.HelpNamespace = myLDAPImportData.Request.CommonSetting.HelpPath;

                // A Limit of 0 shows the row panel with the stored counts; any other value hides
                // it. Example: ListStartRowCount 1 and ListSelectRowCount 0 show "1" and "0",
                // check the start option, and disable the select option with its labels.
                if (myLDAPImportData.Request.ImportLimitSetting.Limit == 0) {
                    this.lblFromStartRowCount_No.Text = myLDAPImportData.Request.ImportLimitSetting.ListStartRowCount.ToString();
                    this.lblFromSelectRowCount_No.Text = myLDAPImportData.Request.ImportLimitSetting.ListSelectRowCount.ToString();
                    if (myLDAPImportData.Request.ImportLimitSetting.ListSelectRowCount < 1) {
                        this.rdoFromStartRowCount_Acs.Checked = true;
                        this.rdoFromSelectRowCount_Acs.Enabled = false;
                        this.lblFromSelectRowCount.Enabled = false;
                        this.lblFromSelectRowCount_No.Enabled = false;
                    }
                } else {
                    this.pnlImportRow.Visible = false;
                }

                switch (myLDAPImportData.Request.ImportItem) {
                    case EImportItem.ABBR:
                        // Each send mode is shown only if the request allows it. rdoEmail_Acs is
                        // checked by default, so without e-mail the first allowed mode is checked
                        // instead and a hidden mode is not saved while another is allowed.
                        this.rdoEmail_Acs.Visible = myLDAPImportData.Request.AbbrRequestItems.SendModeOptions.Email;
                        this.rdoFax_Acs.Visible = myLDAPImportData.Request.AbbrRequestItems.SendModeOptions.Fax;
                        this.rdoIFax_Acs.Visible = myLDAPImportData.Request.AbbrRequestItems.SendModeOptions.IFax;
                        if (!myLDAPImportData.Request.AbbrRequestItems.SendModeOptions.Email) {
                            if (myLDAPImportData.Request.AbbrRequestItems.SendModeOptions.Fax) {
                                this.rdoFax_Acs.Checked = true;
                            } else if (myLDAPImportData.Request.AbbrRequestItems.SendModeOptions.IFax) {
                                this.rdoIFax_Acs.Checked = true;
                            }
                        }
                        break;
                    case EImportItem.TRACK:
                        this.pnlSendModeSelect.Visible = false;
                        break;                
                    case EImportItem.USER:
                        this.pnlSendModeSelect.Visible = false;
                        // The title is replaced when AuthTypeServer is false or TrackOnWith is
                        // true.
                        if ((myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false) || myLDAPImportData.Request.UserRequestItems.TrackOnWith) {
                            this.Text = this.myGetResource(1);
                        }
                        break;

                    // Any other ImportItem throws. The catch below only shows the message, so the
                    // saved-choice restore and the cursor reset are skipped.
                    default:
                        throw new InvalidOperationException(string.Format("Unexpected ImportItem: {0}", myLDAPImportData.Request.ImportItem));
                }

                // Saved choices are applied after the defaults above, so a saved start-row or
                // selection choice overrides them; a saved selection choice gives way to the start
                // option while rdoFromSelectRowCount_Acs is disabled.
                if (myLDAPImportData.SettingData.ImportLimitSetting) {
                    if (myLDAPImportData.SettingData.ImportStartRow || !this.rdoFromSelectRowCount_Acs.Enabled) {
                        this.rdoFromStartRowCount_Acs.Checked = true;
                    } else {
                        this.rdoFromSelectRowCount_Acs.Checked = true;
                    }
                    
                    // 送信モードの初期表示
                    if (myLDAPImportData.Request.ImportItem == EImportItem.ABBR) {
                        // Restores the saved send mode over the default chosen above; an unknown
                        // value throws into the catch.
                        switch (myLDAPImportData.SettingData.AbbrSendModeSelected) {
                            case EAbbrSendMode.EMAIL:
                                this.rdoEmail_Acs.Checked = true;
                                break;
                            case EAbbrSendMode.FAX:
                                this.rdoFax_Acs.Checked = true;
                                break;
                            case EAbbrSendMode.IFAX:
                                this.rdoIFax_Acs.Checked = true;
                                break;
                            default:
                                throw new InvalidOperationException(string.Format("Unexpected AbbrSendModeSelected: {0}", myLDAPImportData.SettingData.AbbrSendModeSelected));
                        }
                    }
                }

                Cursor.Current = Cursors.Default;
            } catch (Exception err) {
                // Errors during init are shown as a warning, and the constructor still completes
                // with whatever was set so far.
                MessageUtl.Warning(this, err.Message);
            }
        
        }
        #endregion
    }
}
