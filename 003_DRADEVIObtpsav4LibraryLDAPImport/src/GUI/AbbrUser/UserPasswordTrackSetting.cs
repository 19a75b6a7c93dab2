/*
 * Two comparers order ListViewItems by the text of one sub-item, ascending or reversed.
 * FUserPasswordTrackSetting is a wizard dialog that takes the shared CLDAPImportData in its
 * constructor. On first activation it shows or hides the password and track panels from the
 * request's user items, fills the attribute combos with fixed choices and loads the stored
 * UserPasswordTrackSetting into the controls. Next validates the free-text password, writes the
 * controls back and returns Yes. Back replaces the setting with a new object and returns No, and
 * any other close asks for confirmation. Both Next and Back save the form location to
 * AppSetting.Point.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Data;
using System.Text;
using System.Windows.Forms;

using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.AbbrUser
{
    #region ListViewItemComparer
    /// <summary>
    /// Uses string.Compare, which is culture-sensitive. The parameterless constructor sorts on
    /// column index 0.
    /// </summary>
    class ListViewItemComparerAscending : System.Collections.IComparer
    {
        private int col;
        public ListViewItemComparerAscending()
        {
            col = 0;
        }
        public ListViewItemComparerAscending(int column)
        {
            col = column;
        }
        /// <summary>
        /// Both arguments must be ListViewItems with at least col+1 sub-items, or the cast or the
        /// SubItems index throws.
        /// </summary>
        int System.Collections.IComparer.Compare(object x, object y)
        {
            return string.Compare(((ListViewItem)(x)).SubItems[col].Text,
                ((ListViewItem)(y)).SubItems[col].Text);
        }
    }
    /// <summary>
    /// Reverses the ascending order by inverting the comparison result; equal texts yield 0.
    /// </summary>
    class ListViewItemComparerDescending : System.Collections.IComparer
    {
        private int col;
        public ListViewItemComparerDescending()
        {
            col = 0;
        }
        public ListViewItemComparerDescending(int column)
        {
            col = column;
        }
        int System.Collections.IComparer.Compare(object x, object y)
        {
            // Any positive result means x comes after y, so x sorts first.
            int result = string.Compare(((ListViewItem)(x)).SubItems[col].Text,
                ((ListViewItem)(y)).SubItems[col].Text);
            if (result > 0)
            {
                return -1;
            }
            else if (result < 0)
            {
                return 1;
            }
            else
            {
                return 0;
            }
        }
    }
    #endregion

    internal class FUserPasswordTrackSetting : FDialog
    {
        #region Component Designer generated code

        /// <summary>
        /// Builds the controls from the form's resources and wires events. The two track radio
        /// buttons share the track checkbox's handler, and the two password radio buttons share the
        /// password checkbox's handler, so any toggle reruns the same enable logic. The password
        /// checkbox starts checked.
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FUserPasswordTrackSetting));
            this.pnlTrackSetting = new System.Windows.Forms.Panel();
            this.grpTrackSetting = new System.Windows.Forms.GroupBox();
            this.rdoTrackFromAttribute_Acs = new System.Windows.Forms.RadioButton();
            this.rdoTrackFromOU_Acs = new System.Windows.Forms.RadioButton();
            this.chkTrack_Acs = new System.Windows.Forms.CheckBox();
            this.cmbTrackFromAttribute = new System.Windows.Forms.ComboBox();
            this.pnlPasswordSetting = new System.Windows.Forms.Panel();
            this.grpPassWord = new System.Windows.Forms.GroupBox();
            this.txtPassWord = new System.Windows.Forms.TextBox();
            this.cmbPassword = new System.Windows.Forms.ComboBox();
            this.rdoPasswordComboBox_Acs = new System.Windows.Forms.RadioButton();
            this.rdoPasswordTextBox_Acs = new System.Windows.Forms.RadioButton();
            this.chkPassword_Acs = new System.Windows.Forms.CheckBox();
            this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this.btnBack_Acs = new System.Windows.Forms.Button();
            this.btnNext_Acs = new System.Windows.Forms.Button();
            this.btnCancel = new System.Windows.Forms.Button();
            this.HelpProvider1 = new System.Windows.Forms.HelpProvider();
            this.pnlWizardBottom = new System.Windows.Forms.Panel();
            this.lnkHelp = new System.Windows.Forms.LinkLabel();
            this.pnlTrackSetting.SuspendLayout();
            this.grpTrackSetting.SuspendLayout();
            this.pnlPasswordSetting.SuspendLayout();
            this.grpPassWord.SuspendLayout();
            this.pnlWizardBottom.SuspendLayout();
            this.SuspendLayout();
            // 
            // pnlTrackSetting
            // 
            this.pnlTrackSetting.Controls.Add(this.grpTrackSetting);
            resources.ApplyResources(this.pnlTrackSetting, "pnlTrackSetting");
            this.pnlTrackSetting.Name = "pnlTrackSetting";
            // 
            // grpTrackSetting
            // 
            this.grpTrackSetting.Controls.Add(this.rdoTrackFromAttribute_Acs);
            this.grpTrackSetting.Controls.Add(this.rdoTrackFromOU_Acs);
            this.grpTrackSetting.Controls.Add(this.chkTrack_Acs);
            this.grpTrackSetting.Controls.Add(this.cmbTrackFromAttribute);
            resources.ApplyResources(this.grpTrackSetting, "grpTrackSetting");
            this.grpTrackSetting.Name = "grpTrackSetting";
            this.grpTrackSetting.TabStop = false;
            // 
            // rdoTrackFromAttribute_Acs
            // 
            resources.ApplyResources(this.rdoTrackFromAttribute_Acs, "rdoTrackFromAttribute_Acs");
            this.rdoTrackFromAttribute_Acs.Name = "rdoTrackFromAttribute_Acs";
            this.ToolTip1.SetToolTip(this.rdoTrackFromAttribute_Acs, resources.GetString("rdoTrackFromAttribute_Acs.ToolTip"));
            this.rdoTrackFromAttribute_Acs.CheckedChanged += new System.EventHandler(this.chkTrack_Acs_CheckedChanged);
            // 
            // rdoTrackFromOU_Acs
            // 
            resources.ApplyResources(this.rdoTrackFromOU_Acs, "rdoTrackFromOU_Acs");
            this.rdoTrackFromOU_Acs.Name = "rdoTrackFromOU_Acs";
            this.ToolTip1.SetToolTip(this.rdoTrackFromOU_Acs, resources.GetString("rdoTrackFromOU_Acs.ToolTip"));
            this.rdoTrackFromOU_Acs.CheckedChanged += new System.EventHandler(this.chkTrack_Acs_CheckedChanged);
            // 
            // chkTrack_Acs
            // 
            resources.ApplyResources(this.chkTrack_Acs, "chkTrack_Acs");
            this.chkTrack_Acs.Name = "chkTrack_Acs";
            this.ToolTip1.SetToolTip(this.chkTrack_Acs, resources.GetString("chkTrack_Acs.ToolTip"));
            this.chkTrack_Acs.CheckedChanged += new System.EventHandler(this.chkTrack_Acs_CheckedChanged);
            // 
            // cmbTrackFromAttribute
            // 
            resources.ApplyResources(this.cmbTrackFromAttribute, "cmbTrackFromAttribute");
            this.cmbTrackFromAttribute.Name = "cmbTrackFromAttribute";
            this.ToolTip1.SetToolTip(this.cmbTrackFromAttribute, resources.GetString("cmbTrackFromAttribute.ToolTip"));
            this.cmbTrackFromAttribute.GotFocus += new System.EventHandler(this.cmbTrackToAttribute_GotFocus);
            // 
            // pnlPasswordSetting
            // 
            this.pnlPasswordSetting.Controls.Add(this.grpPassWord);
            resources.ApplyResources(this.pnlPasswordSetting, "pnlPasswordSetting");
            this.pnlPasswordSetting.Name = "pnlPasswordSetting";
            // 
            // grpPassWord
            // 
            this.grpPassWord.Controls.Add(this.txtPassWord);
            this.grpPassWord.Controls.Add(this.cmbPassword);
            this.grpPassWord.Controls.Add(this.rdoPasswordComboBox_Acs);
            this.grpPassWord.Controls.Add(this.rdoPasswordTextBox_Acs);
            this.grpPassWord.Controls.Add(this.chkPassword_Acs);
            resources.ApplyResources(this.grpPassWord, "grpPassWord");
            this.grpPassWord.Name = "grpPassWord";
            this.grpPassWord.TabStop = false;
            this.grpPassWord.Tag = "02317";
            // 
            // txtPassWord
            // 
            resources.ApplyResources(this.txtPassWord, "txtPassWord");
            this.txtPassWord.Name = "txtPassWord";
            this.ToolTip1.SetToolTip(this.txtPassWord, resources.GetString("txtPassWord.ToolTip"));
            this.txtPassWord.GotFocus += new System.EventHandler(this.txtPassWord_GotFocus);
            // 
            // cmbPassword
            // 
            resources.ApplyResources(this.cmbPassword, "cmbPassword");
            this.cmbPassword.Name = "cmbPassword";
            this.ToolTip1.SetToolTip(this.cmbPassword, resources.GetString("cmbPassword.ToolTip"));
            this.cmbPassword.GotFocus += new System.EventHandler(this.cmbPassword_GotFocus);
            // 
            // rdoPasswordComboBox_Acs
            // 
            resources.ApplyResources(this.rdoPasswordComboBox_Acs, "rdoPasswordComboBox_Acs");
            this.rdoPasswordComboBox_Acs.Name = "rdoPasswordComboBox_Acs";
            this.rdoPasswordComboBox_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.rdoPasswordComboBox_Acs, resources.GetString("rdoPasswordComboBox_Acs.ToolTip"));
            this.rdoPasswordComboBox_Acs.CheckedChanged += new System.EventHandler(this.chkPassword_Acs_CheckedChanged);
            // 
            // rdoPasswordTextBox_Acs
            // 
            resources.ApplyResources(this.rdoPasswordTextBox_Acs, "rdoPasswordTextBox_Acs");
            this.rdoPasswordTextBox_Acs.Name = "rdoPasswordTextBox_Acs";
            this.rdoPasswordTextBox_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.rdoPasswordTextBox_Acs, resources.GetString("rdoPasswordTextBox_Acs.ToolTip"));
            this.rdoPasswordTextBox_Acs.CheckedChanged += new System.EventHandler(this.chkPassword_Acs_CheckedChanged);
            // 
            // chkPassword_Acs
            // 
            this.chkPassword_Acs.Checked = true;
            this.chkPassword_Acs.CheckState = System.Windows.Forms.CheckState.Checked;
            resources.ApplyResources(this.chkPassword_Acs, "chkPassword_Acs");
            this.chkPassword_Acs.Name = "chkPassword_Acs";
            this.chkPassword_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.chkPassword_Acs, resources.GetString("chkPassword_Acs.ToolTip"));
            this.chkPassword_Acs.CheckedChanged += new System.EventHandler(this.chkPassword_Acs_CheckedChanged);
            // 
            // btnBack_Acs
            // 
            resources.ApplyResources(this.btnBack_Acs, "btnBack_Acs");
            this.btnBack_Acs.Name = "btnBack_Acs";
            this.btnBack_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.btnBack_Acs, resources.GetString("btnBack_Acs.ToolTip"));
            this.btnBack_Acs.Click += new System.EventHandler(this.btnBack_Acs_Click);
            // 
            // btnNext_Acs
            // 
            resources.ApplyResources(this.btnNext_Acs, "btnNext_Acs");
            this.btnNext_Acs.Name = "btnNext_Acs";
            this.btnNext_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.btnNext_Acs, resources.GetString("btnNext_Acs.ToolTip"));
            this.btnNext_Acs.Click += new System.EventHandler(this.btnNext_Acs_Click);
            // 
            // btnCancel
            // 
            resources.ApplyResources(this.btnCancel, "btnCancel");
            this.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Tag = "";
            this.ToolTip1.SetToolTip(this.btnCancel, resources.GetString("btnCancel.ToolTip"));
            // 
            // pnlWizardBottom
            // 
            this.pnlWizardBottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pnlWizardBottom.Controls.Add(this.lnkHelp);
            this.pnlWizardBottom.Controls.Add(this.btnBack_Acs);
            this.pnlWizardBottom.Controls.Add(this.btnNext_Acs);
            this.pnlWizardBottom.Controls.Add(this.btnCancel);
            resources.ApplyResources(this.pnlWizardBottom, "pnlWizardBottom");
            this.pnlWizardBottom.Name = "pnlWizardBottom";
            // 
            // lnkHelp
            // 
            this.lnkHelp.BackColor = System.Drawing.Color.Transparent;
            this.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            resources.ApplyResources(this.lnkHelp, "lnkHelp");
            this.lnkHelp.Name = "lnkHelp";
            this.lnkHelp.TabStop = true;
            this.lnkHelp.Tag = "02611";
            this.lnkHelp.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.lnkHelp_LinkClicked);
            // 
            // FUserPasswordTrackSetting
            // 
            resources.ApplyResources(this, "$this");
            this.Controls.Add(this.pnlWizardBottom);
            this.Controls.Add(this.pnlTrackSetting);
            this.Controls.Add(this.pnlPasswordSetting);
            this.HelpProvider1.SetHelpKeyword(this, resources.GetString("$this.HelpKeyword"));
            this.HelpProvider1.SetHelpNavigator(this, ((System.Windows.Forms.HelpNavigator)(resources.GetObject("$this.HelpNavigator"))));
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FUserPasswordTrackSetting";
            this.Activated += new System.EventHandler(this.FUserPasswordTrackSetting_Activated);
            this.Closing += new System.ComponentModel.CancelEventHandler(this.FUserPasswordTrackSetting_Closing);
            this.HelpProvider1.SetShowHelp(this, ((bool)(resources.GetObject("$this.ShowHelp"))));
            this.ShowInTaskbar = false;
            this.pnlTrackSetting.ResumeLayout(false);
            this.grpTrackSetting.ResumeLayout(false);
            this.pnlPasswordSetting.ResumeLayout(false);
            this.grpPassWord.ResumeLayout(false);
            this.grpPassWord.PerformLayout();
            this.pnlWizardBottom.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion

        #region Windows フォーム デザイナで必要です。
        private System.ComponentModel.IContainer components;
        #endregion

        #region Windows フォーム デザイナで変更しないでください
        internal System.Windows.Forms.Panel pnlTrackSetting;
        internal System.Windows.Forms.GroupBox grpTrackSetting;
        internal System.Windows.Forms.Panel pnlPasswordSetting;
        internal System.Windows.Forms.TextBox txtPassWord;
        internal System.Windows.Forms.ToolTip ToolTip1;
        internal System.Windows.Forms.HelpProvider HelpProvider1;
        internal System.Windows.Forms.GroupBox grpPassWord;
        internal System.Windows.Forms.RadioButton rdoPasswordComboBox_Acs;
        internal System.Windows.Forms.RadioButton rdoPasswordTextBox_Acs;
        internal System.Windows.Forms.CheckBox chkPassword_Acs;
        internal System.Windows.Forms.ComboBox cmbPassword;
        internal System.Windows.Forms.CheckBox chkTrack_Acs;
        internal System.Windows.Forms.RadioButton rdoTrackFromOU_Acs;
        internal System.Windows.Forms.RadioButton rdoTrackFromAttribute_Acs;
        internal System.Windows.Forms.ComboBox cmbTrackFromAttribute;
        internal System.Windows.Forms.Panel pnlWizardBottom;
        internal System.Windows.Forms.LinkLabel lnkHelp;
        internal System.Windows.Forms.Button btnBack_Acs;
        internal System.Windows.Forms.Button btnNext_Acs;
        internal System.Windows.Forms.Button btnCancel;
        #endregion

        #region private変数
        /// <summary>
        /// Shared import data from the caller. This dialog reads its request and writes
        /// UserPasswordTrackSetting and AppSetting.Point.
        /// </summary>
        private CLDAPImportData myLDAPImportData;
        /// <summary>
        /// Set after the first Activated event so mySetting runs only once.
        /// </summary>
        private bool myActivate = false;
        #endregion 

        #region コンストラクタ
        /// <summary>
        /// InitializeComponent must run before myInit, which uses ToolTip1, HelpProvider1 and the
        /// radio label created there. The controls are filled later, on first activation.
        /// </summary>
        public FUserPasswordTrackSetting(CLDAPImportData objLDAPImportData) : base()
        {
            //この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent();
            myLDAPImportData = objLDAPImportData;

            this.myInit();
        }
        #endregion

        #region Dispose
        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                if (components != null)
                {
                    components.Dispose();
                }
            }
            base.Dispose(disposing);
        }
        #endregion

        #region 初期化処理
        /// <summary>
        /// Applies the form's resource texts through the base class, points help at the request's
        /// HelpPath and passes the text-box radio label through ResourceUtl.CreateNecessary.
        /// </summary>
        private void myInit()
        {
            this.myFormResourceSetting(this.ToolTip1);
            this.HelpProvider1.HelpNamespace = myLDAPImportData.Request.CommonSetting.HelpPath;
            this.rdoPasswordTextBox_Acs.Text = ResourceUtl.CreateNecessary(rdoPasswordTextBox_Acs.Text, false);
        }
        #endregion

        #region 画面描画
        /// <summary>
        /// Runs once, from the first Activated event.
        /// </summary>
        private void mySetting()
        {
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

            //初期作成の場合
            if (myLDAPImportData.Request.ImportLimitSetting.Limit != Fixed.ELimit.LIMIT_NO)
            {
                // Any limit other than LIMIT_NO takes the title from resource 7 and disables Back.
                this.Text = myGetResource(7);
                btnBack_Acs.Enabled = false;
            }

            //パスワード情報
            pnlPasswordSetting.Visible = !myLDAPImportData.Request.UserRequestItems.AuthTypeServer;

            //認証機構
            pnlTrackSetting.Visible = myLDAPImportData.Request.UserRequestItems.TrackOnWith;

            //データセットのデータ取得とセットを行う
            updateDisplay_User(cmbPassword);
            updateDisplay_Track(cmbTrackFromAttribute);
            // The combos are filled first because filling resets each one to its first item, CN or
            // Ou. Loading afterwards lets the stored text replace that default; a stored
            // department value, for example, is shown instead of Ou.
            setGUIData(true);

            //内部認証にチェックが入っている場合
            if (myLDAPImportData.Request.UserRequestItems.AuthTypeServer)
            {
                // Server authentication hides the password panel, so focus goes to the track
                // checkbox.
                chkTrack_Acs.Focus();
            }

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default;
        }

        /// <summary>
        /// データをGUIにセットまたはGUIからデータにセットする
        /// </summary>
        /// <param name="blnToGUI"><trueの時は、格納場所からGUIにデータを表示する/falseの時は、格納場所にGUIからデータを設定する</param>
        /// <remarks></remarks>
        private void setGUIData(bool blnToGUI)
        {
            // Assigning Checked raises CheckedChanged, so the enable handlers run as each value
            // lands. Each checkbox is set before its radios, and the handlers read the radio state
            // current at that moment.
            if (blnToGUI)
            {
                //To display
                chkPassword_Acs.Checked = myLDAPImportData.SettingData.UserPasswordTrackSetting.Password;
                rdoPasswordComboBox_Acs.Checked = myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttribute;
                cmbPassword.Text = myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttributeValue;
                rdoPasswordTextBox_Acs.Checked = myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToText;
                txtPassWord.Text = myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToTextValue;
                chkTrack_Acs.Checked = myLDAPImportData.SettingData.UserPasswordTrackSetting.Track;
                rdoTrackFromOU_Acs.Checked = myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToOU;
                rdoTrackFromAttribute_Acs.Checked = myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttribute;
                cmbTrackFromAttribute.Text = myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttributeValue;
            }
            else
            {
                // Edit marks the setting as edited through this dialog. Every field is copied from
                // the controls, disabled ones included.
                myLDAPImportData.SettingData.UserPasswordTrackSetting.Edit = true;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.Password = chkPassword_Acs.Checked;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttribute = rdoPasswordComboBox_Acs.Checked;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttributeValue = cmbPassword.Text;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToText = rdoPasswordTextBox_Acs.Checked;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToTextValue = txtPassWord.Text;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.Track = chkTrack_Acs.Checked;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToOU = rdoTrackFromOU_Acs.Checked;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttribute = rdoTrackFromAttribute_Acs.Checked;
                myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttributeValue = cmbTrackFromAttribute.Text;
            }
        }

        /// <summary>
        /// [ユーザー]のドロップダウンの表示    固定表示
        /// </summary>
        /// <param name="objComboBox">&lt;=ドロップダウンリスト</param>
        /// <remarks></remarks>
        private void updateDisplay_User(ComboBox objComboBox)
        {
            // Clearing first stops repeat calls from adding duplicates. Index 0 makes CN the
            // default.
            objComboBox.Items.Clear();
            objComboBox.Items.Add("CN");
            objComboBox.Items.Add("Sn");
            objComboBox.Items.Add("givenName");
            objComboBox.SelectedIndex = 0;
        }
        /// <summary>
        /// [部門]のドロップダウンの表示    固定表示
        /// </summary>
        /// <param name="objComboBox">&lt;=ドロップダウンリスト</param>
        /// <remarks></remarks>
        private void updateDisplay_Track(ComboBox objComboBox)
        {
            // Same pattern as the user list, with Ou as the default.
            objComboBox.Items.Clear();
            objComboBox.Items.Add("Ou");
            objComboBox.Items.Add("department");
            objComboBox.SelectedIndex = 0;
        }
        #endregion

        #region 各種時スナー

        #region 次へ
        private void btnNext_Acs_Click(object sender, System.EventArgs e)
        {
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

            //データオブジェクトにデータセット
            if (!chkData())
            {
                // The cursor is reset only on failure. On success the Yes result closes the
                // dialog.
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default;
                return;
            }
            setGUIData(false);

            // The form position is saved to the shared AppSetting before closing, as Back also
            // does.
            myLDAPImportData.AppSetting.Point = Location;
            // Yes passes the Closing handler without a confirmation prompt.
            this.DialogResult = DialogResult.Yes;
        }

        /// <summary>
        /// [パスワード]情報指定内容チェック
        /// </summary>
        /// <returns>True:OK/False:NG</returns>
        private bool chkData()
        {
            FFixed.EChkErrorCode chkErrorCode = FFixed.EChkErrorCode.NONE;

            // Only the free-text password is validated. The panel must be visible, the option
            // checked and the text box enabled, which by chkPassword_Acs_CheckedChanged means the
            // attribute radio is not selected.
            if (pnlPasswordSetting.Visible && chkPassword_Acs.Checked && txtPassWord.Enabled)
            {
                //名称
                if (!CheckUtl.chkString(txtPassWord.Text, false, txtPassWord.MaxLength, true, false, false, ref chkErrorCode))
                {
                    chkDataError(txtPassWord, chkErrorCode);
                    return false;
                }

                if (!CheckUtl.chkPassword(txtPassWord.Text, ref chkErrorCode))
                {
                    chkDataError(txtPassWord, chkErrorCode);
                    return false;
                }
            }
            return true;
        }

        /// <summary>
        /// データチェックエラー処理
        /// </summary>
        /// <param name="objControl">エラーコントロール</param>
        /// <param name="enmChkErrorCode">エラー</param>
        /// <remarks></remarks>
        private void chkDataError(Control objControl, FFixed.EChkErrorCode enmChkErrorCode)
        {
            // Focus moves to the control before the warning, so the user is on it after dismissing
            // the message.
            objControl.Focus();
            switch (enmChkErrorCode)
            {
                case FFixed.EChkErrorCode.NECESSARY:
                    MessageUtl.Warning(this, myGetResource(2));
                    break;
                case FFixed.EChkErrorCode.MAX_LENGTH:
                    MessageUtl.Warning(this, myGetResource(3));
                    break;
                // ALPHABET_OR_NUM and ASCII share message 4. Codes not listed here, such as NONE,
                // only move focus.
                case FFixed.EChkErrorCode.ALPHABET_OR_NUM:
                    MessageUtl.Warning(this, myGetResource(4));
                    break;
                case FFixed.EChkErrorCode.ASCII:
                    MessageUtl.Warning(this, myGetResource(4));
                    break;
                case FFixed.EChkErrorCode.YEN_ZERO:
                    MessageUtl.Warning(this, myGetResource(5));
                    break;
                case FFixed.EChkErrorCode.PROHIBITION:
                    // The prohibited-character message is followed by a blank line and a literal
                    // list of the characters.
                    MessageUtl.Warning(this, myGetResource(6) + (Environment.NewLine + Environment.NewLine + "<SPC> \" +"));
                    break;
            }
        }
        #endregion

        #region 戻る
        private void btnBack_Acs_Click(object sender, System.EventArgs e)
        {

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

            //クリアしたものを再度作成
            myLDAPImportData.SettingData.UserPasswordTrackSetting = null;
            // The entered values are discarded: a new CUserPasswordTrackSetting replaces the old
            // one, so a later visit to this page loads a new object's values.
            myLDAPImportData.SettingData.UserPasswordTrackSetting = new CUserPasswordTrackSetting();

            myLDAPImportData.AppSetting.Point = Location;

            // No is the other result the Closing handler lets through without asking.
            DialogResult = DialogResult.No;
        }
        #endregion

        #region キャンセル
        private void btnCancel_Click(object sender, System.EventArgs e)
        {
            Close();
        }

        private void FUserPasswordTrackSetting_Closing(object sender, System.ComponentModel.CancelEventArgs e)
        {
            // Any other result, such as Cancel from btnCancel or the window's close box, asks for
            // confirmation first.
            if (!((DialogResult == DialogResult.Yes) | (DialogResult == DialogResult.No)))
            {
                if (MessageUtl.Question(this, myGetResource(1)) == DialogResult.Yes)
                {
                    e.Cancel = false;
                    DialogResult = DialogResult.Cancel;
                }
                else
                {
                    // Refusing keeps the dialog open and brings it to the front. myActivate stops
                    // that activation from reloading the controls.
                    e.Cancel = true;
                    this.Activate();
                }
            }
        }
        #endregion

        #region 各コンボボックス（GotFocus)
        /// <summary>
        /// Selecting all text on focus lets typing replace the whole value.
        /// </summary>
        private void cmbPassword_GotFocus(object sender, System.EventArgs e)
        {
            cmbPassword.SelectAll();
        }

        private void cmbTrackToAttribute_GotFocus(object sender, System.EventArgs e)
        {
            cmbTrackFromAttribute.SelectAll();
        }


        #endregion

        #region テキストボックス(GetFocus)
        private void txtPassWord_GotFocus(object sender, System.EventArgs e)
        {
            txtPassWord.SelectAll();
        }
        #endregion

        #region パスワード設定共通
        /// <summary>
        /// パスワード設定共通
        /// </summary>
        /// <remarks></remarks>
        private void chkPassword_Acs_CheckedChanged(object sender, System.EventArgs e)
        {
            // Example: with the option checked and the attribute radio selected, the combo is
            // enabled and the text box disabled. If neither radio is selected, the text box is
            // enabled.
            if (chkPassword_Acs.Checked)
            {
                rdoPasswordComboBox_Acs.Enabled = true;
                cmbPassword.Enabled = rdoPasswordComboBox_Acs.Checked;

                rdoPasswordTextBox_Acs.Enabled = true;
                txtPassWord.Enabled = !rdoPasswordComboBox_Acs.Checked;
            }
            else
            {
                rdoPasswordComboBox_Acs.Enabled = false;
                cmbPassword.Enabled = false;

                rdoPasswordTextBox_Acs.Enabled = false;
                txtPassWord.Enabled = false;
            }
        }
        #endregion

        #region 認証機構設定共通
        private void chkTrack_Acs_CheckedChanged(object sender, System.EventArgs e)
        {
            if (chkTrack_Acs.Checked)
            {
                rdoTrackFromOU_Acs.Enabled = true;

                rdoTrackFromAttribute_Acs.Enabled = true;
                // The attribute combo is enabled whenever the OU radio is not selected, including
                // when neither radio is.
                cmbTrackFromAttribute.Enabled = !rdoTrackFromOU_Acs.Checked;
            }
            else
            {
                rdoTrackFromOU_Acs.Enabled = false;

                rdoTrackFromAttribute_Acs.Enabled = false;
                cmbTrackFromAttribute.Enabled = false;
            }
        }
        #endregion

        private void FUserPasswordTrackSetting_Activated(object sender, System.EventArgs e)
        {
            // Without this flag, every reactivation, such as the one after a refused close, would
            // reload stored values over the user's edits.
            if (!myActivate)
            {
                mySetting();
                myActivate = true;
            }
        }

        #endregion

        private void lnkHelp_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Opens the help file named by HelpNamespace at this form's help keyword.
            Help.ShowHelp(this, this.HelpProvider1.HelpNamespace, this.HelpProvider1.GetHelpKeyword(this));
        }
    }
}
