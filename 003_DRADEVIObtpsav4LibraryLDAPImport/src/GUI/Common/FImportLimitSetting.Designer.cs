#pragma warning disable 1591

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Common {
    partial class FImportLimitSetting {
        /// <summary>
        /// 必要なデザイナ変数です。
        /// </summary>
        private System.ComponentModel.IContainer components;
        internal System.Windows.Forms.LinkLabel lnkHelp;
        internal System.Windows.Forms.Button btnCancel;
        internal System.Windows.Forms.ToolTip ToolTip1;
        internal System.Windows.Forms.HelpProvider HelpProvider1;
        internal System.Windows.Forms.Panel pnlImportRow;
        internal System.Windows.Forms.GroupBox grpFromRowSetting;
        internal System.Windows.Forms.Label lblFromSelectRowCount_No;
        internal System.Windows.Forms.Label lblFromSelectRowCount;
        internal System.Windows.Forms.Label lblFromStartRowCount_No;
        internal System.Windows.Forms.Label lblFromStartRowCount;
        internal System.Windows.Forms.RadioButton rdoFromSelectRowCount_Acs;
        internal System.Windows.Forms.RadioButton rdoFromStartRowCount_Acs;
        internal System.Windows.Forms.Panel pnlSendModeSelect;
        internal System.Windows.Forms.GroupBox grpSendMode;
        internal System.Windows.Forms.RadioButton rdoIFax_Acs;
        internal System.Windows.Forms.RadioButton rdoFax_Acs;
        internal System.Windows.Forms.RadioButton rdoEmail_Acs;
        internal System.Windows.Forms.Button btnBack_Acs;
        internal System.Windows.Forms.Button btnNext_Acs;
        internal System.Windows.Forms.Panel pnlWizardBottom;
        #region Windows フォーム デザイナで生成されたコード
        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        [System.Diagnostics.DebuggerStepThrough]
        private void InitializeComponent() {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FImportLimitSetting));
            this.pnlWizardBottom = new System.Windows.Forms.Panel();
            this.lnkHelp = new System.Windows.Forms.LinkLabel();
            this.btnBack_Acs = new System.Windows.Forms.Button();
            this.btnNext_Acs = new System.Windows.Forms.Button();
            this.btnCancel = new System.Windows.Forms.Button();
            this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this.rdoFromSelectRowCount_Acs = new System.Windows.Forms.RadioButton();
            this.rdoFromStartRowCount_Acs = new System.Windows.Forms.RadioButton();
            this.rdoIFax_Acs = new System.Windows.Forms.RadioButton();
            this.rdoFax_Acs = new System.Windows.Forms.RadioButton();
            this.rdoEmail_Acs = new System.Windows.Forms.RadioButton();
            this.HelpProvider1 = new System.Windows.Forms.HelpProvider();
            this.pnlImportRow = new System.Windows.Forms.Panel();
            this.grpFromRowSetting = new System.Windows.Forms.GroupBox();
            this.lblFromSelectRowCount_No = new System.Windows.Forms.Label();
            this.lblFromSelectRowCount = new System.Windows.Forms.Label();
            this.lblFromStartRowCount_No = new System.Windows.Forms.Label();
            this.lblFromStartRowCount = new System.Windows.Forms.Label();
            this.pnlSendModeSelect = new System.Windows.Forms.Panel();
            this.grpSendMode = new System.Windows.Forms.GroupBox();
            this.pnlWizardBottom.SuspendLayout();
            this.pnlImportRow.SuspendLayout();
            this.grpFromRowSetting.SuspendLayout();
            this.pnlSendModeSelect.SuspendLayout();
            this.grpSendMode.SuspendLayout();
            this.SuspendLayout();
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
            // rdoFromSelectRowCount_Acs
            // 
            this.rdoFromSelectRowCount_Acs.Checked = true;
            resources.ApplyResources(this.rdoFromSelectRowCount_Acs, "rdoFromSelectRowCount_Acs");
            this.rdoFromSelectRowCount_Acs.Name = "rdoFromSelectRowCount_Acs";
            this.rdoFromSelectRowCount_Acs.TabStop = true;
            this.ToolTip1.SetToolTip(this.rdoFromSelectRowCount_Acs, resources.GetString("rdoFromSelectRowCount_Acs.ToolTip"));
            // 
            // rdoFromStartRowCount_Acs
            // 
            resources.ApplyResources(this.rdoFromStartRowCount_Acs, "rdoFromStartRowCount_Acs");
            this.rdoFromStartRowCount_Acs.Name = "rdoFromStartRowCount_Acs";
            this.ToolTip1.SetToolTip(this.rdoFromStartRowCount_Acs, resources.GetString("rdoFromStartRowCount_Acs.ToolTip"));
            // 
            // rdoIFax_Acs
            // 
            resources.ApplyResources(this.rdoIFax_Acs, "rdoIFax_Acs");
            this.rdoIFax_Acs.Name = "rdoIFax_Acs";
            this.ToolTip1.SetToolTip(this.rdoIFax_Acs, resources.GetString("rdoIFax_Acs.ToolTip"));
            // 
            // rdoFax_Acs
            // 
            resources.ApplyResources(this.rdoFax_Acs, "rdoFax_Acs");
            this.rdoFax_Acs.Name = "rdoFax_Acs";
            this.ToolTip1.SetToolTip(this.rdoFax_Acs, resources.GetString("rdoFax_Acs.ToolTip"));
            // 
            // rdoEmail_Acs
            // 
            this.rdoEmail_Acs.Checked = true;
            resources.ApplyResources(this.rdoEmail_Acs, "rdoEmail_Acs");
            this.rdoEmail_Acs.Name = "rdoEmail_Acs";
            this.rdoEmail_Acs.TabStop = true;
            this.ToolTip1.SetToolTip(this.rdoEmail_Acs, resources.GetString("rdoEmail_Acs.ToolTip"));
            // 
            // pnlImportRow
            // 
            this.pnlImportRow.Controls.Add(this.grpFromRowSetting);
            resources.ApplyResources(this.pnlImportRow, "pnlImportRow");
            this.pnlImportRow.Name = "pnlImportRow";
            // 
            // grpFromRowSetting
            // 
            this.grpFromRowSetting.Controls.Add(this.lblFromSelectRowCount_No);
            this.grpFromRowSetting.Controls.Add(this.lblFromSelectRowCount);
            this.grpFromRowSetting.Controls.Add(this.lblFromStartRowCount_No);
            this.grpFromRowSetting.Controls.Add(this.lblFromStartRowCount);
            this.grpFromRowSetting.Controls.Add(this.rdoFromSelectRowCount_Acs);
            this.grpFromRowSetting.Controls.Add(this.rdoFromStartRowCount_Acs);
            resources.ApplyResources(this.grpFromRowSetting, "grpFromRowSetting");
            this.grpFromRowSetting.Name = "grpFromRowSetting";
            this.grpFromRowSetting.TabStop = false;
            // 
            // lblFromSelectRowCount_No
            // 
            this.lblFromSelectRowCount_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            resources.ApplyResources(this.lblFromSelectRowCount_No, "lblFromSelectRowCount_No");
            this.lblFromSelectRowCount_No.Name = "lblFromSelectRowCount_No";
            this.lblFromSelectRowCount_No.Tag = "";
            // 
            // lblFromSelectRowCount
            // 
            resources.ApplyResources(this.lblFromSelectRowCount, "lblFromSelectRowCount");
            this.lblFromSelectRowCount.Name = "lblFromSelectRowCount";
            // 
            // lblFromStartRowCount_No
            // 
            this.lblFromStartRowCount_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            resources.ApplyResources(this.lblFromStartRowCount_No, "lblFromStartRowCount_No");
            this.lblFromStartRowCount_No.Name = "lblFromStartRowCount_No";
            this.lblFromStartRowCount_No.Tag = "";
            // 
            // lblFromStartRowCount
            // 
            resources.ApplyResources(this.lblFromStartRowCount, "lblFromStartRowCount");
            this.lblFromStartRowCount.Name = "lblFromStartRowCount";
            // 
            // pnlSendModeSelect
            // 
            this.pnlSendModeSelect.Controls.Add(this.grpSendMode);
            resources.ApplyResources(this.pnlSendModeSelect, "pnlSendModeSelect");
            this.pnlSendModeSelect.Name = "pnlSendModeSelect";
            // 
            // grpSendMode
            // 
            this.grpSendMode.Controls.Add(this.rdoIFax_Acs);
            this.grpSendMode.Controls.Add(this.rdoFax_Acs);
            this.grpSendMode.Controls.Add(this.rdoEmail_Acs);
            resources.ApplyResources(this.grpSendMode, "grpSendMode");
            this.grpSendMode.Name = "grpSendMode";
            this.grpSendMode.TabStop = false;
            // 
            // FImportLimitSetting
            // 
            this.AcceptButton = this.btnNext_Acs;
            resources.ApplyResources(this, "$this");
            this.CancelButton = this.btnCancel;
            this.Controls.Add(this.pnlSendModeSelect);
            this.Controls.Add(this.pnlImportRow);
            this.Controls.Add(this.pnlWizardBottom);
            this.HelpProvider1.SetHelpKeyword(this, resources.GetString("$this.HelpKeyword"));
            this.HelpProvider1.SetHelpNavigator(this, ((System.Windows.Forms.HelpNavigator)(resources.GetObject("$this.HelpNavigator"))));
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FImportLimitSetting";
            this.Closing += new System.ComponentModel.CancelEventHandler(this.FImportLimitSetting_Closing);
            this.HelpProvider1.SetShowHelp(this, ((bool)(resources.GetObject("$this.ShowHelp"))));
            this.ShowInTaskbar = false;
            this.pnlWizardBottom.ResumeLayout(false);
            this.pnlImportRow.ResumeLayout(false);
            this.grpFromRowSetting.ResumeLayout(false);
            this.pnlSendModeSelect.ResumeLayout(false);
            this.grpSendMode.ResumeLayout(false);
            this.ResumeLayout(false);
        }
        #endregion
    }
}
#pragma warning restore 1591
