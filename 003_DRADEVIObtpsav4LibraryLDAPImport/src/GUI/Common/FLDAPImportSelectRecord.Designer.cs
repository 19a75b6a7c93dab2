namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Common
{
    partial class FLDAPImportSelectRecord
    {
        /// <summary> 
        /// 必要なデザイナ変数です。
        /// </summary>
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// 使用中のリソースをすべてクリーンアップします。
        /// </summary>
        /// <param name="disposing">マネージ リソースが破棄される場合 true、破棄されない場合は false です。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows フォーム デザイナで生成されたコード

        /// <summary>
        /// デザイナ サポートに必要なメソッドです。このメソッドの内容を 
        /// コード エディタで変更しないでください。
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FLDAPImportSelectRecord));
            this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this.btnUnSelect_Acs = new System.Windows.Forms.Button();
            this.btnSelect_Acs = new System.Windows.Forms.Button();
            this.btnBack_Acs = new System.Windows.Forms.Button();
            this.btnImport_Acs = new System.Windows.Forms.Button();
            this.btnCancel = new System.Windows.Forms.Button();
            this.chkAutoChangeFaxCut_Acs = new System.Windows.Forms.CheckBox();
            this.chkAutoChangeEmailExtraction_Acs = new System.Windows.Forms.CheckBox();
            this.chkAutoChangeNameMaxLength_Acs = new System.Windows.Forms.CheckBox();
            this.lblData_Acs = new System.Windows.Forms.Label();
            this.pnlWizardBottom = new System.Windows.Forms.Panel();
            this.lnkHelp = new System.Windows.Forms.LinkLabel();
            this.lblListCount = new System.Windows.Forms.Label();
            this.lblListCount_No = new System.Windows.Forms.Label();
            this.lblSelectCount = new System.Windows.Forms.Label();
            this.lblSelectCount_No = new System.Windows.Forms.Label();
            this.lblTitle = new System.Windows.Forms.Label();
            this.lstData = new System.Windows.Forms.ListView();
            this.mnuSelect_UnSelect = new System.Windows.Forms.MenuItem();
            this.mnuSelect = new System.Windows.Forms.ContextMenu();
            this.mnuSelect_Select = new System.Windows.Forms.MenuItem();
            this.HelpProvider1 = new System.Windows.Forms.HelpProvider();
            this.grpAutoChange = new System.Windows.Forms.GroupBox();
            this.pnlWizardBottom.SuspendLayout();
            this.grpAutoChange.SuspendLayout();
            this.SuspendLayout();
            // 
            // btnUnSelect_Acs
            // 
            resources.ApplyResources(this.btnUnSelect_Acs, "btnUnSelect_Acs");
            this.btnUnSelect_Acs.Name = "btnUnSelect_Acs";
            this.btnUnSelect_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.btnUnSelect_Acs, resources.GetString("btnUnSelect_Acs.ToolTip"));
            this.btnUnSelect_Acs.Click += new System.EventHandler(this.btnUnSelect_Acs_Click);
            // 
            // btnSelect_Acs
            // 
            resources.ApplyResources(this.btnSelect_Acs, "btnSelect_Acs");
            this.btnSelect_Acs.Name = "btnSelect_Acs";
            this.btnSelect_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.btnSelect_Acs, resources.GetString("btnSelect_Acs.ToolTip"));
            this.btnSelect_Acs.Click += new System.EventHandler(this.btnSelect_Acs_Click);
            // 
            // btnBack_Acs
            // 
            resources.ApplyResources(this.btnBack_Acs, "btnBack_Acs");
            this.btnBack_Acs.Name = "btnBack_Acs";
            this.btnBack_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.btnBack_Acs, resources.GetString("btnBack_Acs.ToolTip"));
            this.btnBack_Acs.Click += new System.EventHandler(this.btnBack_Acs_Click);
            // 
            // btnImport_Acs
            // 
            resources.ApplyResources(this.btnImport_Acs, "btnImport_Acs");
            this.btnImport_Acs.Name = "btnImport_Acs";
            this.btnImport_Acs.Tag = "";
            this.ToolTip1.SetToolTip(this.btnImport_Acs, resources.GetString("btnImport_Acs.ToolTip"));
            this.btnImport_Acs.Click += new System.EventHandler(this.btnImport_Acs_Click);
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
            // chkAutoChangeFaxCut_Acs
            // 
            resources.ApplyResources(this.chkAutoChangeFaxCut_Acs, "chkAutoChangeFaxCut_Acs");
            this.chkAutoChangeFaxCut_Acs.Name = "chkAutoChangeFaxCut_Acs";
            this.ToolTip1.SetToolTip(this.chkAutoChangeFaxCut_Acs, resources.GetString("chkAutoChangeFaxCut_Acs.ToolTip"));
            // 
            // chkAutoChangeEmailExtraction_Acs
            // 
            resources.ApplyResources(this.chkAutoChangeEmailExtraction_Acs, "chkAutoChangeEmailExtraction_Acs");
            this.chkAutoChangeEmailExtraction_Acs.Name = "chkAutoChangeEmailExtraction_Acs";
            this.ToolTip1.SetToolTip(this.chkAutoChangeEmailExtraction_Acs, resources.GetString("chkAutoChangeEmailExtraction_Acs.ToolTip"));
            // 
            // chkAutoChangeNameMaxLength_Acs
            // 
            resources.ApplyResources(this.chkAutoChangeNameMaxLength_Acs, "chkAutoChangeNameMaxLength_Acs");
            this.chkAutoChangeNameMaxLength_Acs.Name = "chkAutoChangeNameMaxLength_Acs";
            this.ToolTip1.SetToolTip(this.chkAutoChangeNameMaxLength_Acs, resources.GetString("chkAutoChangeNameMaxLength_Acs.ToolTip"));
            // 
            // lblData_Acs
            // 
            resources.ApplyResources(this.lblData_Acs, "lblData_Acs");
            this.lblData_Acs.Name = "lblData_Acs";
            this.lblData_Acs.Tag = "";
            // 
            // pnlWizardBottom
            // 
            this.pnlWizardBottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pnlWizardBottom.Controls.Add(this.lnkHelp);
            this.pnlWizardBottom.Controls.Add(this.btnBack_Acs);
            this.pnlWizardBottom.Controls.Add(this.btnImport_Acs);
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
            // lblListCount
            // 
            resources.ApplyResources(this.lblListCount, "lblListCount");
            this.lblListCount.Name = "lblListCount";
            this.lblListCount.Tag = "";
            // 
            // lblListCount_No
            // 
            this.lblListCount_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            resources.ApplyResources(this.lblListCount_No, "lblListCount_No");
            this.lblListCount_No.Name = "lblListCount_No";
            this.lblListCount_No.Tag = "";
            // 
            // lblSelectCount
            // 
            resources.ApplyResources(this.lblSelectCount, "lblSelectCount");
            this.lblSelectCount.Name = "lblSelectCount";
            this.lblSelectCount.Tag = "";
            // 
            // lblSelectCount_No
            // 
            this.lblSelectCount_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            resources.ApplyResources(this.lblSelectCount_No, "lblSelectCount_No");
            this.lblSelectCount_No.Name = "lblSelectCount_No";
            this.lblSelectCount_No.Tag = "";
            // 
            // lblTitle
            // 
            resources.ApplyResources(this.lblTitle, "lblTitle");
            this.lblTitle.Name = "lblTitle";
            this.lblTitle.Tag = "";
            // 
            // lstData
            // 
            resources.ApplyResources(this.lstData, "lstData");
            this.lstData.Name = "lstData";
            this.lstData.UseCompatibleStateImageBehavior = false;
            this.lstData.DoubleClick += new System.EventHandler(this.lstData_DoubleClick);
            this.lstData.KeyUp += new System.Windows.Forms.KeyEventHandler(this.lstData_KeyUp);
            this.lstData.MouseUp += new System.Windows.Forms.MouseEventHandler(this.lstData_MouseUp);
            this.lstData.ColumnClick += new System.Windows.Forms.ColumnClickEventHandler(this.ListView1_ColumnClick);
            // 
            // mnuSelect_UnSelect
            // 
            this.mnuSelect_UnSelect.Index = 1;
            resources.ApplyResources(this.mnuSelect_UnSelect, "mnuSelect_UnSelect");
            this.mnuSelect_UnSelect.Click += new System.EventHandler(this.mnuSelect_UnSelect_Click);
            // 
            // mnuSelect
            // 
            this.mnuSelect.MenuItems.AddRange(new System.Windows.Forms.MenuItem[] {
            this.mnuSelect_Select,
            this.mnuSelect_UnSelect});
            // 
            // mnuSelect_Select
            // 
            this.mnuSelect_Select.Index = 0;
            resources.ApplyResources(this.mnuSelect_Select, "mnuSelect_Select");
            this.mnuSelect_Select.Click += new System.EventHandler(this.mnuSelect_Select_Click);
            // 
            // grpAutoChange
            // 
            this.grpAutoChange.Controls.Add(this.chkAutoChangeFaxCut_Acs);
            this.grpAutoChange.Controls.Add(this.chkAutoChangeEmailExtraction_Acs);
            this.grpAutoChange.Controls.Add(this.chkAutoChangeNameMaxLength_Acs);
            resources.ApplyResources(this.grpAutoChange, "grpAutoChange");
            this.grpAutoChange.Name = "grpAutoChange";
            this.grpAutoChange.TabStop = false;
            // 
            // FLDAPImportSelectRecord
            // 
            this.AcceptButton = this.btnImport_Acs;
            resources.ApplyResources(this, "$this");
            this.CancelButton = this.btnCancel;
            this.Controls.Add(this.grpAutoChange);
            this.Controls.Add(this.pnlWizardBottom);
            this.Controls.Add(this.lblListCount);
            this.Controls.Add(this.lblListCount_No);
            this.Controls.Add(this.lblSelectCount);
            this.Controls.Add(this.lblSelectCount_No);
            this.Controls.Add(this.lblTitle);
            this.Controls.Add(this.lstData);
            this.Controls.Add(this.btnUnSelect_Acs);
            this.Controls.Add(this.btnSelect_Acs);
            this.Controls.Add(this.lblData_Acs);
            this.HelpProvider1.SetHelpKeyword(this, resources.GetString("$this.HelpKeyword"));
            this.HelpProvider1.SetHelpNavigator(this, ((System.Windows.Forms.HelpNavigator)(resources.GetObject("$this.HelpNavigator"))));
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FLDAPImportSelectRecord";
            this.Activated += new System.EventHandler(this.FLDAPImportSelectRecord_Activated);
            this.Closing += new System.ComponentModel.CancelEventHandler(this.FLDAPImportSelectRecord_Closing);
            this.HelpProvider1.SetShowHelp(this, ((bool)(resources.GetObject("$this.ShowHelp"))));
            this.ShowInTaskbar = false;
            this.pnlWizardBottom.ResumeLayout(false);
            this.grpAutoChange.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion
        #region フィールド
        internal System.Windows.Forms.ToolTip ToolTip1;
        internal System.Windows.Forms.Button btnUnSelect_Acs;
        internal System.Windows.Forms.Button btnSelect_Acs;
        internal System.Windows.Forms.Label lblData_Acs;
        internal System.Windows.Forms.Panel pnlWizardBottom;
        internal System.Windows.Forms.LinkLabel lnkHelp;
        internal System.Windows.Forms.Button btnBack_Acs;
        internal System.Windows.Forms.Button btnImport_Acs;
        internal System.Windows.Forms.Button btnCancel;
        internal System.Windows.Forms.Label lblListCount;
        internal System.Windows.Forms.Label lblListCount_No;
        internal System.Windows.Forms.Label lblSelectCount;
        internal System.Windows.Forms.Label lblSelectCount_No;
        internal System.Windows.Forms.Label lblTitle;
        internal System.Windows.Forms.ListView lstData;
        internal System.Windows.Forms.MenuItem mnuSelect_UnSelect;
        internal System.Windows.Forms.ContextMenu mnuSelect;
        internal System.Windows.Forms.MenuItem mnuSelect_Select;
        internal System.Windows.Forms.HelpProvider HelpProvider1;
        internal System.Windows.Forms.GroupBox grpAutoChange;
        internal System.Windows.Forms.CheckBox chkAutoChangeFaxCut_Acs;
        internal System.Windows.Forms.CheckBox chkAutoChangeEmailExtraction_Acs;
        internal System.Windows.Forms.CheckBox chkAutoChangeNameMaxLength_Acs;
        #endregion

    }
}
