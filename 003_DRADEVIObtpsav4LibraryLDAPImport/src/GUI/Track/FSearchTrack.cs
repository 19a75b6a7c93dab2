/*
 * Shows a modal dialog where the user picks a directory server and chooses to track either by
 * organizational unit or by one named attribute. It can also set a password option, then runs an
 * LDAP search and stores the deduplicated result in the shared import data. The constructor builds
 * the controls. The first Activated event loads the server list, fills the attribute combo and
 * copies the saved SearchTrack settings into the controls. Search validates the password, runs the
 * chosen search, removes duplicate entries and writes the controls back before closing with Yes.
 * Back resets SearchTrack and closes with No, and every other close asks for confirmation.
 */
#region Using Directives
using System;
using System.Resources;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing;

using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.FFixed;
#endregion

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Track
{
	/// <summary>
	/// 	追跡データ検索クラス
	/// </summary>
	internal class FSearchTrack : FDialog
	{
		#region Designer
		internal System.Windows.Forms.GroupBox grpFilter;
		internal System.Windows.Forms.ComboBox cmbDirectories;
		internal System.Windows.Forms.GroupBox grpPasswordSetting;
		internal System.Windows.Forms.TextBox txtPassWord;
		internal System.Windows.Forms.GroupBox grpTrack;
		internal System.Windows.Forms.ComboBox cmbTrackAttributeName;
		internal System.Windows.Forms.Panel Panel9;
		internal System.Windows.Forms.LinkLabel lnkHelp;
		internal System.Windows.Forms.Button btnCancel;
		internal System.Windows.Forms.Label lblTitle;
		internal System.Windows.Forms.Label lblDirectories_Acs;
		internal System.Windows.Forms.Label lblTrack;
		/// <summary>
		/// Master switch for the password options: when it is cleared, chkPassword_CheckedChanged
		/// disables both password radio buttons, the text box and its label.
		/// </summary>
		internal System.Windows.Forms.CheckBox chkPassword_Acs;
		internal System.Windows.Forms.RadioButton rdoPasswordTextBox_Acs;
		internal System.Windows.Forms.RadioButton rdoPasswordFromTrack_Acs;
		internal System.Windows.Forms.Button btnSetting_AcsD;
		internal System.Windows.Forms.ToolTip ToolTip1;
		internal System.Windows.Forms.HelpProvider HelpProvider1;
		/// <summary>
		/// Together with rdoTrackFromAttribute_Acs this decides which search btnSearch_Click runs:
		/// the OU track search or the attribute search.
		/// </summary>
		internal System.Windows.Forms.RadioButton rdoTrackFromOU_Acs;
		internal System.Windows.Forms.RadioButton rdoTrackFromAttribute_Acs;
		internal System.Windows.Forms.Button btnBack_Acs;
		internal System.Windows.Forms.Button btnSearch_Acs;
		/// <summary>
		/// Enabled and disabled in step with txtPassWord by chkPassword_CheckedChanged.
		/// </summary>
		internal System.Windows.Forms.Label lblPasswordTextBox;
		#endregion

        #region Component Designer generated code
        /// <summary>Required designer variable.</summary>
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// ToolTip1 is created inside the components container, so disposing the container releases
		/// it before the base dialog is disposed.
		/// </summary>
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
		/// <summary>
		/// Builds the layout from the form's resources and wires the event handlers. Enter triggers
		/// Search through AcceptButton, and Esc goes to btnCancel through CancelButton. The Checked
		/// defaults set here are overwritten by setGUIData on first activation.
		/// cmbTrackAttributeName's SelectedIndexChanged is deliberately not wired here.
		/// </summary>
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FSearchTrack));
			this.lblTitle = new System.Windows.Forms.Label();
			this.btnSetting_AcsD = new System.Windows.Forms.Button();
			this.grpFilter = new System.Windows.Forms.GroupBox();
			this.grpTrack = new System.Windows.Forms.GroupBox();
			this.lblTrack = new System.Windows.Forms.Label();
			this.rdoTrackFromAttribute_Acs = new System.Windows.Forms.RadioButton();
			this.rdoTrackFromOU_Acs = new System.Windows.Forms.RadioButton();
			this.cmbTrackAttributeName = new System.Windows.Forms.ComboBox();
			this.cmbDirectories = new System.Windows.Forms.ComboBox();
			this.lblDirectories_Acs = new System.Windows.Forms.Label();
			this.grpPasswordSetting = new System.Windows.Forms.GroupBox();
			this.lblPasswordTextBox = new System.Windows.Forms.Label();
			this.txtPassWord = new System.Windows.Forms.TextBox();
			this.rdoPasswordFromTrack_Acs = new System.Windows.Forms.RadioButton();
			this.rdoPasswordTextBox_Acs = new System.Windows.Forms.RadioButton();
			this.chkPassword_Acs = new System.Windows.Forms.CheckBox();
			this.Panel9 = new System.Windows.Forms.Panel();
			this.lnkHelp = new System.Windows.Forms.LinkLabel();
			this.btnBack_Acs = new System.Windows.Forms.Button();
			this.btnSearch_Acs = new System.Windows.Forms.Button();
			this.btnCancel = new System.Windows.Forms.Button();
			this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.HelpProvider1 = new System.Windows.Forms.HelpProvider();
			this.grpFilter.SuspendLayout();
			this.grpTrack.SuspendLayout();
			this.grpPasswordSetting.SuspendLayout();
			this.Panel9.SuspendLayout();
			this.SuspendLayout();
			// 
			// lblTitle
			// 
			resources.ApplyResources(this.lblTitle, "lblTitle");
			this.lblTitle.Name = "lblTitle";
			this.lblTitle.Tag = "";
			// 
			// btnSetting_AcsD
			// 
			resources.ApplyResources(this.btnSetting_AcsD, "btnSetting_AcsD");
			this.btnSetting_AcsD.Name = "btnSetting_AcsD";
			this.btnSetting_AcsD.Tag = "";
			this.ToolTip1.SetToolTip(this.btnSetting_AcsD, resources.GetString("btnSetting_AcsD.ToolTip"));
			this.btnSetting_AcsD.Click += new System.EventHandler(this.btnSetting_Click);
			// 
			// grpFilter
			// 
			this.grpFilter.Controls.Add(this.grpTrack);
			this.grpFilter.Controls.Add(this.cmbDirectories);
			this.grpFilter.Controls.Add(this.btnSetting_AcsD);
			this.grpFilter.Controls.Add(this.lblDirectories_Acs);
			resources.ApplyResources(this.grpFilter, "grpFilter");
			this.grpFilter.Name = "grpFilter";
			this.grpFilter.TabStop = false;
			this.grpFilter.Tag = "";
			// 
			// grpTrack
			// 
			this.grpTrack.Controls.Add(this.lblTrack);
			this.grpTrack.Controls.Add(this.rdoTrackFromAttribute_Acs);
			this.grpTrack.Controls.Add(this.rdoTrackFromOU_Acs);
			this.grpTrack.Controls.Add(this.cmbTrackAttributeName);
			resources.ApplyResources(this.grpTrack, "grpTrack");
			this.grpTrack.Name = "grpTrack";
			this.grpTrack.TabStop = false;
			// 
			// lblTrack
			// 
			resources.ApplyResources(this.lblTrack, "lblTrack");
			this.lblTrack.Name = "lblTrack";
			// 
			// rdoTrackFromAttribute_Acs
			// 
			resources.ApplyResources(this.rdoTrackFromAttribute_Acs, "rdoTrackFromAttribute_Acs");
			this.rdoTrackFromAttribute_Acs.Name = "rdoTrackFromAttribute_Acs";
			this.ToolTip1.SetToolTip(this.rdoTrackFromAttribute_Acs, resources.GetString("rdoTrackFromAttribute_Acs.ToolTip"));
			this.rdoTrackFromAttribute_Acs.CheckedChanged += new System.EventHandler(this.rdoTrackFrom_CheckedChanged);
			// 
			// rdoTrackFromOU_Acs
			// 
			this.rdoTrackFromOU_Acs.Checked = true;
			resources.ApplyResources(this.rdoTrackFromOU_Acs, "rdoTrackFromOU_Acs");
			this.rdoTrackFromOU_Acs.Name = "rdoTrackFromOU_Acs";
			this.rdoTrackFromOU_Acs.TabStop = true;
			this.ToolTip1.SetToolTip(this.rdoTrackFromOU_Acs, resources.GetString("rdoTrackFromOU_Acs.ToolTip"));
			this.rdoTrackFromOU_Acs.CheckedChanged += new System.EventHandler(this.rdoTrackFrom_CheckedChanged);
			// 
			// cmbTrackAttributeName
			// 
			resources.ApplyResources(this.cmbTrackAttributeName, "cmbTrackAttributeName");
			this.cmbTrackAttributeName.Name = "cmbTrackAttributeName";
			this.ToolTip1.SetToolTip(this.cmbTrackAttributeName, resources.GetString("cmbTrackAttributeName.ToolTip"));
			// 
			// cmbDirectories
			// 
			this.cmbDirectories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cmbDirectories.DropDownWidth = 200;
			resources.ApplyResources(this.cmbDirectories, "cmbDirectories");
			this.cmbDirectories.Name = "cmbDirectories";
			this.ToolTip1.SetToolTip(this.cmbDirectories, resources.GetString("cmbDirectories.ToolTip"));
			// 
			// lblDirectories_Acs
			// 
			resources.ApplyResources(this.lblDirectories_Acs, "lblDirectories_Acs");
			this.lblDirectories_Acs.Name = "lblDirectories_Acs";
			this.lblDirectories_Acs.Tag = "";
			// 
			// grpPasswordSetting
			// 
			this.grpPasswordSetting.Controls.Add(this.lblPasswordTextBox);
			this.grpPasswordSetting.Controls.Add(this.txtPassWord);
			this.grpPasswordSetting.Controls.Add(this.rdoPasswordFromTrack_Acs);
			this.grpPasswordSetting.Controls.Add(this.rdoPasswordTextBox_Acs);
			this.grpPasswordSetting.Controls.Add(this.chkPassword_Acs);
			resources.ApplyResources(this.grpPasswordSetting, "grpPasswordSetting");
			this.grpPasswordSetting.Name = "grpPasswordSetting";
			this.grpPasswordSetting.TabStop = false;
			this.grpPasswordSetting.Tag = "02317";
			// 
			// lblPasswordTextBox
			// 
			resources.ApplyResources(this.lblPasswordTextBox, "lblPasswordTextBox");
			this.lblPasswordTextBox.Name = "lblPasswordTextBox";
			this.lblPasswordTextBox.Tag = "";
			// 
			// txtPassWord
			// 
			resources.ApplyResources(this.txtPassWord, "txtPassWord");
			this.txtPassWord.Name = "txtPassWord";
			this.ToolTip1.SetToolTip(this.txtPassWord, resources.GetString("txtPassWord.ToolTip"));
			this.txtPassWord.GotFocus += new System.EventHandler(this.txtPassWord_GotFocus);
			// 
			// rdoPasswordFromTrack_Acs
			// 
			this.rdoPasswordFromTrack_Acs.Checked = true;
			resources.ApplyResources(this.rdoPasswordFromTrack_Acs, "rdoPasswordFromTrack_Acs");
			this.rdoPasswordFromTrack_Acs.Name = "rdoPasswordFromTrack_Acs";
			this.rdoPasswordFromTrack_Acs.TabStop = true;
			this.rdoPasswordFromTrack_Acs.Tag = "02175";
			this.ToolTip1.SetToolTip(this.rdoPasswordFromTrack_Acs, resources.GetString("rdoPasswordFromTrack_Acs.ToolTip"));
			this.rdoPasswordFromTrack_Acs.CheckedChanged += new System.EventHandler(this.chkPassword_CheckedChanged);
			// 
			// rdoPasswordTextBox_Acs
			// 
			resources.ApplyResources(this.rdoPasswordTextBox_Acs, "rdoPasswordTextBox_Acs");
			this.rdoPasswordTextBox_Acs.Name = "rdoPasswordTextBox_Acs";
			this.rdoPasswordTextBox_Acs.Tag = "";
			this.ToolTip1.SetToolTip(this.rdoPasswordTextBox_Acs, resources.GetString("rdoPasswordTextBox_Acs.ToolTip"));
			this.rdoPasswordTextBox_Acs.CheckedChanged += new System.EventHandler(this.chkPassword_CheckedChanged);
			// 
			// chkPassword_Acs
			// 
			this.chkPassword_Acs.Checked = true;
			this.chkPassword_Acs.CheckState = System.Windows.Forms.CheckState.Checked;
			resources.ApplyResources(this.chkPassword_Acs, "chkPassword_Acs");
			this.chkPassword_Acs.Name = "chkPassword_Acs";
			this.chkPassword_Acs.Tag = "";
			this.ToolTip1.SetToolTip(this.chkPassword_Acs, resources.GetString("chkPassword_Acs.ToolTip"));
			this.chkPassword_Acs.CheckedChanged += new System.EventHandler(this.chkPassword_CheckedChanged);
			// 
			// Panel9
			// 
			this.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel9.Controls.Add(this.lnkHelp);
			this.Panel9.Controls.Add(this.btnBack_Acs);
			this.Panel9.Controls.Add(this.btnSearch_Acs);
			this.Panel9.Controls.Add(this.btnCancel);
			resources.ApplyResources(this.Panel9, "Panel9");
			this.Panel9.Name = "Panel9";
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
			// btnBack_Acs
			// 
			resources.ApplyResources(this.btnBack_Acs, "btnBack_Acs");
			this.btnBack_Acs.Name = "btnBack_Acs";
			this.btnBack_Acs.Tag = "";
			this.ToolTip1.SetToolTip(this.btnBack_Acs, resources.GetString("btnBack_Acs.ToolTip"));
			this.btnBack_Acs.Click += new System.EventHandler(this.btnBack_Click);
			// 
			// btnSearch_Acs
			// 
			resources.ApplyResources(this.btnSearch_Acs, "btnSearch_Acs");
			this.btnSearch_Acs.Name = "btnSearch_Acs";
			this.btnSearch_Acs.Tag = "";
			this.ToolTip1.SetToolTip(this.btnSearch_Acs, resources.GetString("btnSearch_Acs.ToolTip"));
			this.btnSearch_Acs.Click += new System.EventHandler(this.btnSearch_Click);
			// 
			// btnCancel
			// 
			resources.ApplyResources(this.btnCancel, "btnCancel");
			this.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel;
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.Tag = "";
			this.ToolTip1.SetToolTip(this.btnCancel, resources.GetString("btnCancel.ToolTip"));
			this.btnCancel.Click += new System.EventHandler(this.btnCancel_Click);
			// 
			// FSearchTrack
			// 
			this.AcceptButton = this.btnSearch_Acs;
			resources.ApplyResources(this, "$this");
			this.CancelButton = this.btnCancel;
			this.Controls.Add(this.Panel9);
			this.Controls.Add(this.grpPasswordSetting);
			this.Controls.Add(this.grpFilter);
			this.Controls.Add(this.lblTitle);
			this.HelpProvider1.SetHelpKeyword(this, resources.GetString("$this.HelpKeyword"));
			this.HelpProvider1.SetHelpNavigator(this, ((System.Windows.Forms.HelpNavigator)(resources.GetObject("$this.HelpNavigator"))));
			this.KeyPreview = true;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "FSearchTrack";
			this.Activated += new System.EventHandler(this.FSearchTrack_Activated);
			this.Closing += new System.ComponentModel.CancelEventHandler(this.FSearchTrack_Closing);
			this.HelpProvider1.SetShowHelp(this, ((bool)(resources.GetObject("$this.ShowHelp"))));
			this.ShowInTaskbar = false;
			this.grpFilter.ResumeLayout(false);
			this.grpTrack.ResumeLayout(false);
			this.grpPasswordSetting.ResumeLayout(false);
			this.grpPasswordSetting.PerformLayout();
			this.Panel9.ResumeLayout(false);
			this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.FSearchTrack_KeyDown);
			this.ResumeLayout(false);

		}
		#endregion

        #region Field
		/// <summary>
		/// Shared with the caller: settings are read from it on first activation and written back
		/// on a successful search or on Back.
		/// </summary>
		private CLDAPImportData myLDAPImportData;
		/// <summary>
		/// Recreated on every setDirectories call. The search methods index its collection with
		/// cmbDirectories.SelectedIndex, so the combo items are expected to follow the collection's
		/// order.
		/// </summary>
		private CProviderDataController myProviderDataController;
		/// <summary>
		/// Set after the first Activated event so the one-time setup does not run again.
		/// </summary>
		private bool myActivate;
		/// <summary>
		/// Set only when Alt+F4 has been confirmed, letting FSearchTrack_Closing skip its second
		/// question.
		/// </summary>
		private bool myCloseConfirmed;
        #endregion

        #region Constructor

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="objLDAPImportData">ＬＤＡＰインポートデータクラス</param>
		public FSearchTrack(CLDAPImportData objLDAPImportData)
		{
			// Must run first, because myInit and the field assignment below use ToolTip1 and the
			// radio buttons.
			InitializeComponent();
			myLDAPImportData = objLDAPImportData;
			// Reads myLDAPImportData, so the assignment above has to happen before it.
			myInit();
		}
		#endregion

		#region Method

		/// <summary>
		/// 初期化を行います
		/// </summary>
		private void myInit()
		{
			myFormResourceSetting(this.ToolTip1);
			// lnkHelp_LinkClicked and the F1 help provider both read this help file path.
			this.HelpProvider1.HelpNamespace = myLDAPImportData.Request.CommonSetting.HelpPath;
			//ラジオボタンのテキストの置換をここで行う
			rdoPasswordTextBox_Acs.Text = ResourceUtl.CreateNecessary(rdoPasswordTextBox_Acs.Text,false);
		}
		/// <summary>
		/// GUIの設定を行います
		/// </summary>
		private void mySetting()
		{
			Cursor.Current = Cursors.WaitCursor;
			//戻れるかどうかチェック
			if (myLDAPImportData.Request.ImportLimitSetting.Limit != ELimit.LIST_SELECT)
			{
				// Outside list-select mode there is nothing to go back to, so the title is
				// replaced and Back is disabled.
				Text = myGetResource(2);
				btnBack_Acs.Enabled = false;
			}

			// Loads the servers before setGUIData, which compares the saved server index against
			// the combo's item count.
			setDirectories();
			//対象の属性を設定
			updateDisplay_Track(cmbTrackAttributeName);
			//GUIのデータ設定
			setGUIData(true);
			//フォーカスを設定
			cmbDirectories.Focus();
            Cursor.Current = Cursors.Default;
		}

		/// <summary>
		/// GUIとクラス間のデータのやり取りを行います
		/// </summary>
		/// <param name="blnToGUI">true:クラスからGUIに渡す false:GUIからクラスに渡す</param>
		private void setGUIData(bool blnToGUI)
		{
			// Setting the Checked properties below raises the wired CheckedChanged handlers, so
			// the enabled states of dependent controls are recomputed as a side effect. For radio
			// buttons in one group, a later assignment of true unchecks the earlier one.
			if (blnToGUI)
			{
				//クラスからコントロールに
				if (cmbDirectories.Items.Count > 0)
				{
					// A saved index that is not below the item count, for example after servers
					// were removed in the settings dialog, falls back to the first server.
					if (myLDAPImportData.SettingData.SearchTrack.Directories < cmbDirectories.Items.Count)
					{
						cmbDirectories.SelectedIndex = myLDAPImportData.SettingData.SearchTrack.Directories;
					}
					else
					{
						cmbDirectories.SelectedIndex = 0;
					}
				}
				
				//追跡の対象
				this.rdoTrackFromOU_Acs.Checked = myLDAPImportData.SettingData.SearchTrack.TrackToOU;
				this.rdoTrackFromAttribute_Acs.Checked = myLDAPImportData.SettingData.SearchTrack.TrackToAttribute;
				// The attribute combo is usable only while OU tracking is off.
				this.cmbTrackAttributeName.Enabled = !rdoTrackFromOU_Acs.Checked;
				this.cmbTrackAttributeName.Text = myLDAPImportData.SettingData.SearchTrack.TrackToAttributeValue;

				//パスワード
				this.chkPassword_Acs.Checked = myLDAPImportData.SettingData.SearchTrack.Password;
				// If both saved flags are true, the later assignment wins and leaves the text-box
				// option selected.
				this.rdoPasswordFromTrack_Acs.Checked = myLDAPImportData.SettingData.SearchTrack.PasswordToSame;
				this.rdoPasswordTextBox_Acs.Checked = myLDAPImportData.SettingData.SearchTrack.PasswordToText;
				this.txtPassWord.Text = myLDAPImportData.SettingData.SearchTrack.PasswordToTextValue;
			}
			else
			{
				//コントロールからクラスに
				myLDAPImportData.SettingData.SearchTrack.Edit = true;
				
				//検索先の設定名
				myLDAPImportData.SettingData.SearchTrack.Directories = cmbDirectories.SelectedIndex;
				
				//追跡の対象
				myLDAPImportData.SettingData.SearchTrack.TrackToOU = rdoTrackFromOU_Acs.Checked;
				myLDAPImportData.SettingData.SearchTrack.TrackToAttribute = rdoTrackFromAttribute_Acs.Checked;
				// The attribute name is saved even when OU tracking is selected, so it reappears
				// next time.
				myLDAPImportData.SettingData.SearchTrack.TrackToAttributeValue = cmbTrackAttributeName.Text;

				//パスワード
				myLDAPImportData.SettingData.SearchTrack.Password = chkPassword_Acs.Checked;
				myLDAPImportData.SettingData.SearchTrack.PasswordToSame = rdoPasswordFromTrack_Acs.Checked;
				myLDAPImportData.SettingData.SearchTrack.PasswordToText = rdoPasswordTextBox_Acs.Checked;
				// The typed password is stored whichever password option is chosen.
				myLDAPImportData.SettingData.SearchTrack.PasswordToTextValue = txtPassWord.Text;
			}
		}

		/// <summary>
		/// チェック状態が変更された時、コントロールを制御する
		/// </summary>
		/// <param name="sender">イベント発行元オブジェクト</param>
		/// <param name="e">イベント引数</param>
		private void rdoTrackFrom_CheckedChanged(object sender, EventArgs e)
		{
			//有効、無効を制御
			this.cmbTrackAttributeName.Enabled = rdoTrackFromAttribute_Acs.Checked;
		}

		/// <summary>
		/// チェック状態が変更された時、コントロールを制御する
		/// </summary>
		/// <param name="sender">イベント発行元オブジェクト</param>
		/// <param name="e">イベント引数</param>
		private void chkPassword_CheckedChanged(object sender, EventArgs e)
		{
			// Shared by the check box and both password radio buttons, so any of them re-evaluates
			// the whole group.
			if (chkPassword_Acs.Checked)
			{
				//有効、無効を制御
				this.rdoPasswordFromTrack_Acs.Enabled = true;
				this.rdoPasswordTextBox_Acs.Enabled = true;
				// The text box and its label are editable only when the text-box option, not the
				// track option, is chosen.
				this.txtPassWord.Enabled = !rdoPasswordFromTrack_Acs.Checked;
				this.lblPasswordTextBox.Enabled = !rdoPasswordFromTrack_Acs.Checked;
			}
			else
			{
				this.rdoPasswordFromTrack_Acs.Enabled = false;
				this.rdoPasswordTextBox_Acs.Enabled = false;
				this.txtPassWord.Enabled = false;
				this.lblPasswordTextBox.Enabled = false;
			}
		}

		/// <summary>
		/// 設定ボタンがクリックされた時
		/// </summary>
		/// <param name="sender">イベント発行元オブジェクト</param>
		/// <param name="e">イベント引数</param>
		private void btnSetting_Click(object sender, EventArgs e)
		{
			//検索先情報登録画面を呼出を行う
			CLDAPImportServerSettingController objServerSettingController = new CLDAPImportServerSettingController(this, myLDAPImportData.Request.CommonSetting.MessageBoxTitle, myLDAPImportData.Request.CommonSetting.HelpPath, myLDAPImportData.Request.CommonSetting.RegistryHKEYPlace, myLDAPImportData.Request.CommonSetting.RegistryPath, true);
			// Opens the server registration dialog. The combo is rebuilt afterwards so added or
			// removed servers appear, and the Search button's state is recalculated.
			objServerSettingController.Execute();
			//コンボをセット
			setDirectories();
		}
		/// <summary>
		/// サーバのコンボをセットします
		/// </summary>
		private void setDirectories()
		{
			//クラスにセットした、設定レベルをセットする

			DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace enmRegistryHKEYPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER;
			// Maps this library's registry location to the equivalent value of the search library.
			// Any other value keeps the CURRENT_USER default set above.
			switch (myLDAPImportData.Request.CommonSetting.RegistryHKEYPlace)
			{
				case Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER:
					enmRegistryHKEYPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER;
					break;
				case Constant.Fixed.ERegistryHKEYPlace.LOCAL_MACHINE:
					enmRegistryHKEYPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.LOCAL_MACHINE;
					break;
				default:
					break;
			}

			//設定データ取得クラスを初期化
			myProviderDataController = null;
			// Reads the server definitions from the registry location and path given in the common
			// settings.
			myProviderDataController = new CProviderDataController(enmRegistryHKEYPlace, myLDAPImportData.Request.CommonSetting.RegistryPath);
			//サーバのコンボをセット
			myProviderDataController.ProviderDataCollection.SetComboBox(cmbDirectories);
			//データがないなら、検索ボタンをDisableに
			this.btnSearch_Acs.Enabled = (cmbDirectories.Items.Count > 0);
		}

		/// <summary>
		/// 検索ボタンがクリックされた時の処理
		/// </summary>
		/// <param name="sender">イベント発行元オブジェクト</param>
		/// <param name="e">イベント引数</param>
		private void btnSearch_Click(object sender, EventArgs e)
		{
			Cursor.Current = Cursors.WaitCursor;

			// Stops before searching when validation fails; chkData has already focused the field
			// and shown a warning.
			if (!chkData())
			{
				Cursor.Current = Cursors.Default;
				return;
			}

			// OU tracking runs the track search. Otherwise the attribute search is run and its
			// result is handled the same way.
			if (rdoTrackFromOU_Acs.Checked)
			{
				//追跡の場合
                searchTrack();
			}
			else
			{
				//１レベル追跡の場合
                //検索処理（検索結果の中に、追跡の属性が全て入っていることを前提として動作は、ユーザ一覧抽出と同じ）
                searchUser();
			}
			Cursor.Current = Cursors.Default;
		}

		/// <summary>
		/// データをチェックします
		/// </summary>
		/// <returns>ture:正常なデータ False:問題あり</returns>
		private bool chkData()
		{
			// Only the password is validated, and only when the password option is on and the text
			// box is enabled, meaning the text-box option is chosen. Otherwise the method returns
			// true at once.
			EChkErrorCode enmChkErrCode = EChkErrorCode.NONE;

			//パスワード
			if (this.chkPassword_Acs.Checked && this.txtPassWord.Enabled)
			{
				// First checks the text against the text box's MaxLength and character rules. The
				// returned error code chooses the warning.
				if (!CheckUtl.chkString(this.txtPassWord.Text, false, this.txtPassWord.MaxLength, true, false, false, ref enmChkErrCode))
				{
					// break out
					chkDataError(this.txtPassWord, enmChkErrCode);
					return false;
				}
			}

			if (this.chkPassword_Acs.Checked && this.txtPassWord.Enabled)
			{
				// A second, password-specific check runs only if the general string check passed.
				if (!CheckUtl.chkPassword(this.txtPassWord.Text, ref enmChkErrCode))
				{
					// break out
					chkDataError(this.txtPassWord, enmChkErrCode);
					return false;
				}
			}
		
			return true;
		}
		/// <summary>
		/// チェックエラーの場合の動作
		/// </summary>
		/// <param name="objControl"></param>
		/// <param name="enmChkErrorCode"></param>
		private void chkDataError(Control objControl, EChkErrorCode enmChkErrorCode)
		{
			//エラー発生パネルをセットして、フォーカスをセットして終了
			objControl.Focus();

			// ALPHABET_OR_NUM and ASCII share one message. An unlisted code shows nothing, but
			// focus has still moved and the caller still stops.
			switch (enmChkErrorCode)
			{
				case EChkErrorCode.NECESSARY:
					MessageUtl.Warning(this, myGetResource(8));
					break;
				case EChkErrorCode.MAX_LENGTH:
					MessageUtl.Warning(this, myGetResource(9));
					break;
				case EChkErrorCode.ALPHABET_OR_NUM:
				case EChkErrorCode.ASCII:
					MessageUtl.Warning(this, myGetResource(10));
					break;
				case EChkErrorCode.YEN_ZERO:
					MessageUtl.Warning(this, myGetResource(11));
					break;
				case EChkErrorCode.PROHIBITION:
					// Appends a literal list of characters after a blank line to the message text.
					MessageUtl.Warning(this, myGetResource(6) + Environment.NewLine + Environment.NewLine + @"<SPC> "" +");
					break;
				default:
					//なし
					break;
			}
		}

		/// <summary>
		/// 追跡検索メソッド
		/// </summary>
		private void searchTrack()
		{
			//クラスを生成
			CLDAPSearcher cLDAPSearcher = new CLDAPSearcher();

			//フィルタの生成
			String filter = "";
            // Builds a partial-match filter on the Ou attribute with an empty value.
            filter += cLDAPSearcher.GetItemFilter("Ou", "", DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.SEARCH_FILTER_MODE.PART_MATCH, false);
			//検索リストに「Ou」を追加(検索の返され値を取得するために行う）
			cLDAPSearcher.SearchItemDataCollection.AddItemName("Ou");

			//設定情報データを１つ取得
			CProviderDataInfo cProviderDataInfo = myProviderDataController.ProviderDataCollection[cmbDirectories.SelectedIndex].Copy();

			//追跡を呼び出す
			string[,] strArrayOUData = null;
			// Runs the track search on a copy of the selected server's settings. The rows come
			// back through strArrayOUData.
			ESearchStatus enmESearchStatus = cLDAPSearcher.Search_Track(cProviderDataInfo, filter, ref strArrayOUData);
            // Stored before the status is checked, so the shared data holds the raw result even
            // when the search fails.
            myLDAPImportData.SettingData.SearchTrack.ImportArrayData = strArrayOUData;

			switch (enmESearchStatus)
			{
				// NONE is the only status that can close the dialog. After deduplication the
				// controls are written back and the dialog closes with Yes, which
				// FSearchTrack_Closing lets through without asking.
				case ESearchStatus.NONE:
                    if (cutDuplicat())
                    {
                        setGUIData(false);
                        this.DialogResult = DialogResult.Yes;
                        return;
                    }
                    else
                    {
                        // Deduplication threw, so the search is reported as failed and the dialog
                        // stays open.
                        MessageUtl.Warning(this, myGetResource(6));
                    }
					break;

				case ESearchStatus.NO_SERVER:
					MessageUtl.Warning(this, myGetResource(3));
					break;

				case ESearchStatus.TIME_OUT:
					MessageUtl.Warning(this, myGetResource(4));
					break;
				
				case ESearchStatus.CANCEL:
					MessageUtl.Warning(this, myGetResource(5));
					break;

				case ESearchStatus.MATCHING_ERR:
					MessageUtl.Warning(this, myGetResource(7));
					break;

				default:
					MessageUtl.Warning(this, myGetResource(6));
					break;
			}
			// Keeps the dialog open after any warning so the user can change the settings and
			// search again.
			this.DialogResult = DialogResult.None;
		}

		/// <summary>
		/// ユーザ検索メソッド
		/// </summary>
		private void searchUser()
		{
            //クラスをインスタンス化
            CLDAPSearcher objCLDAPSearcher = new CLDAPSearcher();

            // フィルタを生成
            String strFilter = "";
            // Filters on whatever attribute name is in the combo, typed or selected, and requests
            // that attribute back in the results.
            strFilter += objCLDAPSearcher.GetItemFilter(cmbTrackAttributeName.Text, "", DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.SEARCH_FILTER_MODE.PART_MATCH, false);
            // 検索リストを追加(検索の返され値を取得するために行う）
            objCLDAPSearcher.SearchItemDataCollection.AddItemName(cmbTrackAttributeName.Text);

            // 設定情報データを１つ取得
            CProviderDataInfo objProviderDataInfo = myProviderDataController.ProviderDataCollection[cmbDirectories.SelectedIndex].Copy();
            // 最大ヒット数を変更
            objProviderDataInfo.MaxHitNumber = 9999;
            // 検索
            string[,] strArrayData = null;
            // The found entries come back through strArrayData.
            DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ESearchStatus enmESearchStatus = objCLDAPSearcher.Search_AbbrUser(objProviderDataInfo, strFilter, ESearchKind.COMMON_NAME, ref strArrayData, null);

			// Stored before the status is checked, as in searchTrack.
			myLDAPImportData.SettingData.SearchTrack.ImportArrayData = strArrayData;

			switch (enmESearchStatus)
			{
				// Same outcome handling as searchTrack: success deduplicates, saves the controls
				// and closes with Yes.
				case ESearchStatus.NONE:
                    if (cutDuplicat())
                    {
                        setGUIData(false);
                        this.DialogResult = DialogResult.Yes;
                        return;
                    }
                    else
                    {
                        MessageUtl.Warning(this, myGetResource(6));
                    }
					break;

				case ESearchStatus.NO_SERVER:
					MessageUtl.Warning(this, myGetResource(3));
					break;

				case ESearchStatus.TIME_OUT:
					MessageUtl.Warning(this, myGetResource(4));
					break;
				
				case ESearchStatus.CANCEL:
					MessageUtl.Warning(this, myGetResource(5));
					break;

				case ESearchStatus.MATCHING_ERR:
					MessageUtl.Warning(this, myGetResource(7));
					break;

				default:
					MessageUtl.Warning(this, myGetResource(6));
					break;
			}
			// Any warning leaves the dialog open for another attempt.
			this.DialogResult = DialogResult.None;
		}

        /// <summary>
        /// 検索結果リスト間の同一データ削除処理
        /// </summary>
        private bool cutDuplicat()
        {
            // Removes duplicate entries from ImportArrayData, whose second dimension counts
            // entries. It builds one text key per entry, sorts the keys, counts the distinct ones,
            // then splits each distinct key back into a new array. The output is in sorted key
            // order, not search order.
            try
            {
                //グルーピングされてるデータを削除
                //グルーピングされて表示されるOU等の情報までが、重複することにより
                //１階層のグループを判定する時の障害となっていたので対応
                int i, j;
                //先に比較用の文字列を作る 1つのルーチンで行うことにし、同一データなら削除する処理を行う
                string[] strArray = new string[myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(1) + 1];
                // One key per entry: row 0's value followed by the remaining rows, each introduced
                // by an \x01 separator.
                for (i = 0; i <= myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(1); i++)
                {
                    strArray[i] = myLDAPImportData.SettingData.SearchTrack.ImportArrayData[0, i];
                    for (j = 1; j <= myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(0); j++)
                    {
                        // Appending only the separator on the final row keeps the number of
                        // \x01-separated pieces equal to the row count. As a result, the split
                        // below fills exactly one column of strReturnData.
                        if (j == myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(0))
                        {
                            strArray[i] = strArray[i] + "\x01";
                        }
                        else
                        {
                            strArray[i] = strArray[i] + "\x01" + myLDAPImportData.SettingData.SearchTrack.ImportArrayData[j, i];
                        }
                    }
                }
                //並べ替え
                Array.Sort(strArray);
                //重複してる要素を削除 重複している数を取得する 比較は前の値と一致してるか
                string strBeforeValue = "";
                // Counts distinct keys in the sorted array by comparing each key with the previous
                // one. For example, sorted keys K1, K1, K2 give a count of 2 and a result array
                // with two entry columns.
                int intDuplicatCount = 0;
                for (i = 0; i <= myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(1); i++)
                {
                    if (strBeforeValue != strArray[i])
                    {
                        strBeforeValue = strArray[i];
                        intDuplicatCount = intDuplicatCount + 1;
                    }
                }

                //次の配列を作る
                string[,] strReturnData = new string[myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(0) + 1, intDuplicatCount];

                // 単一配列に、文字列出力
                strBeforeValue = "";
                // j is reused as the next free column in strReturnData.
                j = 0;
                for (i = 0; i <= myLDAPImportData.SettingData.SearchTrack.ImportArrayData.GetUpperBound(1); i++)
                {
                    // In sorted order equal keys are adjacent, so only the first key of each run
                    // is copied.
                    if (strBeforeValue != strArray[i])
                    {
                        strBeforeValue = strArray[i];
                        // Splitting on \x01 restores the per-row values for the entry.
                        string[] stringCut = strArray[i].Split('\x01');

                        //1件の配列にセット
                        for (int k = 0; k <= stringCut.GetUpperBound(0); k++)
                        {
                            strReturnData[k, j] = stringCut[k];
                        }

                        //カウントを増加
                        j = j + 1;
                    }
                }

                //存在チェック用配列に戻す
                myLDAPImportData.SettingData.SearchTrack.ImportArrayData = strReturnData;

                // The deduplicated, sorted array replaces the search result in the shared data.
                return (true);
            }
            catch (Exception)
            {
                // Any exception gives false. For example, a null ImportArrayData throws on
                // GetUpperBound, and the caller then shows a warning.
                return (false);
            }
        }

		/// <summary>
		/// 戻るボタンがクリックされた時の処理
		/// </summary>
		/// <param name="sender">イベント発行元オブジェクト</param>
		/// <param name="e">イベント引数</param>
		private void btnBack_Click(object sender, EventArgs e)
		{
			// Discards this dialog's settings by replacing SearchTrack with a new object, and
			// keeps the window position for the next dialog.
			Cursor.Current = Cursors.WaitCursor;

			//クラスを初期化する
			myLDAPImportData.SettingData.SearchTrack = null;
			myLDAPImportData.SettingData.SearchTrack = new CSearchTrack();

			//Point保存
			myLDAPImportData.AppSetting.Point = this.Location;

			//リターンコード
			this.DialogResult = DialogResult.No;
		}

		/// <summary>
		/// 閉じるボタンがクリックされた時の処理
		/// </summary>
		/// <param name="sender">イベント発行元オブジェクト</param>
		/// <param name="e">イベント引数</param>
		private void btnCancel_Click(object sender, EventArgs e)
		{
			// The button's DialogResult is Cancel, so Close reaches FSearchTrack_Closing, which
			// asks for confirmation.
			this.Close();
		}

		/// <summary>
		/// フォーム終了時、メッセージを表示します
		/// </summary>
		/// <param name="sender">呼出元</param>
		/// <param name="e">イベント引数</param>
		private void FSearchTrack_Closing(object sender, System.ComponentModel.CancelEventArgs e)
		{
			// Yes (search done) and No (back) close without asking. Any other result, including
			// Cancel from the Cancel button, asks for confirmation first unless Alt+F4 was
			// already confirmed.
			if (!myCloseConfirmed && !((this.DialogResult == DialogResult.Yes) | (this.DialogResult == DialogResult.No)))
			{
				// Answering Yes lets the close proceed with Cancel as the result.
				if (MessageUtl.Question(this, myGetResource(1)) == DialogResult.Yes)
				{
					e.Cancel = false;
					this.DialogResult = DialogResult.Cancel;
				}
				else
				{
					// Answering No cancels the close and brings the dialog back to the front.
					e.Cancel = true;
					this.Activate();
				}
			}
		}

		/// <summary>
		/// キーボード入力を見て処理を判断する
		/// </summary>
		/// <param name="sender">呼出元</param>
		/// <param name="e">イベント引数</param>
		private void FSearchTrack_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
		{
			// Alt+F4 is confirmed here. Answering Yes sets Cancel and marks the close as
			// confirmed, so Closing does not ask again.
			if (e.Alt && e.KeyCode == System.Windows.Forms.Keys.F4)
			{
				// KeyPreview is on, so the form sees Alt+F4 before its controls do.
				if (MessageUtl.Question(this, myGetResource(1)) == DialogResult.Yes)
				{
					// Marks the close as confirmed so FSearchTrack_Closing lets it through without
					// a second question.
					myCloseConfirmed = true;
					this.DialogResult = DialogResult.Cancel;
				}
				else
				{
					//×ボタンの処理のキャンセル
					e.Handled = true;
				}
				// Re-activates the form after the question box in either case.
				this.Activate();
			}
		}

		/// <summary>
		/// 入力領域以外なら自動全選択する
		/// </summary>
		/// <param name="sender">呼出元</param>
		/// <param name="e">イベント引数</param>
		private void cmbTrackAttributeName_SelectedIndexChanged(object sender, EventArgs e)
		{
			// Wired only after the first activation, so the initial selection made by
			// updateDisplay_Track does not trigger it.
			this.cmbTrackAttributeName.SelectAll();
		}
		/// <summary>
		/// 入力領域以外なら自動全選択する
		/// </summary>
		/// <param name="sender">呼出元</param>
		/// <param name="e">イベント引数</param>
		private void txtPassWord_GotFocus(object sender, EventArgs e)
		{
			// Selects the whole password so typing replaces it.
			txtPassWord.SelectAll();
		}

		/// <summary>
		/// 初期表示されている項目を制御します
		/// </summary>
		/// <param name="objComboBox">調整の対象のコンポ</param>
		private void updateDisplay_Track(ComboBox objComboBox)
		{
			//初期化
			objComboBox.Items.Clear();

			//表示対象
			objComboBox.Items.Add("department");

			// The combo starts with its one fixed entry selected. setGUIData later overwrites the
			// Text with the saved attribute name.
			objComboBox.SelectedIndex = 0;
		}

		/// <summary>
		/// Activated fires again whenever the form regains focus, for example after a message box
		/// or the server dialog. The flag keeps the setup from reloading and overwriting the user's
		/// edits.
		/// </summary>
		private void FSearchTrack_Activated(object sender, EventArgs e)
		{
			if (!myActivate)
			{
				mySetting();

				//属性の名前
				this.cmbTrackAttributeName.SelectedIndexChanged += new EventHandler(this.cmbTrackAttributeName_SelectedIndexChanged);

				//Activateの処理を１回にする
				myActivate = true;
			}
		}

        /// <summary>
        /// ヘルプのリンクがクリックされた時、ヘルプを表示する
        /// </summary>
        /// <param name="sender">呼出元</param>
        /// <param name="e">イベント引数</param>
        private void lnkHelp_LinkClicked(object sender, System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            // Opens the help file set in myInit at the form's help keyword from its resources.
            Help.ShowHelp(this, this.HelpProvider1.HelpNamespace, this.HelpProvider1.GetHelpKeyword(this));
        }

		#endregion
	}
}
