/*
 * Shows a modal dialog for adding or editing one LDAP server access entry held by a
 * CProviderDataController. The constructor stores the controller and an edit index, then myInit
 * marks required labels and either fills defaults (a negative index) or loads the entry at that
 * index into the controls. The SSL check box and the three authentication radio buttons rewrite
 * the port or show and hide the credential fields while the dialog is open. On OK, chkData
 * validates the controls and stops the close on the first failure. On success, SetData copies the
 * values into myProviderDataInfo and adds it to the controller or replaces the entry at the edit
 * index.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Settings {
    /// <summary>
    /// Needs to be constructed with a controller and an index before it is shown, because myInit
    /// runs inside the constructor and reads ProviderDataCollection[index] in edit mode.
    /// </summary>
    internal class FServerSetting : FDialog {

        #region 宣言

        #region Component Designer generated code
    /// <summary>
    /// Supplies F1 help for the form; its file name is set in InitializeComponent and replaced in
    /// myInit, and lnkHelp_LinkClicked reads both its namespace and its keyword.
    /// </summary>
    public HelpProvider HelpProvider1;
	internal System.Windows.Forms.GroupBox grpProperties;
	/// <summary>
	/// Holds the timeout in seconds; chkData accepts 1 to 120 and the designer caps input at 3
	/// characters.
	/// </summary>
	internal System.Windows.Forms.TextBox txtTimeout;
	/// <summary>
	/// Holds the maximum hit count; chkData accepts 1 to 9999 and the designer caps input at 4
	/// characters.
	/// </summary>
	internal System.Windows.Forms.TextBox txtMaxHitNo;
	/// <summary>
	/// Rewrites txtPortNo whenever its state changes, including when myInit sets it from stored
	/// data.
	/// </summary>
	internal System.Windows.Forms.CheckBox chkSSL;
	/// <summary>
	/// Kept as text and stored as text in SetData, but chkData still requires it to parse to
	/// 1..65535.
	/// </summary>
	internal System.Windows.Forms.TextBox txtPortNo;
	internal System.Windows.Forms.TextBox txtSearchRoot;
	internal System.Windows.Forms.TextBox txtServerName;
	internal System.Windows.Forms.TextBox txtDirName;
	internal System.Windows.Forms.ToolTip ToolTip1;
	internal System.Windows.Forms.GroupBox grpAuthenticationType;
	internal System.Windows.Forms.TextBox txtConfirmPassword;
	internal System.Windows.Forms.TextBox txtPassword;
	internal System.Windows.Forms.TextBox txtUserName;
	internal System.Windows.Forms.TextBox txtDomainName;
	internal System.Windows.Forms.LinkLabel lnkHelp;
	internal System.Windows.Forms.Button btnOK;
	internal System.Windows.Forms.Button btnCancel;
	internal System.Windows.Forms.Label lblTimeout_Acs;
	internal System.Windows.Forms.Label lblMaxHitNo_Acs;
	internal System.Windows.Forms.Label lblPortNo_Acs;
	internal System.Windows.Forms.Label lblSearchRoot_Acs;
	internal System.Windows.Forms.Label lblServerName_Acs;
	internal System.Windows.Forms.Label lblDirectoryName_Acs;
	internal System.Windows.Forms.Label lblConfirmPassword_Acs;
	internal System.Windows.Forms.Label lblPassword_Acs;
	internal System.Windows.Forms.Label lblUserName_Acs;
	internal System.Windows.Forms.Label lblDomainName_Acs;
	/// <summary>
	/// The three radio buttons share grpAuthenticationType, so checking one unchecks the others;
	/// SetData treats "neither Anonymous nor Simple" as NTLM.
	/// </summary>
	internal System.Windows.Forms.RadioButton optAuthenticationTypeNTLM_Acs;
    internal System.Windows.Forms.RadioButton optAuthenticationTypeSimple_Acs;
    internal System.Windows.Forms.RadioButton optAuthenticationTypeAnonymous_Acs;
	internal System.Windows.Forms.Label lblNecessary;
	internal System.Windows.Forms.Label lblPortNo;
	internal System.Windows.Forms.Label lblMaxHitNo;
	internal System.Windows.Forms.Label lblTimeout;
	//メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
	//Windows フォーム デザイナを使って変更してください。  
	//コード エディタは使わないでください。
	private System.ComponentModel.IContainer components;
    #endregion

        /// <summary>編集インデックス</summary>
        private int myEditIndex;
        /// <summary>指定されたデータを保持</summary>
        private CProviderDataController myProviderDataController;
        /// <summary>プロバイダ情報の格納</summary>
        private CProviderDataInfo myProviderDataInfo = new CProviderDataInfo();
        
        #endregion

        #region FServerSetting - フォーム関連のイベントプロシージャ

        /// <summary>
        /// コンストラクタ
        /// </summary>
        public FServerSetting(CProviderDataController objProviderDataController, int intEditIndex) {

            // Must run first so every control exists before the fields are stored and myInit
            // writes into them.
            InitializeComponent();

            // メンバ変数の保存
            this.myProviderDataController = objProviderDataController;
            // Negative means add a new entry; zero or more selects the existing entry to edit and
            // later replace.
            this.myEditIndex = intEditIndex;

            // 初期化処理
            this.myInit();
        }

        /// <summary>
        /// フォーム Disposeイベント
        /// </summary>
        protected override void Dispose(bool disposing) {
            // Only the managed dispose path releases the designer container, which owns ToolTip1.
            if (disposing) {
                if (components != null) {
                    components.Dispose();
                }
            }
            // Lets the Form base class release its window handle and child controls.
            base.Dispose(disposing);
        }


        #region Component Designer generated code
	/// <summary>
	/// The MaxLength values set here (5, 4 and 3 for port, hit count and timeout) match the lengths
	/// passed to CheckUtl.chkNumeric. btnCancel carries DialogResult.Cancel and closes the form
	/// with no handler. btnOK has none, so btnOK_Click decides whether the form closes.
	/// AcceptButton and CancelButton bind Enter and Esc to these buttons.
	/// </summary>
	[System.Diagnostics.DebuggerStepThrough()]
	private void InitializeComponent()
	{
		components = new System.ComponentModel.Container();
		HelpProvider1 = new System.Windows.Forms.HelpProvider();
		grpProperties = new System.Windows.Forms.GroupBox();
		lblTimeout = new System.Windows.Forms.Label();
		lblMaxHitNo = new System.Windows.Forms.Label();
		lblPortNo = new System.Windows.Forms.Label();
		txtTimeout = new System.Windows.Forms.TextBox();
		txtMaxHitNo = new System.Windows.Forms.TextBox();
		lblTimeout_Acs = new System.Windows.Forms.Label();
		lblMaxHitNo_Acs = new System.Windows.Forms.Label();
		chkSSL = new System.Windows.Forms.CheckBox();
		txtPortNo = new System.Windows.Forms.TextBox();
		lblPortNo_Acs = new System.Windows.Forms.Label();
		txtSearchRoot = new System.Windows.Forms.TextBox();
		lblSearchRoot_Acs = new System.Windows.Forms.Label();
		txtServerName = new System.Windows.Forms.TextBox();
		lblServerName_Acs = new System.Windows.Forms.Label();
		txtDirName = new System.Windows.Forms.TextBox();
		lblDirectoryName_Acs = new System.Windows.Forms.Label();
		ToolTip1 = new System.Windows.Forms.ToolTip(components);
		btnOK = new System.Windows.Forms.Button();
		btnCancel = new System.Windows.Forms.Button();
		txtConfirmPassword = new System.Windows.Forms.TextBox();
		txtPassword = new System.Windows.Forms.TextBox();
		txtUserName = new System.Windows.Forms.TextBox();
		txtDomainName = new System.Windows.Forms.TextBox();
		optAuthenticationTypeNTLM_Acs = new System.Windows.Forms.RadioButton();
		optAuthenticationTypeSimple_Acs = new System.Windows.Forms.RadioButton();
		optAuthenticationTypeAnonymous_Acs = new System.Windows.Forms.RadioButton();
		grpAuthenticationType = new System.Windows.Forms.GroupBox();
		lblConfirmPassword_Acs = new System.Windows.Forms.Label();
		lblPassword_Acs = new System.Windows.Forms.Label();
		lblUserName_Acs = new System.Windows.Forms.Label();
		lblDomainName_Acs = new System.Windows.Forms.Label();
		lnkHelp = new System.Windows.Forms.LinkLabel();
		lblNecessary = new System.Windows.Forms.Label();
		grpProperties.SuspendLayout();
		grpAuthenticationType.SuspendLayout();
		SuspendLayout();
		HelpProvider1.HelpNamespace = "AdminToolHelp.chm";
		grpProperties.Controls.Add(lblTimeout);
		grpProperties.Controls.Add(lblMaxHitNo);
		grpProperties.Controls.Add(lblPortNo);
		grpProperties.Controls.Add(txtTimeout);
		grpProperties.Controls.Add(txtMaxHitNo);
		grpProperties.Controls.Add(lblTimeout_Acs);
		grpProperties.Controls.Add(lblMaxHitNo_Acs);
		grpProperties.Controls.Add(chkSSL);
		grpProperties.Controls.Add(txtPortNo);
		grpProperties.Controls.Add(lblPortNo_Acs);
		grpProperties.Controls.Add(txtSearchRoot);
		grpProperties.Controls.Add(lblSearchRoot_Acs);
		grpProperties.Controls.Add(txtServerName);
		grpProperties.Controls.Add(lblServerName_Acs);
		grpProperties.Controls.Add(txtDirName);
		grpProperties.Controls.Add(lblDirectoryName_Acs);
		grpProperties.Location = new System.Drawing.Point(8, 25);
		grpProperties.Name = "grpProperties";
		grpProperties.Size = new System.Drawing.Size(578, 164);
		grpProperties.TabIndex = 1;
		grpProperties.TabStop = false;
		grpProperties.Tag = "02290";
		grpProperties.Text = "プロパティ";
		lblTimeout.Location = new System.Drawing.Point(332, 141);
		lblTimeout.Name = "lblTimeout";
		lblTimeout.Size = new System.Drawing.Size(220, 16);
		lblTimeout.TabIndex = 15;
		lblTimeout.Tag = "";
		lblTimeout.Text = "（1-120）";
		lblMaxHitNo.Location = new System.Drawing.Point(332, 117);
		lblMaxHitNo.Name = "lblMaxHitNo";
		lblMaxHitNo.Size = new System.Drawing.Size(220, 16);
		lblMaxHitNo.TabIndex = 12;
		lblMaxHitNo.Tag = "";
		lblMaxHitNo.Text = "（1-9999）";
		lblPortNo.Location = new System.Drawing.Point(332, 93);
		lblPortNo.Name = "lblPortNo";
		lblPortNo.Size = new System.Drawing.Size(79, 16);
		lblPortNo.TabIndex = 8;
		lblPortNo.Tag = "";
		lblPortNo.Text = "(1-65535)";
		txtTimeout.ImeMode = System.Windows.Forms.ImeMode.Disable;
		txtTimeout.Location = new System.Drawing.Point(264, 136);
		txtTimeout.MaxLength = 3;
		txtTimeout.Name = "txtTimeout";
		txtTimeout.Size = new System.Drawing.Size(62, 19);
		txtTimeout.TabIndex = 14;
		txtTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
		ToolTip1.SetToolTip(txtTimeout, "ToolTip");
		txtTimeout.GotFocus += new System.EventHandler(txtTimeout_GotFocus);
		txtMaxHitNo.ImeMode = System.Windows.Forms.ImeMode.Disable;
		txtMaxHitNo.Location = new System.Drawing.Point(264, 112);
		txtMaxHitNo.MaxLength = 4;
		txtMaxHitNo.Name = "txtMaxHitNo";
		txtMaxHitNo.Size = new System.Drawing.Size(62, 19);
		txtMaxHitNo.TabIndex = 11;
		txtMaxHitNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
		ToolTip1.SetToolTip(txtMaxHitNo, "ToolTip");
		txtMaxHitNo.GotFocus += new System.EventHandler(txtMaxHitNo_GotFocus);
		lblTimeout_Acs.Location = new System.Drawing.Point(8, 140);
		lblTimeout_Acs.Name = "lblTimeout_Acs";
		lblTimeout_Acs.Size = new System.Drawing.Size(248, 16);
		lblTimeout_Acs.TabIndex = 13;
		lblTimeout_Acs.Tag = "";
		lblTimeout_Acs.Text = "タイムアウト設定";
		lblMaxHitNo_Acs.Location = new System.Drawing.Point(8, 116);
		lblMaxHitNo_Acs.Name = "lblMaxHitNo_Acs";
		lblMaxHitNo_Acs.Size = new System.Drawing.Size(248, 16);
		lblMaxHitNo_Acs.TabIndex = 10;
		lblMaxHitNo_Acs.Tag = "";
		lblMaxHitNo_Acs.Text = "検索最大数";
		chkSSL.Location = new System.Drawing.Point(421, 90);
		chkSSL.Name = "chkSSL";
		chkSSL.Size = new System.Drawing.Size(128, 20);
		chkSSL.TabIndex = 9;
		chkSSL.Tag = "";
		chkSSL.Text = "SSL";
		ToolTip1.SetToolTip(chkSSL, "ToolTip");
		chkSSL.CheckedChanged += new System.EventHandler(chkSSL_CheckedChanged);
		txtPortNo.ImeMode = System.Windows.Forms.ImeMode.Disable;
		txtPortNo.Location = new System.Drawing.Point(264, 88);
		txtPortNo.MaxLength = 5;
		txtPortNo.Name = "txtPortNo";
		txtPortNo.Size = new System.Drawing.Size(62, 19);
		txtPortNo.TabIndex = 7;
		txtPortNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
		ToolTip1.SetToolTip(txtPortNo, "ToolTip");
		txtPortNo.GotFocus += new System.EventHandler(txtPortNo_GotFocus);
		lblPortNo_Acs.Location = new System.Drawing.Point(8, 92);
		lblPortNo_Acs.Name = "lblPortNo_Acs";
		lblPortNo_Acs.Size = new System.Drawing.Size(248, 16);
		lblPortNo_Acs.TabIndex = 6;
		lblPortNo_Acs.Tag = "";
		lblPortNo_Acs.Text = "ポート番号";
		txtSearchRoot.Location = new System.Drawing.Point(264, 64);
		txtSearchRoot.MaxLength = 512;
		txtSearchRoot.Name = "txtSearchRoot";
		txtSearchRoot.Size = new System.Drawing.Size(304, 19);
		txtSearchRoot.TabIndex = 5;
		ToolTip1.SetToolTip(txtSearchRoot, "ToolTip");
		txtSearchRoot.GotFocus += new System.EventHandler(txtSearchRoot_GotFocus);
		lblSearchRoot_Acs.Location = new System.Drawing.Point(8, 68);
		lblSearchRoot_Acs.Name = "lblSearchRoot_Acs";
		lblSearchRoot_Acs.Size = new System.Drawing.Size(248, 16);
		lblSearchRoot_Acs.TabIndex = 4;
		lblSearchRoot_Acs.Tag = "";
		lblSearchRoot_Acs.Text = "検索ベース";
		txtServerName.Location = new System.Drawing.Point(264, 40);
		txtServerName.MaxLength = 129;
		txtServerName.Name = "txtServerName";
		txtServerName.Size = new System.Drawing.Size(304, 19);
		txtServerName.TabIndex = 3;
		ToolTip1.SetToolTip(txtServerName, "ToolTip");
		txtServerName.GotFocus += new System.EventHandler(txtServerName_GotFocus);
		lblServerName_Acs.Location = new System.Drawing.Point(8, 44);
		lblServerName_Acs.Name = "lblServerName_Acs";
		lblServerName_Acs.Size = new System.Drawing.Size(248, 16);
		lblServerName_Acs.TabIndex = 2;
		lblServerName_Acs.Tag = "";
		lblServerName_Acs.Text = "サーバ名";
		txtDirName.Location = new System.Drawing.Point(264, 16);
		txtDirName.MaxLength = 32;
		txtDirName.Name = "txtDirName";
		txtDirName.Size = new System.Drawing.Size(304, 19);
		txtDirName.TabIndex = 1;
		ToolTip1.SetToolTip(txtDirName, "ToolTip");
		txtDirName.GotFocus += new System.EventHandler(txtDirName_GotFocus);
		lblDirectoryName_Acs.Location = new System.Drawing.Point(8, 20);
		lblDirectoryName_Acs.Name = "lblDirectoryName_Acs";
		lblDirectoryName_Acs.Size = new System.Drawing.Size(248, 16);
		lblDirectoryName_Acs.TabIndex = 0;
		lblDirectoryName_Acs.Tag = "";
		lblDirectoryName_Acs.Text = "ディレクトリ名称";
		btnOK.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
		btnOK.Location = new System.Drawing.Point(361, 376);
		btnOK.Name = "btnOK";
		btnOK.Size = new System.Drawing.Size(108, 23);
		btnOK.TabIndex = 3;
		btnOK.Tag = "";
		btnOK.Text = "OK";
		ToolTip1.SetToolTip(btnOK, "ToolTip");
		btnOK.Click += new System.EventHandler(btnOK_Click);
		btnCancel.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
		btnCancel.DialogResult = DialogResult.Cancel;
		btnCancel.Location = new System.Drawing.Point(479, 376);
		btnCancel.Name = "btnCancel";
		btnCancel.Size = new System.Drawing.Size(108, 23);
		btnCancel.TabIndex = 4;
		btnCancel.Tag = "";
		btnCancel.Text = "Cancel";
		ToolTip1.SetToolTip(btnCancel, "ToolTip");
		txtConfirmPassword.Location = new System.Drawing.Point(264, 129);
		txtConfirmPassword.MaxLength = 64;
		txtConfirmPassword.Name = "txtConfirmPassword";
		txtConfirmPassword.PasswordChar = '*';
		txtConfirmPassword.Size = new System.Drawing.Size(304, 19);
		txtConfirmPassword.TabIndex = 10;
		ToolTip1.SetToolTip(txtConfirmPassword, "ToolTip");
		txtConfirmPassword.GotFocus += new System.EventHandler(txtConfirmPassword_GotFocus);
		txtPassword.Location = new System.Drawing.Point(264, 103);
		txtPassword.MaxLength = 64;
		txtPassword.Name = "txtPassword";
		txtPassword.PasswordChar = '*';
		txtPassword.Size = new System.Drawing.Size(304, 19);
		txtPassword.TabIndex = 8;
		ToolTip1.SetToolTip(txtPassword, "ToolTip");
		txtPassword.GotFocus += new System.EventHandler(txtPassword_GotFocus);
		txtUserName.Location = new System.Drawing.Point(264, 77);
		txtUserName.MaxLength = 255;
		txtUserName.Name = "txtUserName";
		txtUserName.Size = new System.Drawing.Size(304, 19);
		txtUserName.TabIndex = 6;
		ToolTip1.SetToolTip(txtUserName, "ToolTip");
		txtUserName.GotFocus += new System.EventHandler(txtUserName_GotFocus);
		txtDomainName.Location = new System.Drawing.Point(264, 50);
		txtDomainName.MaxLength = 255;
		txtDomainName.Name = "txtDomainName";
		txtDomainName.Size = new System.Drawing.Size(304, 19);
		txtDomainName.TabIndex = 4;
		ToolTip1.SetToolTip(txtDomainName, "ToolTip");
		txtDomainName.GotFocus += new System.EventHandler(txtDomainName_GotFocus);
		optAuthenticationTypeNTLM_Acs.CheckAlign = ContentAlignment.TopLeft;
		optAuthenticationTypeNTLM_Acs.Location = new System.Drawing.Point(264, 24);
		optAuthenticationTypeNTLM_Acs.Name = "optAuthenticationTypeNTLM_Acs";
		optAuthenticationTypeNTLM_Acs.Size = new System.Drawing.Size(216, 19);
		optAuthenticationTypeNTLM_Acs.TabIndex = 2;
		optAuthenticationTypeNTLM_Acs.Tag = "";
		optAuthenticationTypeNTLM_Acs.Text = "NTML";
		optAuthenticationTypeNTLM_Acs.TextAlign = ContentAlignment.TopLeft;
		ToolTip1.SetToolTip(optAuthenticationTypeNTLM_Acs, "ToolTip");
		optAuthenticationTypeNTLM_Acs.CheckedChanged += new System.EventHandler(optAuthenticationTypeNTLM_CheckedChanged);
		optAuthenticationTypeSimple_Acs.CheckAlign = ContentAlignment.TopLeft;
		optAuthenticationTypeSimple_Acs.Location = new System.Drawing.Point(140, 24);
		optAuthenticationTypeSimple_Acs.Name = "optAuthenticationTypeSimple_Acs";
		optAuthenticationTypeSimple_Acs.Size = new System.Drawing.Size(120, 19);
		optAuthenticationTypeSimple_Acs.TabIndex = 1;
		optAuthenticationTypeSimple_Acs.Tag = "";
		optAuthenticationTypeSimple_Acs.Text = "Simple";
		optAuthenticationTypeSimple_Acs.TextAlign = ContentAlignment.TopLeft;
		ToolTip1.SetToolTip(optAuthenticationTypeSimple_Acs, "ToolTip");
		optAuthenticationTypeSimple_Acs.CheckedChanged += new System.EventHandler(optAuthenticationTypeSimple_CheckedChanged);
		optAuthenticationTypeAnonymous_Acs.CheckAlign = ContentAlignment.TopLeft;
		optAuthenticationTypeAnonymous_Acs.Location = new System.Drawing.Point(8, 24);
		optAuthenticationTypeAnonymous_Acs.Name = "optAuthenticationTypeAnonymous_Acs";
		optAuthenticationTypeAnonymous_Acs.Size = new System.Drawing.Size(128, 19);
		optAuthenticationTypeAnonymous_Acs.TabIndex = 0;
		optAuthenticationTypeAnonymous_Acs.Tag = "";
		optAuthenticationTypeAnonymous_Acs.Text = "Anonymous";
		optAuthenticationTypeAnonymous_Acs.TextAlign = ContentAlignment.TopLeft;
		ToolTip1.SetToolTip(optAuthenticationTypeAnonymous_Acs, "ToolTip");
		optAuthenticationTypeAnonymous_Acs.CheckedChanged += new System.EventHandler(optAuthenticationTypeAnonymous_CheckedChanged);
		grpAuthenticationType.Controls.Add(txtConfirmPassword);
		grpAuthenticationType.Controls.Add(lblConfirmPassword_Acs);
		grpAuthenticationType.Controls.Add(txtPassword);
		grpAuthenticationType.Controls.Add(lblPassword_Acs);
		grpAuthenticationType.Controls.Add(txtUserName);
		grpAuthenticationType.Controls.Add(lblUserName_Acs);
		grpAuthenticationType.Controls.Add(txtDomainName);
		grpAuthenticationType.Controls.Add(lblDomainName_Acs);
		grpAuthenticationType.Controls.Add(optAuthenticationTypeNTLM_Acs);
		grpAuthenticationType.Controls.Add(optAuthenticationTypeSimple_Acs);
		grpAuthenticationType.Controls.Add(optAuthenticationTypeAnonymous_Acs);
		grpAuthenticationType.Location = new System.Drawing.Point(8, 203);
		grpAuthenticationType.Name = "grpAuthenticationType";
		grpAuthenticationType.Size = new System.Drawing.Size(578, 157);
		grpAuthenticationType.TabIndex = 2;
		grpAuthenticationType.TabStop = false;
		grpAuthenticationType.Tag = "02104";
		grpAuthenticationType.Text = "認証方法";
		lblConfirmPassword_Acs.Location = new System.Drawing.Point(6, 132);
		lblConfirmPassword_Acs.Name = "lblConfirmPassword_Acs";
		lblConfirmPassword_Acs.Size = new System.Drawing.Size(250, 16);
		lblConfirmPassword_Acs.TabIndex = 9;
		lblConfirmPassword_Acs.Tag = "";
		lblConfirmPassword_Acs.Text = "パスワード確認";
		lblConfirmPassword_Acs.TextAlign = ContentAlignment.BottomLeft;
		lblPassword_Acs.Location = new System.Drawing.Point(6, 102);
		lblPassword_Acs.Name = "lblPassword_Acs";
		lblPassword_Acs.Size = new System.Drawing.Size(250, 20);
		lblPassword_Acs.TabIndex = 7;
		lblPassword_Acs.Tag = "";
		lblPassword_Acs.Text = "パスワード";
		lblPassword_Acs.TextAlign = ContentAlignment.BottomLeft;
		lblUserName_Acs.Location = new System.Drawing.Point(6, 79);
		lblUserName_Acs.Name = "lblUserName_Acs";
		lblUserName_Acs.Size = new System.Drawing.Size(250, 17);
		lblUserName_Acs.TabIndex = 5;
		lblUserName_Acs.Tag = "";
		lblUserName_Acs.Text = "ユーザ名";
		lblUserName_Acs.TextAlign = ContentAlignment.BottomLeft;
		lblDomainName_Acs.Location = new System.Drawing.Point(6, 51);
		lblDomainName_Acs.Name = "lblDomainName_Acs";
		lblDomainName_Acs.Size = new System.Drawing.Size(250, 18);
		lblDomainName_Acs.TabIndex = 3;
		lblDomainName_Acs.Tag = "";
		lblDomainName_Acs.Text = "ドメイン名";
		lblDomainName_Acs.TextAlign = ContentAlignment.BottomLeft;
		lnkHelp.BackColor = System.Drawing.Color.Transparent;
		lnkHelp.FlatStyle = FlatStyle.Popup;
		lnkHelp.Location = new System.Drawing.Point(12, 380);
		lnkHelp.Name = "lnkHelp";
		lnkHelp.Size = new System.Drawing.Size(88, 16);
		lnkHelp.TabIndex = 5;
		lnkHelp.TabStop = true;
		lnkHelp.Tag = "02611";
		lnkHelp.Text = "Help";
		lnkHelp.TextAlign = ContentAlignment.MiddleLeft;
		lnkHelp.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(lnkHelp_LinkClicked);
		lblNecessary.Location = new System.Drawing.Point(364, 8);
		lblNecessary.Name = "lblNecessary";
		lblNecessary.Size = new System.Drawing.Size(220, 16);
		lblNecessary.TabIndex = 0;
		lblNecessary.Tag = "";
		lblNecessary.Text = "*: 必須入力";
		lblNecessary.TextAlign = ContentAlignment.TopRight;
		AcceptButton = btnOK;
		AutoScaleBaseSize = new System.Drawing.Size(5, 12);
		CancelButton = btnCancel;
		ClientSize = new System.Drawing.Size(594, 408);
		Controls.Add(lblNecessary);
		Controls.Add(grpProperties);
		Controls.Add(grpAuthenticationType);
		Controls.Add(lnkHelp);
		Controls.Add(btnCancel);
		Controls.Add(btnOK);
		HelpProvider1.SetHelpKeyword(this, "/data/PSDA_LDAP.html#ldapAccessSetting");
		HelpProvider1.SetHelpNavigator(this, HelpNavigator.Topic);
		KeyPreview = true;
		MaximizeBox = false;
		MinimizeBox = false;
		Name = "FServerSetting";
		HelpProvider1.SetShowHelp(this, true);
		ShowInTaskbar = false;
		StartPosition = FormStartPosition.CenterParent;
		Text = "LDAPサーバのアクセス設定";
		grpProperties.ResumeLayout(false);
		grpProperties.PerformLayout();
		grpAuthenticationType.ResumeLayout(false);
		grpAuthenticationType.PerformLayout();
		ResumeLayout(false);
	}
	#endregion
        /// <summary>
        /// 初期化処理
        /// </summary>
        private void myInit() {
            // Any exception here, including the unknown-Auth case below, is reported as a warning
            // and swallowed, so the dialog still opens with whatever was filled so far.
            try {
                // リソース適用
                this.myFormResourceSetting(this.ToolTip1);

                // Replaces the file name set in InitializeComponent; lnkHelp_LinkClicked reads
                // this value later.
                this.HelpProvider1.HelpNamespace = HelpUtl.HelpPath;

                // 名称(必須)に文字追加
                this.lblDirectoryName_Acs.Text = ResourceUtl.CreateNecessary(this.lblDirectoryName_Acs.Text, true);

                // サーバ名(必須)に文字追加
                this.lblServerName_Acs.Text = ResourceUtl.CreateNecessary(this.lblServerName_Acs.Text, true);

                // 検索ベース(任意)に文字追加
                this.lblSearchRoot_Acs.Text = ResourceUtl.CreateNecessary(this.lblSearchRoot_Acs.Text, false);

                // ポート番号(必須)に文字追加
                this.lblPortNo_Acs.Text = ResourceUtl.CreateNecessary(this.lblPortNo_Acs.Text, true);

                // 検索最大数(必須)に文字追加
                this.lblMaxHitNo_Acs.Text = ResourceUtl.CreateNecessary(this.lblMaxHitNo_Acs.Text, true);

                // タイムアウト設定(必須)に文字追加
                this.lblTimeout_Acs.Text = ResourceUtl.CreateNecessary(this.lblTimeout_Acs.Text, true);

                // ドメイン名(必須)に文字追加
                this.lblDomainName_Acs.Text = ResourceUtl.CreateNecessary(this.lblDomainName_Acs.Text, true);

                // ユーザー名(任意)に文字追加
                this.lblUserName_Acs.Text = ResourceUtl.CreateNecessary(this.lblUserName_Acs.Text, false);

                // パスワード(任意)に文字追加
                this.lblPassword_Acs.Text = ResourceUtl.CreateNecessary(this.lblPassword_Acs.Text, false);

                // パスワード確認(任意)に文字追加
                this.lblConfirmPassword_Acs.Text = ResourceUtl.CreateNecessary(this.lblConfirmPassword_Acs.Text, false);

                // 新規モード
                if (this.myEditIndex < 0) {
                    // ポート番号
                    this.txtPortNo.Text = "389";
                    // 検索最大数
                    this.txtMaxHitNo.Text = "100";
                    // タイムアウト設定(秒)
                    this.txtTimeout.Text = "30";
                    // 認証方法=Anonymous
                    this.optAuthenticationTypeAnonymous_Acs.Checked = true;
                    // NTML用のコントロールを非表示
                    this.lblDomainName_Acs.Visible = false;
                    // These fields start hidden even though Anonymous is checked just above,
                    // because the radio button may already have been in that state and then raised
                    // no change event.
                    this.txtDomainName.Visible = false;
                    // Simple用のコントロールを非表示
                    this.lblUserName_Acs.Visible = false;
                    this.txtUserName.Visible = false;
                    this.lblPassword_Acs.Visible = false;
                    this.txtPassword.Visible = false;
                    this.lblConfirmPassword_Acs.Visible = false;
                    // With the credential boxes hidden, chkData skips the domain and password
                    // checks for a new Anonymous entry.
                    this.txtConfirmPassword.Visible = false;
                // 編集モード
                }else {
                    // 名称
                    this.txtDirName.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].DirName;
                    // サーバ名
                    this.txtServerName.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].ServerAddress;
                    // 検索ベース
                    this.txtSearchRoot.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].SerchRoot;
                    // 検索最大数
                    this.txtMaxHitNo.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].MaxHitNumber.ToString();
                    // タイムアウト設定(秒)
                    this.txtTimeout.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].Timeout.ToString();
                    // SSLチェックオプションボタン
                    this.chkSSL.Checked = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].SSL == 1;
                    // ポート番号
                    this.txtPortNo.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].PortNumber;
                    // Runs after the SSL and port lines above. Setting chkSSL.Checked can raise
                    // chkSSL_CheckedChanged and overwrite the port with 636, so the stored port
                    // must be assigned afterwards to win.
                    switch (this.myProviderDataController.ProviderDataCollection[this.myEditIndex].Auth) {
                    // Auth is matched as an exact, case-sensitive string; these three values are
                    // the same ones SetData writes.
                    case "Anonymous":
                        // 認証方法=Anonymous
                        this.optAuthenticationTypeAnonymous_Acs.Checked = true;
                        // NTML用のコントロールを非表示
                        this.lblDomainName_Acs.Visible = false;
                        // The hiding is repeated here so the layout is correct even if the radio
                        // button was already checked and raised no event.
                        this.txtDomainName.Visible = false;
                        // Simple用のコントロールを非表示
                        this.lblUserName_Acs.Visible = false;
                        this.txtUserName.Visible = false;
                        this.lblPassword_Acs.Visible = false;
                        this.txtPassword.Visible = false;
                        this.lblConfirmPassword_Acs.Visible = false;
                        this.txtConfirmPassword.Visible = false;
                        break;
                    // Checking Simple raises optAuthenticationTypeSimple_CheckedChanged, which
                    // shows the user and password fields filled in below.
                    case "Simple":
                        // 認証方法=Simple
                        this.optAuthenticationTypeSimple_Acs.Checked = true;
                        // NTML用のコントロールを非表示
                        this.lblDomainName_Acs.Visible = false;
                        // The domain field stays hidden, so chkData will not require a domain for
                        // Simple.
                        this.txtDomainName.Visible = false;
                        // ユーザー名
                        this.txtUserName.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].UserName;
                        // パスワード
                        this.txtPassword.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].Password;
                        // パスワード確認
                        this.txtConfirmPassword.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].Password;
                        // Both password boxes receive the stored password, so the confirmation
                        // check in chkData passes unless the user edits one of them.
                        break;
                    // Checking NTLM raises its handler, which makes all four credential fields
                    // visible.
                    case "NTLM":
                        // 認証方法=NTLM
                        this.optAuthenticationTypeNTLM_Acs.Checked = true;
                        // ドメイン名
                        this.txtDomainName.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].DomainName;
                        // ユーザー名
                        this.txtUserName.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].UserName;
                        // パスワード
                        this.txtPassword.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].Password;
                        // パスワード確認
                        this.txtConfirmPassword.Text = this.myProviderDataController.ProviderDataCollection[this.myEditIndex].Password;
                        // For example, Auth "NTLM" with domain "CORP" fills the domain, user and
                        // both password boxes, and leaves Simple and Anonymous unchecked.
                        break;
                    // Any other stored value, such as "ntlm" in lower case, falls through to here.
                    default:
                        // The catch at the end of myInit turns this into a warning dialog and does
                        // not rethrow it.
                        throw new InvalidOperationException("Unexpected Auth: " + myProviderDataController.ProviderDataCollection[myEditIndex].Auth);
                    }
                }
            } catch(Exception exception) {
                // Only the exception message is shown; the form keeps the values loaded before the
                // failure.
                MessageUtl.Warning(this, exception.Message);
            }
        }
        #region 各ボタンイベント
        /// <summary>
        /// OKボタンオンクリックイベント
        /// </summary>
        private void btnOK_Click(Object sender, EventArgs e) {
            // データチェック
            if (!this.chkData()) {
                // The click may come from the Enter key through AcceptButton; resetting
                // DialogResult keeps the modal dialog open so the focused field can be corrected.
                this.DialogResult = DialogResult.None;
                // Returns before SetData, so nothing reaches the controller while any field is
                // invalid.
                return;
            }
            // プロバイダ情報を保存
            this.SetData();
            // ダイアログを終了
            this.DialogResult = DialogResult.OK;
        }
        #endregion
        /// <summary>
        /// データチェック
        /// </summary>
        /// <returns>True:ＯＫ　False:ＮＧ</returns>
        private Boolean chkData() {

            // One variable is passed by ref to all three numeric checks; it is only read right
            // after a call that returned false.
            FFixed.EChkErrorCode enmErrCode = FFixed.EChkErrorCode.NONE;

            // 名称チェック
            if (this.txtDirName.Text == "") {
                // Focus raises the field's GotFocus handler, which selects its text, so the bad
                // value is shown highlighted.
                this.txtDirName.Focus();
                MessageUtl.Warning(this, this.myGetResource(3));
                // The checks stop at the first failure, so only one message appears per OK click.
                return false;
            }

            // サーバ名チェック
            if (this.txtServerName.Text == "") {
                this.txtServerName.Focus();
                MessageUtl.Warning(this, this.myGetResource(3));
                // Only an empty string is rejected; a name of spaces only passes this check.
                return false;
            }

            // ポート番号チェック
            if (!CheckUtl.chkNumeric(this.txtPortNo.Text, true, 5, ref enmErrCode)) {
                this.txtPortNo.Focus();
                // Maps the failure reason to a message resource: 3 for a required field, 4 for too
                // long, 5 for not numeric.
                switch (enmErrCode) {
                case FFixed.EChkErrorCode.NECESSARY:
                    MessageUtl.Warning(this, this.myGetResource(3));
                    break;
                case FFixed.EChkErrorCode.MAX_LENGTH:
                    MessageUtl.Warning(this, this.myGetResource(4));
                    break;
                case FFixed.EChkErrorCode.NUMERIC:
                    MessageUtl.Warning(this, this.myGetResource(5));
                    // A code not listed here shows no message, but the method still returns false
                    // below.
                    break;
                }
                // Returning here keeps Convert.ToInt32 below from seeing text that failed the
                // numeric check.
                return false;
            }
            // ポート番号の範囲チェック
            if (1 > Convert.ToInt32(this.txtPortNo.Text) || Convert.ToInt32(this.txtPortNo.Text) > 65535) {
                this.txtPortNo.Focus();
                MessageUtl.Warning(this, this.myGetResource(6));
                // For example, "70000" fits the 5-character limit and passes chkNumeric, but it
                // exceeds 65535 and ends here with message 6.
                return false;
            }

            // 検索最大数チェック
            if (!CheckUtl.chkNumeric(this.txtMaxHitNo.Text, true, 4, ref enmErrCode)) {
                // Same pattern as the port check, with a limit of 4 characters.
                this.txtMaxHitNo.Focus();
                switch (enmErrCode) {
                case FFixed.EChkErrorCode.NECESSARY:
                    MessageUtl.Warning(this, this.myGetResource(3));
                    break;
                case FFixed.EChkErrorCode.MAX_LENGTH:
                    MessageUtl.Warning(this, this.myGetResource(4));
                    break;
                case FFixed.EChkErrorCode.NUMERIC:
                    MessageUtl.Warning(this, this.myGetResource(5));
                    break;
                }
                // Returns before the range check so the conversion below only sees text that
                // passed.
                return false;
            }
            // 検索最大数の範囲チェック
            if (1 > Convert.ToInt32(this.txtMaxHitNo.Text) || Convert.ToInt32(this.txtMaxHitNo.Text) > 9999) {
                // For example, "0" passes the numeric check but is below 1, so it fails here;
                // "9999" is the largest accepted value.
                this.txtMaxHitNo.Focus();
                MessageUtl.Warning(this, this.myGetResource(6));
                return false;
            }

            //タイムアウト設定チェック
            if (!CheckUtl.chkNumeric(this.txtTimeout.Text, true, 3, ref enmErrCode)) {
                // Same pattern again, with a limit of 3 characters.
                this.txtTimeout.Focus();
                switch (enmErrCode) {
                case FFixed.EChkErrorCode.NECESSARY:
                    MessageUtl.Warning(this, this.myGetResource(3));
                    break;
                case FFixed.EChkErrorCode.MAX_LENGTH:
                    MessageUtl.Warning(this, this.myGetResource(4));
                    break;
                case FFixed.EChkErrorCode.NUMERIC:
                    MessageUtl.Warning(this, this.myGetResource(5));
                    break;
                }
                // Returns before the range check, as for the other two numeric fields.
                return false;
            }
            // タイムアウト設定の範囲チェック
            if (1 > Convert.ToInt32(this.txtTimeout.Text) || Convert.ToInt32(this.txtTimeout.Text) > 120) {
                // For example, "150" fits 3 characters but exceeds 120, so it is rejected with
                // message 6.
                this.txtTimeout.Focus();
                MessageUtl.Warning(this, this.myGetResource(6));
                return false;
            }

            //ドメイン名チェック
            if (this.txtDomainName.Visible && this.txtDomainName.Text == "") {
                // The domain field is visible only when NTLM is selected, so this check applies to
                // NTLM only.
                this.txtDomainName.Focus();
                MessageUtl.Warning(this, this.myGetResource(3));
                return false;
            }

            //パスワードチェック
            if (this.txtPassword.Visible && this.txtPassword.Text != this.txtConfirmPassword.Text) {
                // The password boxes are visible for Simple and NTLM. Empty passwords are accepted
                // as long as both boxes match.
                this.txtPassword.Focus();
                MessageUtl.Warning(this, this.myGetResource(7));
                // Message 7 is used only for a password mismatch.
                return false;
            }

            // All checks passed, so btnOK_Click may call SetData.
            return true;
        }

        /// <summary>
        /// プロバイダ情報を保存
        /// </summary>
        private void SetData() {
            // 名称
            this.myProviderDataInfo.DirName = this.txtDirName.Text;
            // サーバ名
            this.myProviderDataInfo.ServerAddress = this.txtServerName.Text;
            // 検索ベース
            this.myProviderDataInfo.SerchRoot = this.txtSearchRoot.Text;
            // ポート番号
            this.myProviderDataInfo.PortNumber = this.txtPortNo.Text;
            // 検索最大数
            this.myProviderDataInfo.MaxHitNumber = Convert.ToInt32(this.txtMaxHitNo.Text);
            // タイムアウト設定
            this.myProviderDataInfo.Timeout = Convert.ToInt32(this.txtTimeout.Text);
            // SSL
            this.myProviderDataInfo.SSL = this.chkSSL.Checked ? 1 : 0;
            // 認証方法
            if (this.optAuthenticationTypeAnonymous_Acs.Checked) {
                // Anonymous
                this.myProviderDataInfo.Auth = "Anonymous";
                // Anonymous stores empty credentials, so values loaded from an earlier Simple or
                // NTLM setting are not kept.
                this.myProviderDataInfo.DomainName = "";
                this.myProviderDataInfo.UserName = "";
                // The password is stored empty even if the hidden boxes still hold text.
                this.myProviderDataInfo.Password = "";
            }else if(this.optAuthenticationTypeSimple_Acs.Checked){
                // Simple
                this.myProviderDataInfo.Auth = "Simple";
                // Simple never stores a domain, even if the field held one from NTLM.
                this.myProviderDataInfo.DomainName = "";
                this.myProviderDataInfo.UserName = this.txtUserName.Text;
                // Stored as typed; chkData has already checked that it matches the confirmation
                // box.
                this.myProviderDataInfo.Password = this.txtPassword.Text;
            } else {
                // NTLM
                this.myProviderDataInfo.Auth = "NTLM";
                // Reached only when neither Anonymous nor Simple is checked, so it is written as
                // "NTLM".
                this.myProviderDataInfo.DomainName = this.txtDomainName.Text;
                this.myProviderDataInfo.UserName = this.txtUserName.Text;
                // The same myProviderDataInfo object is passed to the controller in both modes.
                this.myProviderDataInfo.Password = this.txtPassword.Text;
            }

            // 新規モード
            if (this.myEditIndex < 0)
                this.myProviderDataController.ProviderInfoAdd(this.myProviderDataInfo);
            // 編集モード
            else
                this.myProviderDataController.ProviderInfoEdit(this.myProviderDataInfo, this.myEditIndex);
        }

        /// <summary>
        /// チェックボックス（ＳＳＬ）の変更に合わせてポート番号を切り替え
        /// </summary>
        private void chkSSL_CheckedChanged(object sender, EventArgs e) {
            // SSL
            if (this.chkSSL.Checked) {
                // 636 is the conventional LDAP-over-SSL port. The switch replaces whatever port
                // the user had typed.
                this.txtPortNo.Text = "636";
            // non-SSL
            }else {
                // 389 is the conventional plain LDAP port; it is also the new-entry default set in
                // myInit.
                this.txtPortNo.Text = "389";
            }
        }

        /// <summary>
        /// 認証方法「Anonymous」
        /// </summary>
        private void optAuthenticationTypeAnonymous_CheckedChanged(object sender, EventArgs e) {
            // Hides all credential fields, which also turns off the domain and password checks in
            // chkData.
            this.lblDomainName_Acs.Visible = false;
            this.txtDomainName.Visible = false;
            this.lblUserName_Acs.Visible = false;
            this.txtUserName.Visible = false;
            this.lblPassword_Acs.Visible = false;
            this.txtPassword.Visible = false;
            this.lblConfirmPassword_Acs.Visible = false;
            // Hidden boxes keep their text, but SetData stores empty credentials for Anonymous
            // anyway.
            this.txtConfirmPassword.Visible = false;
        }

        /// <summary>
        /// 認証方法「Simple」
        /// </summary>
        private void optAuthenticationTypeSimple_CheckedChanged(object sender, EventArgs e) {
            // The domain is hidden for Simple, so chkData will not require it.
            this.lblDomainName_Acs.Visible = false;
            this.txtDomainName.Visible = false;
            this.lblUserName_Acs.Visible = true;
            this.txtUserName.Visible = true;
            this.lblPassword_Acs.Visible = true;
            this.txtPassword.Visible = true;
            this.lblConfirmPassword_Acs.Visible = true;
            // Showing the password boxes turns the confirmation match check in chkData back on.
            this.txtConfirmPassword.Visible = true;
        }

        /// <summary>
        /// 認証方法「NTML」
        /// </summary>
        private void optAuthenticationTypeNTLM_CheckedChanged(object sender, EventArgs e) {
            // NTLM is the only mode that shows the domain, which chkData then requires to be
            // non-empty.
            this.lblDomainName_Acs.Visible = true;
            this.txtDomainName.Visible = true;
            this.lblUserName_Acs.Visible = true;
            this.txtUserName.Visible = true;
            this.lblPassword_Acs.Visible = true;
            this.txtPassword.Visible = true;
            this.lblConfirmPassword_Acs.Visible = true;
            // All eight credential controls end up visible.
            this.txtConfirmPassword.Visible = true;
        }

        #region 各項目フォーカスイベント
        /// <summary>
        /// パスワード確認 文字列すべて選択
        /// </summary>
        private void txtConfirmPassword_GotFocus(object sender, System.EventArgs e) {
            // Also runs when chkData focuses a field on a mismatch, leaving the value selected for
            // retyping.
            this.txtConfirmPassword.SelectAll();
        }
        /// <summary>
        /// ディレクトリ名 文字列すべて選択
        /// </summary>
        private void txtDirName_GotFocus(object sender, System.EventArgs e) {
            this.txtDirName.SelectAll();
        }
        /// <summary>
        /// ドメイン名 文字列すべて選択
        /// </summary>
        private void txtDomainName_GotFocus(object sender, System.EventArgs e) {
            this.txtDomainName.SelectAll();
        }
        /// <summary>
        /// 最大検索数 文字列すべて選択
        /// </summary>
        private void txtMaxHitNo_GotFocus(object sender, System.EventArgs e) {
            this.txtMaxHitNo.SelectAll();
        }
        /// <summary>
        /// パスワード 文字列すべて選択
        /// </summary>
        private void txtPassword_GotFocus(object sender, System.EventArgs e) {
            this.txtPassword.SelectAll();
        }
        /// <summary>
        /// ポート番号 文字列すべて選択
        /// </summary>
        private void txtPortNo_GotFocus(object sender, System.EventArgs e) {
            // When chkData rejects the port, its Focus call lands here, so typing replaces the
            // whole invalid value.
            this.txtPortNo.SelectAll();
        }
        /// <summary>
        /// 検索ベース 文字列すべて選択
        /// </summary>
        private void txtSearchRoot_GotFocus(object sender, System.EventArgs e) {
            this.txtSearchRoot.SelectAll();
        }
        /// <summary>
        /// サーバ名 文字列すべて選択
        /// </summary>
        private void txtServerName_GotFocus(object sender, System.EventArgs e) {
            this.txtServerName.SelectAll();
        }
        /// <summary>
        /// タイムアウト 文字列すべて選択
        /// </summary>
        private void txtTimeout_GotFocus(object sender, System.EventArgs e) {
            // Runs when chkData focuses the timeout box, so a rejected value such as "150" is
            // already selected.
            this.txtTimeout.SelectAll();
        }
        /// <summary>
        /// ユーザ名 文字列すべて選択
        /// </summary>
        private void txtUserName_GotFocus(object sender, System.EventArgs e) {
            this.txtUserName.SelectAll();
        }
        #endregion
        /// <summary>
        /// ヘルプクリック
        /// </summary>
        private void lnkHelp_LinkClicked(object sender, System.Windows.Forms.LinkLabelLinkClickedEventArgs e) {
            // Opens the same help file and topic keyword that F1 uses through HelpProvider1, so
            // both routes lead to one topic.
            Help.ShowHelp(this,
                          HelpProvider1.HelpNamespace,
                          HelpProvider1.GetHelpKeyword(this));
        }
        #endregion
    }
}
