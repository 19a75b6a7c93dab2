/*
 * Shows a modal dialog that searches an LDAP directory for address-book or user entries and hands
 * the chosen rows back to the shared CLDAPImportData. The constructor stores that data and runs
 * myInit, and the first Activated event runs mySetting once. mySetting fills the combo boxes,
 * restores saved filters and any earlier result through setGUIData(true), then redraws that
 * result. The Search button sends control to searchAbbr or searchUser according to
 * Request.ImportItem. Each builds an LDAP filter from the five filter rows, registers the
 * attributes to fetch and calls Search_AbbrUser, which fills mySearchArrayData for
 * searchAbbrListEdit or searchUserListEdit to show. Any filter edit clears the list; Next copies
 * rows into ImportArrayData and returns Yes, Back resets the saved search and returns No, and
 * other closes ask for confirmation.
 */
using System;
using System.Collections;
using System.Windows.Forms;
using System.ComponentModel;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.FFixed;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Utility;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.AbbrUser;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;
using System.Security.Cryptography.X509Certificates;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.AbbrUser
{
  /// <summary>
  /// アドレス帳検索
  /// </summary>
  internal class FSearchAbbrUser : FDialog
  {
    /// <summary>
    /// Container passed to ToolTip1 in InitializeComponent, so disposing it in Dispose also
    /// releases the tooltip.
    /// </summary>
    private IContainer components;

    /// <summary>
    /// Designer-created controls. Filter rows 01 to 05 each pair an item box, a condition box and a
    /// value box, and both search methods read them by SelectedIndex and Text.
    /// </summary>
    internal GroupBox grpFilter;
    internal ComboBox cmbDirectories;
    internal Panel pnlSearcher;
    internal ComboBox cmbFilterItem03;
    internal ComboBox cmbFilterItem02;
    internal ComboBox cmbFilterItem01;
    internal ComboBox cmbFilterCondition03;
    internal ComboBox cmbFilterCondition02;
    internal ComboBox cmbFilterCondition01;
    internal ComboBox cmbFilterItem04;
    internal ComboBox cmbFilterCondition04;
    internal ComboBox cmbFilterItem05;
    internal ComboBox cmbFilterCondition05;
    internal LinkLabel lnkHelp;
    internal Button btnCancel;
    internal Button btnSetting_AcsD;
    internal Label lblDirectories_Acs;
    internal Button btnBack_Acs;
    internal Button btnNext_Acs;
    internal Button btnSearch_Acs;
    internal ToolTip ToolTip1;
    internal HelpProvider HelpProvider1;
    internal GroupBox grpSelectFilter_Acs;
    internal TextBox txtFilterValue05;
    internal TextBox txtFilterValue04;
    internal TextBox txtFilterValue03;
    internal TextBox txtFilterValue02;
    internal TextBox txtFilterValue01;
    internal Panel pnlWizardBottom;
    internal ListView lstData;
    internal GroupBox grpUserName;
    internal ComboBox cmbSetUserName;
    //================================================================================
    // メンバー変数
    //================================================================================
    #region メンバー変数
    /// <summary>
    /// LDAPインポートデータ
    /// </summary>
    private CLDAPImportData myLDAPImportData;
    /// <summary>
    /// LDAPサーチ設定ファイル管理クラス
    /// </summary>
    private CProviderDataController myProviderDataController;
    /// <summary>
    /// 検索結果データ
    /// </summary>
    private string[,] mySearchArrayData;
    /// <summary>
    /// ソートフラグ
    /// </summary>
    private bool[] mySortAscending;
    /// <summary>
    /// アクティベフラグ
    /// </summary>
    private bool myActivate;
    /// <summary>
    /// SMIME(所持)
    /// </summary>
    private string myConstHaveSMime;
    /// <summary>
    /// SMIME(未所持)
    /// </summary>
    private string myConstNoneSMime;
    /// <summary>
    /// Logic引渡し用データ(X509証明書リスト)
    /// </summary>
    private Hashtable myX509CertList;
    #endregion

    //================================================================================
    // コンストラクタ／デストラクタ
    //================================================================================
    #region コンストラクタ／デストラクタ
    /// <summary>
    /// GUIクラスのコンストラクタ
    /// </summary>
    /// <param name="objLDAPImportData">LDAPインポートデータ</param>
    public FSearchAbbrUser(CLDAPImportData objLDAPImportData)
      : base()
    {
      //----------------------------------------------------------
      // Windowsフォーム デザイナ サポートに必要です。
      //----------------------------------------------------------
      InitializeComponent();

      //----------------------------------------------------------
      // 初期化
      //----------------------------------------------------------
      this.myLDAPImportData = objLDAPImportData;
      // Must run after InitializeComponent and after myLDAPImportData is set, because myInit reads
      // Request.CommonSetting and Request.ImportItem and builds columns on lstData.
      this.myInit();

    }

    /// <summary>
    /// リソースを破棄する
    /// </summary>
    /// <param name="disposing">マネージ リソースを破棄する場合は true を指定し、破棄しない場合は false を指定します。</param>
    protected override void Dispose(bool disposing)
    {
      // Managed components are released only on an explicit dispose, not from the finalizer path
      // where disposing is false.
      if (disposing)
      {
        if (components != null)
        {
          components.Dispose();
        }
      }
      // The base form then disposes its own controls, including those added in
      // InitializeComponent.
      base.Dispose(disposing);
    }
    #endregion

    #region Windows フォーム デザイナで生成されたコード 
    /// <summary>
    /// デザイナ サポートに必要なメソッドです。このメソッドの内容を
    /// コード エディタで変更しないでください。
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    private void InitializeComponent()
    {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FSearchAbbrUser));
            this.btnSetting_AcsD = new System.Windows.Forms.Button();
            this.grpFilter = new System.Windows.Forms.GroupBox();
            this.grpSelectFilter_Acs = new System.Windows.Forms.GroupBox();
            this.cmbFilterItem05 = new System.Windows.Forms.ComboBox();
            this.txtFilterValue05 = new System.Windows.Forms.TextBox();
            this.cmbFilterCondition05 = new System.Windows.Forms.ComboBox();
            this.cmbFilterItem04 = new System.Windows.Forms.ComboBox();
            this.txtFilterValue04 = new System.Windows.Forms.TextBox();
            this.cmbFilterCondition04 = new System.Windows.Forms.ComboBox();
            this.cmbFilterItem03 = new System.Windows.Forms.ComboBox();
            this.cmbFilterItem02 = new System.Windows.Forms.ComboBox();
            this.cmbFilterItem01 = new System.Windows.Forms.ComboBox();
            this.txtFilterValue03 = new System.Windows.Forms.TextBox();
            this.txtFilterValue02 = new System.Windows.Forms.TextBox();
            this.txtFilterValue01 = new System.Windows.Forms.TextBox();
            this.cmbFilterCondition03 = new System.Windows.Forms.ComboBox();
            this.cmbFilterCondition02 = new System.Windows.Forms.ComboBox();
            this.cmbFilterCondition01 = new System.Windows.Forms.ComboBox();
            this.cmbDirectories = new System.Windows.Forms.ComboBox();
            this.lblDirectories_Acs = new System.Windows.Forms.Label();
            this.pnlSearcher = new System.Windows.Forms.Panel();
            this.pnlWizardBottom = new System.Windows.Forms.Panel();
            this.lnkHelp = new System.Windows.Forms.LinkLabel();
            this.btnBack_Acs = new System.Windows.Forms.Button();
            this.btnNext_Acs = new System.Windows.Forms.Button();
            this.btnCancel = new System.Windows.Forms.Button();
            this.lstData = new System.Windows.Forms.ListView();
            this.btnSearch_Acs = new System.Windows.Forms.Button();
            this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this.HelpProvider1 = new System.Windows.Forms.HelpProvider();
            this.grpUserName = new System.Windows.Forms.GroupBox();
            this.cmbSetUserName = new System.Windows.Forms.ComboBox();
            this.grpFilter.SuspendLayout();
            this.grpSelectFilter_Acs.SuspendLayout();
            this.pnlSearcher.SuspendLayout();
            this.pnlWizardBottom.SuspendLayout();
            this.grpUserName.SuspendLayout();
            this.SuspendLayout();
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
            this.grpFilter.Controls.Add(this.grpSelectFilter_Acs);
            this.grpFilter.Controls.Add(this.cmbDirectories);
            this.grpFilter.Controls.Add(this.lblDirectories_Acs);
            this.grpFilter.Controls.Add(this.btnSetting_AcsD);
            resources.ApplyResources(this.grpFilter, "grpFilter");
            this.grpFilter.Name = "grpFilter";
            this.grpFilter.TabStop = false;
            this.grpFilter.Tag = "";
            // 
            // grpSelectFilter_Acs
            // 
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterItem05);
            this.grpSelectFilter_Acs.Controls.Add(this.txtFilterValue05);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterCondition05);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterItem04);
            this.grpSelectFilter_Acs.Controls.Add(this.txtFilterValue04);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterCondition04);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterItem03);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterItem02);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterItem01);
            this.grpSelectFilter_Acs.Controls.Add(this.txtFilterValue03);
            this.grpSelectFilter_Acs.Controls.Add(this.txtFilterValue02);
            this.grpSelectFilter_Acs.Controls.Add(this.txtFilterValue01);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterCondition03);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterCondition02);
            this.grpSelectFilter_Acs.Controls.Add(this.cmbFilterCondition01);
            resources.ApplyResources(this.grpSelectFilter_Acs, "grpSelectFilter_Acs");
            this.grpSelectFilter_Acs.Name = "grpSelectFilter_Acs";
            this.grpSelectFilter_Acs.TabStop = false;
            this.grpSelectFilter_Acs.Tag = "";
            // 
            // cmbFilterItem05
            // 
            this.cmbFilterItem05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterItem05, "cmbFilterItem05");
            this.cmbFilterItem05.Name = "cmbFilterItem05";
            this.ToolTip1.SetToolTip(this.cmbFilterItem05, resources.GetString("cmbFilterItem05.ToolTip"));
            this.cmbFilterItem05.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // txtFilterValue05
            // 
            resources.ApplyResources(this.txtFilterValue05, "txtFilterValue05");
            this.txtFilterValue05.Name = "txtFilterValue05";
            this.ToolTip1.SetToolTip(this.txtFilterValue05, resources.GetString("txtFilterValue05.ToolTip"));
            this.txtFilterValue05.GotFocus += new System.EventHandler(this.txtFilterValue05_GotFocus);
            this.txtFilterValue05.TextChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterCondition05
            // 
            this.cmbFilterCondition05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterCondition05, "cmbFilterCondition05");
            this.cmbFilterCondition05.Name = "cmbFilterCondition05";
            this.ToolTip1.SetToolTip(this.cmbFilterCondition05, resources.GetString("cmbFilterCondition05.ToolTip"));
            this.cmbFilterCondition05.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterItem04
            // 
            this.cmbFilterItem04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterItem04, "cmbFilterItem04");
            this.cmbFilterItem04.Name = "cmbFilterItem04";
            this.ToolTip1.SetToolTip(this.cmbFilterItem04, resources.GetString("cmbFilterItem04.ToolTip"));
            this.cmbFilterItem04.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // txtFilterValue04
            // 
            resources.ApplyResources(this.txtFilterValue04, "txtFilterValue04");
            this.txtFilterValue04.Name = "txtFilterValue04";
            this.ToolTip1.SetToolTip(this.txtFilterValue04, resources.GetString("txtFilterValue04.ToolTip"));
            this.txtFilterValue04.GotFocus += new System.EventHandler(this.txtFilterValue04_GotFocus);
            this.txtFilterValue04.TextChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterCondition04
            // 
            this.cmbFilterCondition04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterCondition04, "cmbFilterCondition04");
            this.cmbFilterCondition04.Name = "cmbFilterCondition04";
            this.ToolTip1.SetToolTip(this.cmbFilterCondition04, resources.GetString("cmbFilterCondition04.ToolTip"));
            this.cmbFilterCondition04.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterItem03
            // 
            this.cmbFilterItem03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterItem03, "cmbFilterItem03");
            this.cmbFilterItem03.Name = "cmbFilterItem03";
            this.ToolTip1.SetToolTip(this.cmbFilterItem03, resources.GetString("cmbFilterItem03.ToolTip"));
            this.cmbFilterItem03.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterItem02
            // 
            this.cmbFilterItem02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterItem02, "cmbFilterItem02");
            this.cmbFilterItem02.Name = "cmbFilterItem02";
            this.ToolTip1.SetToolTip(this.cmbFilterItem02, resources.GetString("cmbFilterItem02.ToolTip"));
            this.cmbFilterItem02.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterItem01
            // 
            this.cmbFilterItem01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterItem01, "cmbFilterItem01");
            this.cmbFilterItem01.Name = "cmbFilterItem01";
            this.ToolTip1.SetToolTip(this.cmbFilterItem01, resources.GetString("cmbFilterItem01.ToolTip"));
            this.cmbFilterItem01.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // txtFilterValue03
            // 
            resources.ApplyResources(this.txtFilterValue03, "txtFilterValue03");
            this.txtFilterValue03.Name = "txtFilterValue03";
            this.ToolTip1.SetToolTip(this.txtFilterValue03, resources.GetString("txtFilterValue03.ToolTip"));
            this.txtFilterValue03.GotFocus += new System.EventHandler(this.txtFilterValue03_GotFocus);
            this.txtFilterValue03.TextChanged += new System.EventHandler(this.filterChange);
            // 
            // txtFilterValue02
            // 
            resources.ApplyResources(this.txtFilterValue02, "txtFilterValue02");
            this.txtFilterValue02.Name = "txtFilterValue02";
            this.ToolTip1.SetToolTip(this.txtFilterValue02, resources.GetString("txtFilterValue02.ToolTip"));
            this.txtFilterValue02.GotFocus += new System.EventHandler(this.txtFilterValue02_GotFocus);
            this.txtFilterValue02.TextChanged += new System.EventHandler(this.filterChange);
            // 
            // txtFilterValue01
            // 
            resources.ApplyResources(this.txtFilterValue01, "txtFilterValue01");
            this.txtFilterValue01.Name = "txtFilterValue01";
            this.ToolTip1.SetToolTip(this.txtFilterValue01, resources.GetString("txtFilterValue01.ToolTip"));
            this.txtFilterValue01.GotFocus += new System.EventHandler(this.txtFilterValue01_GotFocus);
            this.txtFilterValue01.TextChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterCondition03
            // 
            this.cmbFilterCondition03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterCondition03, "cmbFilterCondition03");
            this.cmbFilterCondition03.Name = "cmbFilterCondition03";
            this.ToolTip1.SetToolTip(this.cmbFilterCondition03, resources.GetString("cmbFilterCondition03.ToolTip"));
            this.cmbFilterCondition03.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterCondition02
            // 
            this.cmbFilterCondition02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterCondition02, "cmbFilterCondition02");
            this.cmbFilterCondition02.Name = "cmbFilterCondition02";
            this.ToolTip1.SetToolTip(this.cmbFilterCondition02, resources.GetString("cmbFilterCondition02.ToolTip"));
            this.cmbFilterCondition02.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbFilterCondition01
            // 
            this.cmbFilterCondition01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            resources.ApplyResources(this.cmbFilterCondition01, "cmbFilterCondition01");
            this.cmbFilterCondition01.Name = "cmbFilterCondition01";
            this.ToolTip1.SetToolTip(this.cmbFilterCondition01, resources.GetString("cmbFilterCondition01.ToolTip"));
            this.cmbFilterCondition01.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // cmbDirectories
            // 
            this.cmbDirectories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbDirectories.DropDownWidth = 280;
            resources.ApplyResources(this.cmbDirectories, "cmbDirectories");
            this.cmbDirectories.Name = "cmbDirectories";
            this.ToolTip1.SetToolTip(this.cmbDirectories, resources.GetString("cmbDirectories.ToolTip"));
            this.cmbDirectories.SelectedIndexChanged += new System.EventHandler(this.filterChange);
            // 
            // lblDirectories_Acs
            // 
            resources.ApplyResources(this.lblDirectories_Acs, "lblDirectories_Acs");
            this.lblDirectories_Acs.Name = "lblDirectories_Acs";
            this.lblDirectories_Acs.Tag = "02145";
            // 
            // pnlSearcher
            // 
            this.pnlSearcher.Controls.Add(this.grpFilter);
            resources.ApplyResources(this.pnlSearcher, "pnlSearcher");
            this.pnlSearcher.Name = "pnlSearcher";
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
            this.lnkHelp.Tag = "";
            this.lnkHelp.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.lnkHelp_LinkClicked);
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
            this.btnCancel.Click += new System.EventHandler(this.btnCancel_Click);
            // 
            // lstData
            // 
            resources.ApplyResources(this.lstData, "lstData");
            this.lstData.Name = "lstData";
            this.lstData.UseCompatibleStateImageBehavior = false;
            this.lstData.ColumnClick += new System.Windows.Forms.ColumnClickEventHandler(this.lstData_ColumnClick);
            // 
            // btnSearch_Acs
            // 
            resources.ApplyResources(this.btnSearch_Acs, "btnSearch_Acs");
            this.btnSearch_Acs.Name = "btnSearch_Acs";
            this.btnSearch_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.btnSearch_Acs, resources.GetString("btnSearch_Acs.ToolTip"));
            this.btnSearch_Acs.Click += new System.EventHandler(this.btnSearch_Acs_Click);
            // 
            // grpUserName
            // 
            this.grpUserName.Controls.Add(this.cmbSetUserName);
            resources.ApplyResources(this.grpUserName, "grpUserName");
            this.grpUserName.Name = "grpUserName";
            this.grpUserName.TabStop = false;
            // 
            // cmbSetUserName
            // 
            resources.ApplyResources(this.cmbSetUserName, "cmbSetUserName");
            this.cmbSetUserName.Name = "cmbSetUserName";
            // 
            // FSearchAbbrUser
            // 
            this.AcceptButton = this.btnNext_Acs;
            resources.ApplyResources(this, "$this");
            this.CancelButton = this.btnCancel;
            this.Controls.Add(this.grpUserName);
            this.Controls.Add(this.btnSearch_Acs);
            this.Controls.Add(this.lstData);
            this.Controls.Add(this.pnlWizardBottom);
            this.Controls.Add(this.pnlSearcher);
            this.HelpProvider1.SetHelpKeyword(this, resources.GetString("$this.HelpKeyword"));
            this.HelpProvider1.SetHelpNavigator(this, ((System.Windows.Forms.HelpNavigator)(resources.GetObject("$this.HelpNavigator"))));
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FSearchAbbrUser";
            this.Activated += new System.EventHandler(this.FSearchAbbrUser_Activated);
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FSearchAbbrUser_Closing);
            this.HelpProvider1.SetShowHelp(this, ((bool)(resources.GetObject("$this.ShowHelp"))));
            this.ShowInTaskbar = false;
            this.grpFilter.ResumeLayout(false);
            this.grpSelectFilter_Acs.ResumeLayout(false);
            this.grpSelectFilter_Acs.PerformLayout();
            this.pnlSearcher.ResumeLayout(false);
            this.pnlWizardBottom.ResumeLayout(false);
            this.grpUserName.ResumeLayout(false);
            this.ResumeLayout(false);

    }
    #endregion

    //================================================================================
    // イベントハンドラ
    //================================================================================
    #region イベントハンドラ
    /// <summary>
    /// 初期化
    /// </summary>
    private void myInit()
    {
      //----------------------------------------------------------
      // 画面の初期化
      //----------------------------------------------------------
      this.myFormResourceSetting(this.ToolTip1);
      // lnkHelp_LinkClicked later opens this same namespace with the keyword read from resources,
      // so the help path must be set before the link is usable.
      this.HelpProvider1.HelpNamespace = this.myLDAPImportData.Request.CommonSetting.HelpPath;
      // Columns depend on ImportItem and AbbrSendModeSelected. They are built here once so the
      // list is ready before the first activation. The build also sizes mySortAscending.
      initListView();

      // These two strings are the cell texts that searchAbbrListEdit writes into the certificate
      // column in EMAIL mode, one for rows with an entry in myX509CertList and one for rows
      // without.
      this.myConstHaveSMime = this.myGetResource(44);
      this.myConstNoneSMime = this.myGetResource(45);
    }

    /// <summary>
    /// 画面の設定
    /// </summary>
    private void mySetting()
    {
      // Any exception during setup is shown as a warning and stops the remaining steps, so the
      // dialog stays open with whatever was filled so far.
      try
      {
        //----------------------------------------------------------
        // ウェイトカーソル
        //----------------------------------------------------------
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

        //----------------------------------------------------------
        // 画面描画
        //----------------------------------------------------------
        this.setDirectories();
        // The name combo gets its three items and index 0 before setGUIData runs, so the first
        // search has a default name attribute.
        this.cmbSetting();
        // Defaults 0 to 4 start the five rows on different attributes in getAttributeName order
        // (CN, mail, Ou, Sn, givenName). setGUIData(true) overwrites them. Each assignment also
        // fires filterChange, which clears the list; that is harmless because the list is redrawn
        // afterwards.
        this.cmbFilterItemSetting(this.cmbFilterItem01, 0);
        this.cmbFilterItemSetting(this.cmbFilterItem02, 1);
        this.cmbFilterItemSetting(this.cmbFilterItem03, 2);
        this.cmbFilterItemSetting(this.cmbFilterItem04, 3);
        this.cmbFilterItemSetting(this.cmbFilterItem05, 4);
        // Every condition box starts on index 0, which getSearchFilterMode maps to
        // PREFIX_MATCHING.
        this.cmbFilterConditionSetting(this.cmbFilterCondition01);
        this.cmbFilterConditionSetting(this.cmbFilterCondition02);
        this.cmbFilterConditionSetting(this.cmbFilterCondition03);
        this.cmbFilterConditionSetting(this.cmbFilterCondition04);
        this.cmbFilterConditionSetting(this.cmbFilterCondition05);
        // Reloads the directory list from the provider settings, rebuilds the empty list view and
        // disables Next. Restored results therefore appear only through the redraw further down.
        this.setDirectories();

        // Sets the dialog and group titles for the import kind. An unknown kind throws, and the
        // catch below turns that into a warning.
        switch (this.myLDAPImportData.Request.ImportItem)
        {
          case EImportItem.ABBR:
            this.grpUserName.Text = this.myGetResource(47);
            break;
          case EImportItem.USER:
            this.grpUserName.Text = this.myGetResource(46);
            // Applies only when an import limit is set. With server authentication and tracking
            // off, the title changes to resource 22 and Back is disabled, so this mode offers no
            // way back to the previous step.
            if (this.myLDAPImportData.Request.ImportLimitSetting.Limit != ELimit.LIMIT_NO)
            {
              if (this.myLDAPImportData.Request.UserRequestItems.AuthTypeServer == true
                        && this.myLDAPImportData.Request.UserRequestItems.TrackOnWith == false)
              {
                // 認証でサーバーを選択されており、トラック同時取得が未使用の場合は1件までにの文言に変更する
                this.Text = this.myGetResource(22);
                this.btnBack_Acs.Enabled = false;
              }
            }
            else
            {
              // 認証でサーバーが未選択、またはトラック同時取得を使用する場合はユーザー検索の文言に変更する
              if (this.myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false
                        || this.myLDAPImportData.Request.UserRequestItems.TrackOnWith == true)
              {
                // Without a limit, the user-search title is used unless server authentication is
                // on and tracking is off; in that one case the title from the resources stays.
                this.Text = this.myGetResource(2);
              }
            }
            break;
          default:
            // Only ABBR and USER are handled. Any other value aborts setup through the catch
            // block.
            throw new InvalidOperationException(
              string.Format("Unexpected ImportItem: {0}", this.myLDAPImportData.Request.ImportItem));
        }

        //----------------------------------------------------------
        // GUI更新
        //----------------------------------------------------------
        this.setGUIData(true);

        //----------------------------------------------------------
        // リスト再表示
        //----------------------------------------------------------
        if (this.mySearchArrayData != null)
        {
          // mySearchArrayData was just restored from SettingData by setGUIData(true), so an
          // earlier result is shown again with the current column layout. This must come after
          // setGUIData, because that call fires filterChange and clears the list.
          switch (this.myLDAPImportData.Request.ImportItem)
          {
            case EImportItem.ABBR:
              searchAbbrListEdit();
              break;
            case EImportItem.USER:
              searchUserListEdit();
              break;
            default:
              throw new InvalidOperationException(
                string.Format("Unexpected ImportItem: {0}", this.myLDAPImportData.Request.ImportItem));
          }
          // Next is re-enabled only when a restored result exists. Otherwise it stays disabled
          // from setDirectories and filterChange until a search succeeds.
          this.btnNext_Acs.Enabled = true;
        }

        //----------------------------------------------------------
        //カーソル変更
        //---------------------------------------------------------
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default;

      }
      catch (System.Exception e)
      {
        // Shows the exception text. The wait cursor reset above is skipped on this path.
        MessageUtl.Warning(this, e.Message);
      }
    }

    /// <summary>
    /// 画面更新処理
    /// </summary>
    /// <param name="blnToGUI">true:データ→GUI      false:GUI→データ</param>
    private void setGUIData(bool blnToGUI)
    {
      // true copies saved settings into the controls and restores result data; false writes the
      // controls and current result back, so a later opening of the dialog sees them.
      if (blnToGUI)
      {
        //----------------------------------------------------------
        // データ→GUI
        //----------------------------------------------------------
        // ディレクトリ
        if (this.cmbDirectories.Items.Count > 0)
        {
          // The saved directory index is applied only when there are directories; filling the
          // boxes fires filterChange, which clears the list. An index not below the item count,
          // for example after servers were removed, falls back to the first server.
          if (this.myLDAPImportData.SettingData.SearchAbbrUser.Directories < this.cmbDirectories.Items.Count)
          {
            // Restoring the index fires filterChange, which clears the list and disables Next.
            this.cmbDirectories.SelectedIndex 
              = this.myLDAPImportData.SettingData.SearchAbbrUser.Directories;
          }
          else
          {
            this.cmbDirectories.SelectedIndex = 0;
          }
        }
        // フィルター:1
        this.cmbFilterItem01.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem01;
        // Saved indices are assigned directly. A value outside the item range throws
        // ArgumentOutOfRangeException, which mySetting catches and shows as a warning, skipping
        // the rest of the restore.
        this.cmbFilterCondition01.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition01;
        // Changing Text fires TextChanged and so filterChange. Assigning the same text raises no
        // event.
        this.txtFilterValue01.Text 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue01;
        // フィルター:2
        this.cmbFilterItem02.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem02;
        this.cmbFilterCondition02.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition02;
        this.txtFilterValue02.Text 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue02;
        // フィルター:3
        this.cmbFilterItem03.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem03;
        this.cmbFilterCondition03.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition03;
        this.txtFilterValue03.Text 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue03;
        // フィルター:4
        this.cmbFilterItem04.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem04;
        this.cmbFilterCondition04.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition04;
        this.txtFilterValue04.Text 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue04;
        // フィルター:5
        this.cmbFilterItem05.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem05;
        this.cmbFilterCondition05.SelectedIndex 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition05;
        this.txtFilterValue05.Text 
          = this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue05;
        // 検索結果データ
        this.mySearchArrayData
          = this.myLDAPImportData.SettingData.SearchAbbrUser.SearchArrayData;
        // The certificate list comes from the request, so a restored EMAIL result can still mark
        // rows that have a certificate.
        this.myX509CertList = this.myLDAPImportData.Request.X509List;
      }
      else
      {
        //----------------------------------------------------------
        // GUI→データ
        //----------------------------------------------------------
        // ディレクトリ
        this.myLDAPImportData.SettingData.SearchAbbrUser.Directories 
          = this.cmbDirectories.SelectedIndex;
        // フィルター:1
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem01 
          = this.cmbFilterItem01.SelectedIndex;
        // Condition and value are stored alongside each item index. All five rows are saved
        // whether or not they contain text.
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition01 
          = this.cmbFilterCondition01.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue01 
          = this.txtFilterValue01.Text;
        // フィルター:2
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem02 
          = this.cmbFilterItem02.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition02 
          = this.cmbFilterCondition02.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue02 
          = this.txtFilterValue02.Text;
        // フィルター:3
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem03 
          = this.cmbFilterItem03.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition03 
          = this.cmbFilterCondition03.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue03 
          = this.txtFilterValue03.Text;
        // フィルター:4
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem04 
          = this.cmbFilterItem04.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition04 
          = this.cmbFilterCondition04.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue04 
          = this.txtFilterValue04.Text;
        // フィルター:5
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterItem05 
          = this.cmbFilterItem05.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterCondition05 
          = this.cmbFilterCondition05.SelectedIndex;
        this.myLDAPImportData.SettingData.SearchAbbrUser.FilterValue05 
          = this.txtFilterValue05.Text;
        // 検索結果データ
        this.myLDAPImportData.SettingData.SearchAbbrUser.SearchArrayData 
          = this.mySearchArrayData;
      }
    }

    /// <summary>
    /// リストビューの初期化
    /// </summary>
    private void initListView()
    {
      // Called on startup, on every directory reload, before each search and on every filter
      // change. Each call discards all rows and columns.
      try
      {
        // BeginUpdate and EndUpdate bracket the rebuild so the list redraws once.
        this.lstData.BeginUpdate();
        this.lstData.Items.Clear();
        // Items.Clear removes only rows, while Clear also removes columns. Without it the columns
        // added below would pile up on each rebuild.
        this.lstData.Clear();

        this.lstData.View = System.Windows.Forms.View.Details;
        this.lstData.MultiSelect = false;
        // Single selection without full-row selection. btnNext copies every row, not only the
        // selected one.
        this.lstData.FullRowSelect = false;
        this.lstData.GridLines = true;
        this.lstData.AllowColumnReorder = false;
        this.lstData.HideSelection = false;
        this.lstData.HoverSelection = false;
        // Clickable headers are needed for ColumnClick, which drives lstData_ColumnClick sorting.
        this.lstData.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Clickable;

        // Column order here must match the sub-item order written by searchAbbrListEdit and
        // searchUserListEdit, and the leading columns copied by btnNext_Acs_Click.
        switch (this.myLDAPImportData.Request.ImportItem)
        {
          case EImportItem.ABBR:
            // Column 0 is the name column for address entries. btnNext copies it and the next
            // column into ImportArrayData.
            this.lstData.Columns.Add(this.myGetResource(18), 150, System.Windows.Forms.HorizontalAlignment.Left);
            // EMAIL adds four columns, the last for the certificate mark. FAX and IFAX add three
            // each, which gives 5, 4 and 4 columns before the three common ones.
            switch (this.myLDAPImportData.SettingData.AbbrSendModeSelected)
            {
              case EAbbrSendMode.EMAIL:
                this.lstData.Columns.Add(this.myGetResource(19), 120, System.Windows.Forms.HorizontalAlignment.Left);
                this.lstData.Columns.Add(this.myGetResource(25), 80, System.Windows.Forms.HorizontalAlignment.Left);
                this.lstData.Columns.Add(this.myGetResource(26), 80, System.Windows.Forms.HorizontalAlignment.Left);
                this.lstData.Columns.Add(this.myGetResource(43), 80, System.Windows.Forms.HorizontalAlignment.Left);
                break;
              // FAX puts the resource-20 column second. searchAbbrListEdit fills it from result
              // row 3 and the following ones from rows 2 and 1, the reverse of EMAIL and IFAX.
              case EAbbrSendMode.FAX:
                this.lstData.Columns.Add(this.myGetResource(20), 120, System.Windows.Forms.HorizontalAlignment.Left);
                this.lstData.Columns.Add(this.myGetResource(25), 80, System.Windows.Forms.HorizontalAlignment.Left);
                this.lstData.Columns.Add(this.myGetResource(24), 80, System.Windows.Forms.HorizontalAlignment.Left);
                break;
              case EAbbrSendMode.IFAX:
                this.lstData.Columns.Add(this.myGetResource(21), 150, System.Windows.Forms.HorizontalAlignment.Left);
                this.lstData.Columns.Add(this.myGetResource(25), 80, System.Windows.Forms.HorizontalAlignment.Left);
                this.lstData.Columns.Add(this.myGetResource(26), 80, System.Windows.Forms.HorizontalAlignment.Left);
                break;
              default:
                // An unknown send mode throws. The catch at the end of this method shows it,
                // leaving the list with only the columns added so far.
                throw new InvalidOperationException(
                  string.Format("Unexpected AbbrSendModeSelected: {0}", this.myLDAPImportData.SettingData.AbbrSendModeSelected));
            }
            break;
          case EImportItem.USER:
            // User layout: name, optional password, resource 16, optional track, then resources 25
            // and 26.
            this.lstData.Columns.Add(this.myGetResource(14), 120, System.Windows.Forms.HorizontalAlignment.Left);
            // The same condition adds one to intDataCnt in btnNext_Acs_Click, so a password column
            // is always among the copied leading columns when it is shown.
            if (this.myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false
                  && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Password == true)
            {
              this.lstData.Columns.Add(this.myGetResource(15), 120, System.Windows.Forms.HorizontalAlignment.Left);
            }
            this.lstData.Columns.Add(this.myGetResource(16), 120, System.Windows.Forms.HorizontalAlignment.Left);
            // Mirrors the track increment in btnNext_Acs_Click. With both password and track
            // shown, columns 0 to 3 are copied; with only track, columns 0 to 2.
            if (this.myLDAPImportData.Request.UserRequestItems.TrackOnWith == true
                  && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Track == true)
            {
              this.lstData.Columns.Add(this.myGetResource(17), 120, System.Windows.Forms.HorizontalAlignment.Left);
            }
            this.lstData.Columns.Add(this.myGetResource(25), 80, System.Windows.Forms.HorizontalAlignment.Left);
            this.lstData.Columns.Add(this.myGetResource(26), 80, System.Windows.Forms.HorizontalAlignment.Left);
            break;
          default:
            throw new InvalidOperationException(
              string.Format("Unexpected ImportItem: {0}", this.myLDAPImportData.Request.ImportItem));
        }
        // 名前順
        this.lstData.Columns.Add(this.myGetResource(27), 80, System.Windows.Forms.HorizontalAlignment.Left);
        // 漢字
        this.lstData.Columns.Add(this.myGetResource(28), 80, System.Windows.Forms.HorizontalAlignment.Left);
        // フリガナ
        this.lstData.Columns.Add(this.myGetResource(29), 80, System.Windows.Forms.HorizontalAlignment.Left);

        // EndUpdate repaints once with the new column set.
        this.lstData.EndUpdate();

        // One flag per current column, all false. After any rebuild the next header click on a
        // column sorts it ascending.
        this.mySortAscending = new bool[this.lstData.Columns.Count];

      }
      catch (System.Exception e)
      {
        // Shows the error, for example an unexpected import kind or send mode.
        MessageUtl.Warning(this, e.Message);
      }
    }

    /// <summary>
    /// LDAPサーチ設定ボタン[Click]イベント
    /// </summary>
    /// <param name="sender">コントロール</param>
    /// <param name="e">なし</param>
    private void btnSetting_Click(
      object sender,
      System.EventArgs e)
    {
      //----------------------------------------------------------
      // ロジック層へ制御を渡す
      //----------------------------------------------------------
      CLDAPImportServerSettingController objProviderSetting
        = new CLDAPImportServerSettingController(
          this,
          this.myLDAPImportData.Request.CommonSetting.MessageBoxTitle,
          this.myLDAPImportData.Request.CommonSetting.HelpPath,
          this.myLDAPImportData.Request.CommonSetting.RegistryHKEYPlace,
          this.myLDAPImportData.Request.CommonSetting.RegistryPath,
          true);
      // Opens the server-settings controller owned by this form with the same title, help and
      // registry settings. Providers may be added or removed there, hence the reload that follows.
      objProviderSetting.Execute();

      //----------------------------------------------------------
      // GUI再描画
      //----------------------------------------------------------
      this.setDirectories();
    }

    /// <summary>
    /// ディレクトリプルダウン作成
    /// </summary>
    private void setDirectories()
    {
      // COMMONとRequestのEnum変換
      DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace enmRegistryHKEYPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER;
      // Converts the import library's enum to the search library's enum. Any value other than the
      // two handled keeps the CURRENT_USER default set above.
      switch (this.myLDAPImportData.Request.CommonSetting.RegistryHKEYPlace)
      {
        case DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER:
          enmRegistryHKEYPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER;
          break;
        case DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ERegistryHKEYPlace.LOCAL_MACHINE:
          enmRegistryHKEYPlace = DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.LOCAL_MACHINE;
          break;
      }

      // A new controller is created on every call, so the combo and ProviderDataCollection always
      // come from the same load. The searches index that collection with
      // cmbDirectories.SelectedIndex and rely on both listing providers in the same order.
      this.myProviderDataController = null;
      this.myProviderDataController
        = new DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.CProviderDataController(
        enmRegistryHKEYPlace,
        this.myLDAPImportData.Request.CommonSetting.RegistryPath);
      this.myProviderDataController.ProviderDataCollection.SetComboBox(this.cmbDirectories);

      // With no directories, Search stays disabled, so the searches never index the provider
      // collection with SelectedIndex -1.
      this.btnSearch_Acs.Enabled = (this.cmbDirectories.Items.Count > 0);

      // Reloading directories discards shown results and disables Next, because they may belong to
      // a provider that no longer exists.
      this.initListView();
      this.btnNext_Acs.Enabled = false;
    }

    /// <summary>
    /// フィルタアイテムプルダウン作成
    /// </summary>
    /// <param name="objComboBox">コンボボックス</param>
    /// <param name="intSelectedIndex">デフォルトインデックス</param>
    private void cmbFilterItemSetting(
      System.Windows.Forms.ComboBox objComboBox,
      int intSelectedIndex)
    {
      // The five items must stay in this order, because getAttributeName maps indices 0 to 4 to
      // CN, mail, Ou, Sn and givenName.
      objComboBox.Items.Clear();
      objComboBox.Items.Add(this.myGetResource(3));
      objComboBox.Items.Add(this.myGetResource(4));
      objComboBox.Items.Add(this.myGetResource(5));
      objComboBox.Items.Add(this.myGetResource(6));
      objComboBox.Items.Add(this.myGetResource(7));
      // intSelectedIndex must lie between 0 and 4, or the assignment throws.
      objComboBox.SelectedIndex = intSelectedIndex;
    }

    /// <summary>
    /// 呼び出し名指定プルダウン作成 
    /// </summary>
    private void cmbSetting()
    {
      // No DropDownList style is set, so the user can also type here. Both searches register the
      // box's Text as the first fetched attribute and fall back to CN when the text is empty.
      this.cmbSetUserName.Items.Clear();
      this.cmbSetUserName.Items.Add(this.myGetResource(40));  // 初期値
      this.cmbSetUserName.Items.Add(this.myGetResource(41));  // 姓
      this.cmbSetUserName.Items.Add(this.myGetResource(42));  // 名
      this.cmbSetUserName.SelectedIndex = 0;
    }

    /// <summary>
    /// フィルタ条件プルダウン作成
    /// </summary>
    /// <param name="objComboBox">コンボボックス</param>
    private void cmbFilterConditionSetting(
      System.Windows.Forms.ComboBox objComboBox)
    {
      // The order must match getSearchFilterMode: 0 prefix, 1 include, 2 complete match, 3
      // delimitation.
      objComboBox.Items.Clear();
      objComboBox.Items.Add(this.myGetResource(8));   // （前方一致）
      objComboBox.Items.Add(this.myGetResource(9));   // （含む）
      objComboBox.Items.Add(this.myGetResource(10));  // （完全一致）
      objComboBox.Items.Add(this.myGetResource(11));  // （含まない）
      objComboBox.SelectedIndex = 0;
    }

    /// <summary>
    /// 文字列検索・選択画面から遷移する場合の確定ボタン[Click]イベント
    /// </summary>
    /// <param name="sender">コントロール</param>
    /// <param name="e">なし</param>
    private void btnNext_Acs_Click(
      object sender,
      System.EventArgs e)
    {
      // Any failure shows a warning and leaves DialogResult unchanged, so the dialog stays open.
      try
      {
        //----------------------------------------------------------
        // ウェイトカーソル
        //----------------------------------------------------------
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

        //----------------------------------------------------------
        // GUI→LDAPインポートデータ
        //----------------------------------------------------------
        this.setGUIData(false);

        //----------------------------------------------------------
        // 検索結果をワークデータに格納
        //----------------------------------------------------------
        int intDataCnt;
        // ImportArrayData is shaped [copied columns, row count]. The first dimension limits how
        // many leading list columns the loop below copies.
        switch (this.myLDAPImportData.Request.ImportItem)
        {
          case EImportItem.ABBR:
            // Address entries copy the first two columns. In EMAIL mode, for example, these are
            // the name and the resource-19 column.
            this.myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData
              = new string[2, this.lstData.Items.Count];
            break;
          case EImportItem.USER:
            // Users copy at least the name and resource-16 columns, plus one each for the password
            // and track columns initListView shows. With both on, the count is 4.
            intDataCnt = 2;
            if (this.myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false 
              && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Password == true)
            {
              intDataCnt++;
            }
            if (this.myLDAPImportData.Request.UserRequestItems.TrackOnWith == true
              && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Track == true)
            {
              intDataCnt++;
            }

            this.myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData
              = new string[intDataCnt, this.lstData.Items.Count];
            break;
          default:
            throw new InvalidOperationException(
              string.Format("Unexpected ImportItem: {0}", this.myLDAPImportData.Request.ImportItem));
        }
        
        // Walks the displayed rows in their current, possibly sorted, order. The inner loop stops
        // at GetUpperBound(0), so only the first intDataCnt sub-items of each row are copied.
        for (int intCnt = 0; intCnt < this.lstData.Items.Count; intCnt++)
        {
          for (int intCntData = 0; 
            intCntData <= this.myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData.GetUpperBound(0); 
            intCntData++)
          {
            // Each row goes back to its place in the search result (its Tag), the row number the
            // certificate list is keyed by, whatever sort the user applied.
            this.myLDAPImportData.SettingData.SearchAbbrUser.ImportArrayData[intCntData, (int)this.lstData.Items[intCnt].Tag]
              = this.lstData.Items[intCnt].SubItems[intCntData].Text;
          }
        }



        //----------------------------------------------------------
        // Ｅメール証明書リストのセット
        //----------------------------------------------------------
        this.myLDAPImportData.Request.X509List = this.myX509CertList;



        //----------------------------------------------------------
        // GUI保存データの設定
        //----------------------------------------------------------
        this.myLDAPImportData.AppSetting.Point = this.Location;
        // Setting DialogResult closes the modal dialog. FSearchAbbrUser_Closing sees Yes and skips
        // the confirmation. The location is stored first so the caller can reuse it.
        this.DialogResult = DialogResult.Yes;

      }
      catch (System.Exception ex)
      {
        // Shows the error; the dialog stays open and ImportArrayData may be partly filled.
        MessageUtl.Warning(this, ex.Message);
      }
    }

    /// <summary>
    /// 文字列検索・選択画面から遷移する場合の戻るボタン[Click]イベント
    /// </summary>
    /// <param name="sender">コントロール</param>
    /// <param name="e">なし</param>
    private void btnBack_Acs_Click(
      object sender,
      System.EventArgs e)
    {
      //----------------------------------------------------------
      // ウェイトカーソル
      //----------------------------------------------------------
      System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

      //----------------------------------------------------------
      // データクリア
      //----------------------------------------------------------
      this.myLDAPImportData.SettingData.SearchAbbrUser = null;
      // Replaces the saved search with a fresh object, so a later opening restores its default
      // indices, texts and an empty result through setGUIData(true).
      this.myLDAPImportData.SettingData.SearchAbbrUser 
        = new DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter.CSearchAbbrUser();

      //----------------------------------------------------------
      // GUI保存データの設定
      //----------------------------------------------------------
      this.myLDAPImportData.AppSetting.Point = this.Location;
      // No closes the dialog without the confirmation question. The import data keeps the fresh
      // search object set above.
      this.DialogResult = DialogResult.No;
    }

    /// <summary>
    /// キャンセルボタン[Click]イベント
    /// </summary>
    /// <param name="sender">コントロール</param>
    /// <param name="e">なし</param>
    private void btnCancel_Click(
      object sender,
      System.EventArgs e)
    {
      // btnCancel also has DialogResult Cancel. The closing handler therefore sees neither Yes nor
      // No and asks for confirmation before the form closes.
      this.Close();
    }

    /// <summary>
    /// 文字列検索・選択画面を閉じる時のイベントハンドラ
    /// </summary>
    /// <param name="sender">コントロール</param>
    /// <param name="e">なし</param>
    private void FSearchAbbrUser_Closing(
      object sender,
      System.ComponentModel.CancelEventArgs e)
    {
      // Yes and No are set only by Next and Back. Every other close (Cancel button, Escape through
      // CancelButton, window close box) reaches the question below.
      if (this.DialogResult == DialogResult.Yes
        || this.DialogResult == DialogResult.No)
      {
        //----------------------------------------------------------
        // キャンセルボタン以外でCloseされている場合は確認メッセージ無しで終了
        //----------------------------------------------------------
      }
      else
      {
        DialogResult tempResult
          = MessageUtl.Question(this, this.myGetResource(1));
        if (tempResult == DialogResult.Yes)
        {
          // Confirmed: the close proceeds and the caller receives Cancel.
          e.Cancel = false;
          this.DialogResult = DialogResult.Cancel;
        }
        else
        {
          // Declined: the close is cancelled and the form is reactivated. myActivate stops that
          // activation from rerunning mySetting.
          e.Cancel = true;
          this.Activate();
        }
      }
    }

    /// <summary>
    /// リストビューのヘッダをクリック
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void lstData_ColumnClick(
      object sender,
      ColumnClickEventArgs e)
    {
      // Sort state is tracked per column in mySortAscending. The clicked column toggles and every
      // other column resets to false.
      try
      {
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

        for (int intCnt = 0; intCnt <= this.lstData.Columns.Count - 1; intCnt++)
        {
          // Example: clicking column 2 sorts it ascending, clicking it again sorts descending, and
          // clicking column 0 and then column 2 starts column 2 ascending again.
          if (intCnt == e.Column)
          {
            if (this.mySortAscending[intCnt] == false)
            {
              // The comparer receives the clicked column index and becomes the list's sorter until
              // the next header click or search.
              this.lstData.ListViewItemSorter = new ListViewItemComparerAscending(e.Column);
              this.mySortAscending[intCnt] = true;
            }
            else
            {
              this.lstData.ListViewItemSorter = new ListViewItemComparerDescending(e.Column);
              this.mySortAscending[intCnt] = false;
            }
          }
          else
          {
            this.mySortAscending[intCnt] = false;
          }
        }

        // Reorders the rows. Their Tag values keep the original result index, so btnNext_Acs_Click
        // still maps rows back correctly.
        lstData.Sort();
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default;
      }
      catch (System.Exception)
      {
        // Sort errors are ignored; only the cursor is restored.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default;
        // エラーであろうとなかろうとなにもしない
      }
    }

    /// <summary>
    /// 値1がフォーカスを受け取った時に選択状態にする為のイベントハンドラ
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void txtFilterValue01_GotFocus(
      object sender,
      System.EventArgs e)
    {
      // Selecting the whole value on focus lets a typed value replace it rather than append to it.
      // The other four handlers do the same for their boxes.
      this.txtFilterValue01.SelectAll();
    }
    /// <summary>
    /// 値2がフォーカスを受け取った時に選択状態にする為のイベントハンドラ
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void txtFilterValue02_GotFocus(
      object sender,
      System.EventArgs e)
    {
      this.txtFilterValue02.SelectAll();
    }

    /// <summary>
    /// 値3がフォーカスを受け取った時に選択状態にする為のイベントハンドラ
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void txtFilterValue03_GotFocus(
      object sender,
      System.EventArgs e)
    {
      this.txtFilterValue03.SelectAll();
    }
    /// <summary>
    /// 値4がフォーカスを受け取った時に選択状態にする為のイベントハンドラ
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void txtFilterValue04_GotFocus(
      object sender,
      System.EventArgs e)
    {
      this.txtFilterValue04.SelectAll();
    }

    /// <summary>
    /// 値5がフォーカスを受け取った時に選択状態にする為のイベントハンドラ
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void txtFilterValue05_GotFocus(
      object sender,
      System.EventArgs e)
    {
      // Wired only to GotFocus in InitializeComponent.
      this.txtFilterValue05.SelectAll();
    }

    /// <summary>
    /// 文字列検索・選択画面アクティベイト時イベントハンドラ
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void FSearchAbbrUser_Activated(
      object sender,
      System.EventArgs e)
    {
      // mySetting runs only on the first activation. Later activations, for example after a
      // message box or the Activate call in FSearchAbbrUser_Closing, would otherwise refill the
      // combo boxes and discard the user's input.
      if (!this.myActivate)
      {
        this.mySetting();
        this.myActivate = true;
      }
    }
    #endregion

    //================================================================================
    // メソッド
    //================================================================================
    #region メソッド
    /// <summary>
    /// アドレス帳検索ボタン[Click]イベント
    /// </summary>
    /// <param name="sender">コントロール</param>
    /// <param name="e">なし</param>
    private void btnSearch_Acs_Click(
      object sender,
      System.EventArgs e)
    {
      //----------------------------------------------------------
      // ウェイトカーソル
      //----------------------------------------------------------
      System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor;

      //----------------------------------------------------------
      // ソートの保持を無くす
      //----------------------------------------------------------
      this.lstData.ListViewItemSorter = null;

      //----------------------------------------------------------
      // 検索
      //----------------------------------------------------------
      switch (this.myLDAPImportData.Request.ImportItem)
      {
        // Next is enabled only when the search succeeds. For any other ImportItem nothing is
        // searched and Next keeps its state. Removing the sorter above makes new rows appear in
        // result order.
        case EImportItem.ABBR:
          this.btnNext_Acs.Enabled = this.searchAbbr();
          break;
        case EImportItem.USER:
          this.btnNext_Acs.Enabled = this.searchUser();
          break;
      }

      //----------------------------------------------------------
      // カーソル変更
      //----------------------------------------------------------
      System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default;
    }

    /// <summary>
    /// アドレス帳検索を行う
    /// </summary>
    private bool searchAbbr()
    {
      //-----------------------------------------------------
      // LDAP検索ライブラリのインスタンス作成
      //-----------------------------------------------------
      CLDAPSearcher objLDAPSearcher
        = new CLDAPSearcher();

      //-----------------------------------------------------
      // 公開鍵情報の格納エリアクリア
      //-----------------------------------------------------
      if (this.myLDAPImportData.SettingData.AbbrSendModeSelected == EAbbrSendMode.EMAIL)
      {
        // EMAIL mode needs a certificate table. An existing one is reused but emptied, so entries
        // from an earlier search cannot mark rows of this one.
        if(this.myX509CertList == null)
        {
          this.myX509CertList = new System.Collections.Hashtable();
        }
        else
        {
          this.myX509CertList.Clear();
        }
      }
      else
      {
        // Other modes drop the table, so Search_AbbrUser receives null, HaveCertFile returns
        // false, and btnNext hands null on to Request.X509List.
        if(this.myX509CertList != null)
        {
          this.myX509CertList.Clear();
          this.myX509CertList = null;
        }
      }

      //----------------------------------------------------------
      // フィルター作成
      //----------------------------------------------------------
      string strFilter = "";
      // Rows 1, 2, 4 and 5 are appended exactly as GetItemFilter returns them. All terms are
      // concatenated in row order.
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem01.SelectedIndex),
        this.txtFilterValue01.Text,
        this.getSearchFilterMode(this.cmbFilterCondition01.SelectedIndex), true);
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem02.SelectedIndex),
        this.txtFilterValue02.Text,
        this.getSearchFilterMode(this.cmbFilterCondition02.SelectedIndex), true);
      string strTempFilter = "";
      // Row 3 is built separately because, when it yields a term, it is paired with the same value
      // and condition on department in an OR group.
      strTempFilter = objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem03.SelectedIndex),
        this.txtFilterValue03.Text,
        this.getSearchFilterMode(this.cmbFilterCondition03.SelectedIndex), true);
      // Example: row 3 set to Ou, include, "Sales" gives "(|" + the Ou term + the department term
      // + ")". An empty result from GetItemFilter adds nothing.
      if (strTempFilter.Length > 0)
      {
        strFilter += "(|"
          + strTempFilter
          + objLDAPSearcher.GetItemFilter(
          this.getAttributeName(6),
          this.txtFilterValue03.Text,
          this.getSearchFilterMode(this.cmbFilterCondition03.SelectedIndex), true)
          + ")";
      }
      else
      {
        // strTempFilter is empty here, so this leaves strFilter unchanged.
        strFilter += strTempFilter;
      }
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem04.SelectedIndex),
        this.txtFilterValue04.Text,
        this.getSearchFilterMode(this.cmbFilterCondition04.SelectedIndex), true);
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem05.SelectedIndex),
        this.txtFilterValue05.Text,
        this.getSearchFilterMode(this.cmbFilterCondition05.SelectedIndex), true);

      // Adds one more term with an empty value and the last argument false: on mail for EMAIL and
      // IFAX, on facsimiletelephoneNumber for FAX.
      switch (this.myLDAPImportData.SettingData.AbbrSendModeSelected)
      {
        case EAbbrSendMode.EMAIL:
        case EAbbrSendMode.IFAX:
          strFilter += objLDAPSearcher.GetItemFilter(
            "mail", "", SEARCH_FILTER_MODE.PREFIX_MATCHING, false);
          break;
        case EAbbrSendMode.FAX:
          strFilter += objLDAPSearcher.GetItemFilter(
            "facsimiletelephoneNumber", "", SEARCH_FILTER_MODE.PREFIX_MATCHING, false);
          break;
      }

      //-----------------------------------------------------
      // 検索アイテムを登録
      //-----------------------------------------------------
      // 呼び出し名指定を追加
      if(cmbSetUserName.Text != string.Empty)
      {
      // The name attribute is registered first. searchAbbrListEdit reads result rows by position 0
      // to 6, in the order of the seven names registered here.
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
                    this.cmbSetUserName.Text);
      }
      else
      {
       // 未選択の場合は初期値として「CN」を設定する
       objLDAPSearcher.SearchItemDataCollection.AddItemName(
                    "CN");
      }

      // mail, telephoneNumber and facsimiletelephoneNumber come right after the name. The FAX
      // branch of searchAbbrListEdit reads rows 3, 2 and 1 in that reversed order.
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "mail");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "telephoneNumber");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "facsimiletelephoneNumber");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "Ou");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "Sn");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "givenName");
      if (this.myLDAPImportData.SettingData.AbbrSendModeSelected == EAbbrSendMode.EMAIL)
      {
        // Certificates are requested only in EMAIL mode, the only mode that passes a table to
        // Search_AbbrUser.
        objLDAPSearcher.SearchItemDataCollection.AddItemName(
          "usercertificate");
      }

      //-----------------------------------------------------
      // リストビューの初期化
      //-----------------------------------------------------
      this.initListView();

      //-----------------------------------------------------
      // 検索結果処理分岐
      //-----------------------------------------------------
      switch (
        objLDAPSearcher.Search_AbbrUser(
        this.myProviderDataController.ProviderDataCollection[this.cmbDirectories.SelectedIndex],
        strFilter,
        -1,
        ref this.mySearchArrayData,
        this.myX509CertList))
      {
        // Only SUCCESS fills the list and returns true. Every other status shows its warning and
        // returns false, leaving the list empty from the initListView call above.
        case ESearchStatus.SUCCESS:
          this.searchAbbrListEdit();
          return true;
        case ESearchStatus.CONNECT_ERROR:
          MessageUtl.Warning(this, this.myGetResource(30));
          break;
        case ESearchStatus.NOT_FOUND:
          MessageUtl.Warning(this, this.myGetResource(31));
          break;
        case ESearchStatus.AUTH_ERROR:
          MessageUtl.Warning(this, this.myGetResource(32));
          break;
        // SIZELIMIT has its own message here. searchUser sends that status to the default message.
        case ESearchStatus.SIZELIMIT:
          MessageUtl.Warning(this, this.myGetResource(34));
          break;
        default:
          MessageUtl.Warning(this, this.myGetResource(33));
          break;
      }
      // false keeps Next disabled in btnSearch_Acs_Click.
      return false;
    }

    /// <summary>
    /// アドレス帳検索リストビュー編集
    /// </summary>
    private void searchAbbrListEdit()
    {
      // A null mySearchArrayData or a result with too few rows throws here and is shown as a
      // warning.
      try
      {
        this.lstData.BeginUpdate();

        // Result columns are entries. GetUpperBound(1) is the last entry, so a result of 3 entries
        // produces rows 0 to 2.
        for (int intCnt = 0; intCnt <= this.mySearchArrayData.GetUpperBound(1); intCnt++)
        {
          System.Windows.Forms.ListViewItem objLvitem;

          // Row 0, the name attribute, becomes the item text and so the first column.
          objLvitem = this.lstData.Items.Add(this.mySearchArrayData[0, intCnt]);
          // The branch must match the columns initListView built for the same mode, or values land
          // under the wrong headers.
          switch (this.myLDAPImportData.SettingData.AbbrSendModeSelected)
          {
            case EAbbrSendMode.EMAIL:
              objLvitem.SubItems.Add(this.mySearchArrayData[1, intCnt]);
              objLvitem.SubItems.Add(this.mySearchArrayData[2, intCnt]);
              objLvitem.SubItems.Add(this.mySearchArrayData[3, intCnt]);
              // The key is the row index in the search data as text, for example "3" for the
              // fourth entry; the row keeps that index in its Tag through any sort.
              if (HaveCertFile(intCnt.ToString()))
              {
                // The row shows the "have" text when myX509CertList holds the row's index as a
                // key, and the "none" text otherwise.
                objLvitem.SubItems.Add(myConstHaveSMime);
              }
              else
              {
                objLvitem.SubItems.Add(myConstNoneSMime);
              }
              break;
            case EAbbrSendMode.IFAX:
              objLvitem.SubItems.Add(this.mySearchArrayData[1, intCnt]);
              objLvitem.SubItems.Add(this.mySearchArrayData[2, intCnt]);
              objLvitem.SubItems.Add(this.mySearchArrayData[3, intCnt]);
              break;
            case EAbbrSendMode.FAX:
              // FAX reverses rows 3, 2 and 1 to follow the FAX column order in initListView.
              objLvitem.SubItems.Add(this.mySearchArrayData[3, intCnt]);
              objLvitem.SubItems.Add(this.mySearchArrayData[2, intCnt]);
              objLvitem.SubItems.Add(this.mySearchArrayData[1, intCnt]);
              break;
            default:
              throw new InvalidOperationException(
                string.Format("Unexpected AbbrSendModeSelected: {0}", this.myLDAPImportData.SettingData.AbbrSendModeSelected));
          }
          // Rows 4 to 6 fill the three common trailing columns added at the end of initListView.
          objLvitem.SubItems.Add(this.mySearchArrayData[4, intCnt]);
          objLvitem.SubItems.Add(this.mySearchArrayData[5, intCnt]);
          objLvitem.SubItems.Add(this.mySearchArrayData[6, intCnt]);

          // ソートインデックス
          objLvitem.Tag = intCnt;
        }
        // Ends the batch update and repaints with the new rows.
        this.lstData.EndUpdate();

      }
      catch (System.Exception e)
      {
        // Shows the error text to the user.
        MessageUtl.Warning(this, e.Message);
      }
    }

    /// <summary>
    /// HashTableに指定したキーの値がアタッチされているか
    /// </summary>
    /// <param name="sKey">KEY値</param>
    /// <returns></returns>
    private bool HaveCertFile(string sKey)
    {
      // A missing or empty table means no entry has a certificate, so no key lookup is needed.
      if (this.myX509CertList == null || this.myX509CertList.Count == 0)
      {
        return false;
      }
      else
      {
        // Keys are compared as strings, so "3" matches only the entry stored under "3".
        if (this.myX509CertList.ContainsKey(sKey))
        {
          return true;
        }
        else
        {
          return false;
        }
      }
    }

    /// <summary>
    /// 利用者検索を行う
    /// </summary>
    private bool searchUser()
    {
      //-----------------------------------------------------
      // LDAP検索ライブラリのインスタンス作成
      //-----------------------------------------------------
      CLDAPSearcher objLDAPSearcher
        = new CLDAPSearcher();

      //-----------------------------------------------------
      // フィルター作成
      //-----------------------------------------------------
      string strFilter = "";
      // Built like the address filter in searchAbbr, including the department OR group for row 3,
      // but with no send-mode term and no certificate table.
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem01.SelectedIndex),
        this.txtFilterValue01.Text,
        this.getSearchFilterMode(this.cmbFilterCondition01.SelectedIndex), true);
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem02.SelectedIndex),
        this.txtFilterValue02.Text,
        this.getSearchFilterMode(this.cmbFilterCondition02.SelectedIndex), true);

      string strTempFilter = "";
      strTempFilter = objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem03.SelectedIndex),
        this.txtFilterValue03.Text,
        this.getSearchFilterMode(this.cmbFilterCondition03.SelectedIndex), true);
      // An empty row-3 term adds nothing. Otherwise the row-3 term and its department counterpart
      // are wrapped in one OR group.
      if (strTempFilter.Length > 0)
      {
        strFilter += "(|"
          + strTempFilter
          + objLDAPSearcher.GetItemFilter(
          this.getAttributeName(6),
          this.txtFilterValue03.Text,
          this.getSearchFilterMode(this.cmbFilterCondition03.SelectedIndex), true)
          + ")";
      }
      else
      {
        // strTempFilter is empty here, so strFilter does not change.
        strFilter += strTempFilter;
      }
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem04.SelectedIndex),
        this.txtFilterValue04.Text,
        this.getSearchFilterMode(this.cmbFilterCondition04.SelectedIndex), true);
      strFilter += objLDAPSearcher.GetItemFilter(
        this.getAttributeName(this.cmbFilterItem05.SelectedIndex),
        this.txtFilterValue05.Text,
        this.getSearchFilterMode(this.cmbFilterCondition05.SelectedIndex), true);

      //-----------------------------------------------------
      // 検索アイテムを登録
      //-----------------------------------------------------
      // 呼び出し名指定を追加
      if(cmbSetUserName.Text != string.Empty)
      {
      // As in searchAbbr, the name attribute is registered first, so it is result row 0 and the
      // list's first column.
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
                    this.cmbSetUserName.Text);
      }
      else
      {
        // 未選択の場合は初期値として「CN」を設定する
       objLDAPSearcher.SearchItemDataCollection.AddItemName(
                    "CN");
      }

      // The same six fixed names as in searchAbbr follow, so rows 1 to 6 mean the same in both
      // list editors.
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "mail");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "telephoneNumber");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "facsimiletelephoneNumber");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "Ou");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "Sn");
      objLDAPSearcher.SearchItemDataCollection.AddItemName(
        "givenName");

      // The password attribute is registered only without server authentication and only when both
      // password flags are set. searchUserListEdit then reads it from row 7.
      if (this.myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false)
      {
        if (this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Password == true
          && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttribute == true)
        {
          objLDAPSearcher.SearchItemDataCollection.AddItemName(
            this.myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttributeValue);
        }
      }
      // The track attribute is registered after the password one. It becomes row 8 when a password
      // attribute precedes it and row 7 when none does.
      if (this.myLDAPImportData.Request.UserRequestItems.TrackOnWith == true)
      {
        if (this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Track == true
          && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttribute == true)
        {
          // A track attribute named OU in any letter case is registered as Ou2, which keeps it
          // separate from the Ou name already added above.
          if (this.myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttributeValue.ToUpper()
                == "OU")
          {
            objLDAPSearcher.SearchItemDataCollection.AddItemName(
            "Ou2");
          }
          else
          {
            objLDAPSearcher.SearchItemDataCollection.AddItemName(
            this.myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttributeValue);
          }
        }
      }

      //-----------------------------------------------------
      // リストビューの初期化
      //-----------------------------------------------------
      initListView();

      //-----------------------------------------------------
      // 検索結果処理分岐
      //-----------------------------------------------------
      switch (
        objLDAPSearcher.Search_AbbrUser(
          this.myProviderDataController.ProviderDataCollection[this.cmbDirectories.SelectedIndex],
          strFilter,
          0,
          ref this.mySearchArrayData,
          null))
      {
        case ESearchStatus.SUCCESS:
          // The selected provider's server address is recorded on success, before duplicate
          // removal and whether or not that removal succeeds.
          myLDAPImportData.Result.ServerAddress = myProviderDataController.ProviderDataCollection[this.cmbDirectories.SelectedIndex].ServerAddress;
          // Duplicate removal also reorders the entries by key. On failure the generic warning is
          // shown and false is returned.
          if (cutDuplicat())  // 認証サーバーでは返ってきた結果から重複したデータを削除する
          {
          this.searchUserListEdit();
          return true;
          }
          else
          {
          // Uses the same message as the default search failure.
          MessageUtl.Warning(this, this.myGetResource(33));
          }
          break;
        case ESearchStatus.CONNECT_ERROR:
          MessageUtl.Warning(this, this.myGetResource(30));
          break;
        case ESearchStatus.NOT_FOUND:
          MessageUtl.Warning(this, this.myGetResource(31));
          break;
        case ESearchStatus.AUTH_ERROR:
          MessageUtl.Warning(this, this.myGetResource(32));
          break;
        // Any other status, SIZELIMIT included, shows the generic message.
        default:
          MessageUtl.Warning(this, this.myGetResource(33));
          break;
      }
      // false keeps Next disabled in btnSearch_Acs_Click.
      return false;
    }

    /// <summary>
    /// search結果データにおける重複分を削除する
    /// </summary>
    private bool cutDuplicat()
    {
      // Any exception, for example a null result, makes the method return false and leaves
      // mySearchArrayData as it was.
      try
      {
        //ListViewItemのキー情報を取得	
        string[] strKey = new string[mySearchArrayData.GetUpperBound(1) + 1];
        // Joins all rows of one entry into one key, separated by char 1. Values "Ann", "a@x" and
        // "1" give Ann, a@x and 1 separated by that character. A null value contributes nothing.
        for (int intCnt = 0; intCnt <= mySearchArrayData.GetUpperBound(1); intCnt++)
        {
          strKey[intCnt] = mySearchArrayData[0, intCnt];
          for (int intCntData = 1; intCntData <= mySearchArrayData.GetUpperBound(0); intCntData++)
          {
            strKey[intCnt] += ((char)1) + mySearchArrayData[intCntData, intCnt];
          }
        }
        //キーで昇順にソート
        Array.Sort(strKey);	

        // After the sort, identical keys are adjacent, so a change from the previous key marks a
        // new distinct entry.
        string strOldKey = "";
        int intItemCount = 0;
        // Counts distinct keys. Sorted keys A, A, B give a count of 2.
        for (int intCnt = 0; intCnt <= mySearchArrayData.GetUpperBound(1); intCnt++)
        {
          if (strOldKey != strKey[intCnt])
          {
            strOldKey = strKey[intCnt];
            intItemCount++;
          }
        }
        // Keeps every row of the result but only one column per distinct key.
        string[,] strClear = new string[mySearchArrayData.GetUpperBound(0) + 1, intItemCount];
        strOldKey = "";
        // Fills the new array in sorted key order. Entry positions therefore differ from the
        // search order, and the Tags set later refer to these new positions.
        for (int intCnt = 0, intCntClear = 0; intCnt <= mySearchArrayData.GetUpperBound(1); intCnt++)
        {
          if (strOldKey != strKey[intCnt])
          {
            strOldKey = strKey[intCnt];
            // Splitting restores the row values. A value that itself contains char 1 yields extra
            // parts, writes past the row count and throws, which returns false.
            string[] strTempValue = strKey[intCnt].Split(((char)1));
            for (int intCntData = 0; intCntData <= strTempValue.GetUpperBound(0); intCntData++)
            {
              string strBuff = intCntClear.ToString();
              //ユーザ証明書はTrue/Falseの情報を表示に詰めるので特別扱い
              if (intCntData != (strTempValue.GetUpperBound(0)) &&
                   myX509CertList != null && myX509CertList.Count != 0 && myX509CertList.ContainsKey(strBuff))
              {
                strClear[intCntData, intCntClear] = "true";
              }
              else
              {
                strClear[intCntData, intCntClear] = strTempValue[intCntData];
              }
            }
            intCntClear++;
          }
        }
        //重複を除いた結果に置き換える
        mySearchArrayData = strClear;
        // The deduplicated, sorted array replaces the search result, and setGUIData(false) later
        // saves this version.
        return true;
      }
      catch(Exception)
      {
        return false;
      }
    }

    /// <summary>
    /// 利用者検索リストビュー編集
    /// </summary>
    private void searchUserListEdit()
    {
      // Result rows 0 to 6 are the fixed attributes, and optional ones follow from 7 in
      // registration order. With both password and track attributes, password is row 7, track row
      // 8 and intIndexTEMPCOUNT 9.
      int intIndexPASSWORD   = 0;
      int intIndexTRACK      = 0;
      int intIndexTEMPCOUNT  = 0;
      int intIndexTEMP = 7;

      if (this.myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false 
        && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Password == true
        && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttribute == true)
      {
        intIndexPASSWORD   = intIndexTEMP;
        intIndexTEMP++;
      }
      if (this.myLDAPImportData.Request.UserRequestItems.TrackOnWith == true 
        && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Track == true
        && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToAttribute == true)
      {
        intIndexTRACK      = intIndexTEMP;
        intIndexTEMP++;
      }
      intIndexTEMPCOUNT  = intIndexTEMP;

      this.lstData.BeginUpdate();

      for (int intCnt = 0; intCnt <= this.mySearchArrayData.GetUpperBound(1); intCnt++)
      {
        System.Windows.Forms.ListViewItem objLvitem;

        objLvitem = this.lstData.Items.Add(this.mySearchArrayData[0, intCnt]);
        // The password column appears under the same condition used in initListView and btnNext,
        // so the copied leading columns line up.
        if (this.myLDAPImportData.Request.UserRequestItems.AuthTypeServer == false 
          && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Password == true)
        {
          if (this.myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToAttribute == true)
          {
            objLvitem.SubItems.Add(this.mySearchArrayData[intIndexPASSWORD, intCnt]);
          }
          else
          {
            // Without a password attribute, every row shows the same configured text instead of a
            // value from the result.
            objLvitem.SubItems.Add(
              this.myLDAPImportData.SettingData.UserPasswordTrackSetting.PasswordToTextValue);
          }
        }
        // Row 1 fills the resource-16 column, which always sits after the optional password
        // column.
        objLvitem.SubItems.Add(this.mySearchArrayData[1, intCnt]);
        if (this.myLDAPImportData.Request.UserRequestItems.TrackOnWith == true 
          && this.myLDAPImportData.SettingData.UserPasswordTrackSetting.Track == true)
        {
          // With TrackToOU set, the value comes from the row after the last registered optional
          // attribute, row 8 when only a track attribute was registered, and is passed through
          // ADsPathUtl.ToOU.
          if (this.myLDAPImportData.SettingData.UserPasswordTrackSetting.TrackToOU == true)
          {
            objLvitem.SubItems.Add(ADsPathUtl.ToOU(this.mySearchArrayData[intIndexTEMPCOUNT, intCnt]));
          }
          else
          {
            // Otherwise the track column shows the registered track attribute's row unchanged.
            objLvitem.SubItems.Add(
              this.mySearchArrayData[intIndexTRACK, intCnt]);
          }
        }
        // Rows 2 and 3 fill the resource-25 and resource-26 columns, and rows 4 to 6 the three
        // common trailing columns.
        objLvitem.SubItems.Add(this.mySearchArrayData[2, intCnt]);
        objLvitem.SubItems.Add(this.mySearchArrayData[3, intCnt]);
        objLvitem.SubItems.Add(this.mySearchArrayData[4, intCnt]);
        objLvitem.SubItems.Add(this.mySearchArrayData[5, intCnt]);
        objLvitem.SubItems.Add(this.mySearchArrayData[6, intCnt]);
        // ソートインデックス
        objLvitem.Tag = intCnt;
      }
      // Ends the batch update. This method has no try block, so its exceptions reach the caller.
      this.lstData.EndUpdate();
    }

    /// <summary>
    /// 属性名プルダウンから、文字列を取得する
    /// </summary>
    /// <param name="intIndex">属性名プルダウン番号</param>
    /// <returns>属性名（文字列）</returns>
    private string getAttributeName(int intIndex)
    {
      // Indices 0 to 4 match the filter item combo. Index 6 is used only for the row-3 department
      // term, and any other value, such as -1 with nothing selected, gives an empty name.
      switch (intIndex)
      {
        case 0:
          return "CN";
        case 1:
          return "mail";
        case 2:
          return "Ou";
        case 3:
          return "Sn";
        case 4:
          return "givenName";
        case 5:
          return "usercertificate";
        case 6:
          return "department";
        default:
          return "";
      }
    }

    /// <summary>
    /// フィルタ条件プルダウンから、フィルタ条件を取得する
    /// </summary>
    /// <param name="intIndex">フィルタ条件プルダウン番号</param>
    /// <returns>フィルタ条件（列挙型）</returns>
    private DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.SEARCH_FILTER_MODE getSearchFilterMode(int intIndex)
    {
      try
      {
        // Indices follow the condition combo order built in cmbFilterConditionSetting.
        switch (intIndex)
        {
          case 0:
            return SEARCH_FILTER_MODE.PREFIX_MATCHING;
          case 1:
            return SEARCH_FILTER_MODE.INCLUDE;
          case 2:
            return SEARCH_FILTER_MODE.COMPLETE_MATCHING;
          case 3:
            return SEARCH_FILTER_MODE.DELIMITATION;
          default:
            // An unselected or unknown index, such as -1, shows a warning and falls through to the
            // prefix default below instead of stopping the search.
            throw new ArgumentOutOfRangeException("intIndex");
        }
      }
      catch (System.Exception e)
      {
        MessageUtl.Warning(this, e.Message);
      }
      return SEARCH_FILTER_MODE.PREFIX_MATCHING;
    }

    /// <summary>
    /// フィルタが変更されたときのイベントハンドラ
    /// </summary>
    /// <param name="sender">コントロール</param>
    /// <param name="e">なし</param>
    private void filterChange(
      object sender,
      System.EventArgs e)
    {
      // Wired to every directory, item, condition and value change. Shown results are discarded
      // and Next disabled, so confirmed rows always come from a search with the current filters.
      // mySearchArrayData itself is kept.
      initListView();
      this.btnNext_Acs.Enabled = false;
    }

    /// <summary>
    /// リンクヘルプ押下時
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void lnkHelp_LinkClicked(
      object sender, 
      System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
    {
      // Opens the help namespace set in myInit at the keyword stored on the form through
      // HelpProvider1.
      System.Windows.Forms.Help.ShowHelp(
        this,
        this.HelpProvider1.HelpNamespace,
        this.HelpProvider1.GetHelpKeyword(this));
    }
    #endregion
  }
}
