namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Settings
{
	partial class FServerList
	{
		/// <summary>
		/// 必要なデザイナ変数です。
		/// </summary>
		private System.ComponentModel.IContainer components;

		#region Windows フォーム デザイナで生成されたコード

		/// <summary>
		/// デザイナ サポートに必要なメソッドです。このメソッドの内容を
		/// コード エディタで変更しないでください。
		/// </summary>
		[System.Diagnostics.DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FServerList));
			this.lnkHelp = new System.Windows.Forms.LinkLabel();
			this.grpDirectory_Acs = new System.Windows.Forms.GroupBox();
			this.btnDelete_Acs = new System.Windows.Forms.Button();
			this.btnEdit_AcsD = new System.Windows.Forms.Button();
			this.btnNew_AcsD = new System.Windows.Forms.Button();
			this.lstDirectory = new System.Windows.Forms.ListView();
			this.btnOK_Acs = new System.Windows.Forms.Button();
			this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.HelpProvider1 = new System.Windows.Forms.HelpProvider();
			this.mnuEdit = new System.Windows.Forms.ContextMenu();
			this.mnuEdit_Add = new System.Windows.Forms.MenuItem();
			this.mnuEdit_Edit = new System.Windows.Forms.MenuItem();
			this.mnuEdit_Delete = new System.Windows.Forms.MenuItem();
			this.grpDirectory_Acs.SuspendLayout();
			this.SuspendLayout();
			// 
			// lstDirectory
			// 
			this.lstDirectory.Location = new System.Drawing.Point(8, 20);
			this.lstDirectory.Name = "lstDirectory";
			this.lstDirectory.Size = new System.Drawing.Size(416, 324);
			this.lstDirectory.TabIndex = 0;
			this.lstDirectory.UseCompatibleStateImageBehavior = false;
			this.lstDirectory.MouseUp += new System.Windows.Forms.MouseEventHandler(this.lstDirectory_MouseUp);
			this.lstDirectory.SelectedIndexChanged += new System.EventHandler(this.lstDirectory_SelectedIndexChanged);
			this.lstDirectory.DoubleClick += new System.EventHandler(this.btnEdit_AcsD_Click);
			// 
			// grpDirectory_Acs
			// 
			this.grpDirectory_Acs.Controls.Add(this.btnDelete_Acs);
			this.grpDirectory_Acs.Controls.Add(this.btnEdit_AcsD);
			this.grpDirectory_Acs.Controls.Add(this.btnNew_AcsD);
			this.grpDirectory_Acs.Controls.Add(this.lstDirectory);
			this.grpDirectory_Acs.Location = new System.Drawing.Point(8, 8);
			this.grpDirectory_Acs.Name = "grpDirectory_Acs";
			this.grpDirectory_Acs.Size = new System.Drawing.Size(580, 352);
			this.grpDirectory_Acs.TabIndex = 0;
			this.grpDirectory_Acs.TabStop = false;
			this.grpDirectory_Acs.Text = "ディレクトリ(&R)";
			// 
			// btnDelete_Acs
			// 
			this.btnDelete_Acs.AllowDrop = true;
			this.btnDelete_Acs.Image = ((System.Drawing.Image)(resources.GetObject("btnDelete_Acs.Image")));
			this.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.btnDelete_Acs.Location = new System.Drawing.Point(429, 91);
			this.btnDelete_Acs.Name = "btnDelete_Acs";
			this.btnDelete_Acs.Size = new System.Drawing.Size(144, 29);
			this.btnDelete_Acs.TabIndex = 3;
			this.btnDelete_Acs.Tag = "";
			this.btnDelete_Acs.Text = "削除";
			this.ToolTip1.SetToolTip(this.btnDelete_Acs, "ToolTip");
			this.btnDelete_Acs.Click += new System.EventHandler(this.btnDelete_Click);
			// 
			// btnEdit_AcsD
			// 
			this.btnEdit_AcsD.Image = ((System.Drawing.Image)(resources.GetObject("btnEdit_AcsD.Image")));
			this.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.btnEdit_AcsD.Location = new System.Drawing.Point(429, 56);
			this.btnEdit_AcsD.Name = "btnEdit_AcsD";
			this.btnEdit_AcsD.Size = new System.Drawing.Size(144, 29);
			this.btnEdit_AcsD.TabIndex = 2;
			this.btnEdit_AcsD.Tag = "";
			this.btnEdit_AcsD.Text = "修正";
			this.ToolTip1.SetToolTip(this.btnEdit_AcsD, "ToolTip");
			this.btnEdit_AcsD.Click += new System.EventHandler(this.btnEdit_AcsD_Click);
			// 
			// btnNew_AcsD
			// 
			this.btnNew_AcsD.Image = ((System.Drawing.Image)(resources.GetObject("btnNew_AcsD.Image")));
			this.btnNew_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.btnNew_AcsD.Location = new System.Drawing.Point(429, 21);
			this.btnNew_AcsD.Name = "btnNew_AcsD";
			this.btnNew_AcsD.Size = new System.Drawing.Size(144, 29);
			this.btnNew_AcsD.TabIndex = 1;
			this.btnNew_AcsD.Tag = "";
			this.btnNew_AcsD.Text = "追加";
			this.ToolTip1.SetToolTip(this.btnNew_AcsD, "ToolTip");
			this.btnNew_AcsD.Click += new System.EventHandler(this.btnNew_AcsD_Click);
			// 
			// lnkHelp
			// 
			this.lnkHelp.BackColor = System.Drawing.Color.Transparent;
			this.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.lnkHelp.Location = new System.Drawing.Point(7, 381);
			this.lnkHelp.Name = "lnkHelp";
			this.lnkHelp.Size = new System.Drawing.Size(88, 16);
			this.lnkHelp.TabIndex = 2;
			this.lnkHelp.TabStop = true;
			this.lnkHelp.Tag = "";
			this.lnkHelp.Text = "Help";
			this.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.lnkHelp.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.lnkHelp_LinkClicked);
			// 
			// btnOK_Acs
			// 
			this.btnOK_Acs.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
			this.btnOK_Acs.DialogResult = System.Windows.Forms.DialogResult.Cancel;
			this.btnOK_Acs.Location = new System.Drawing.Point(477, 374);
			this.btnOK_Acs.Name = "btnOK_Acs";
			this.btnOK_Acs.Size = new System.Drawing.Size(108, 23);
			this.btnOK_Acs.TabIndex = 1;
			this.btnOK_Acs.Tag = "";
			this.btnOK_Acs.Text = "閉じる";
			this.ToolTip1.SetToolTip(this.btnOK_Acs, "ToolTip");
			this.btnOK_Acs.Click += new System.EventHandler(this.btnOK_Click);
			// 
			// mnuEdit
			// 
			this.mnuEdit.MenuItems.AddRange(new System.Windows.Forms.MenuItem[] {
            this.mnuEdit_Add,
            this.mnuEdit_Edit,
            this.mnuEdit_Delete});
			// 
			// mnuEdit_Add
			// 
			this.mnuEdit_Add.Index = 0;
			this.mnuEdit_Add.Text = "追加";
			this.mnuEdit_Add.Click += new System.EventHandler(this.btnNew_AcsD_Click);
			// 
			// mnuEdit_Edit
			// 
			this.mnuEdit_Edit.Index = 1;
			this.mnuEdit_Edit.Text = "修正";
			this.mnuEdit_Edit.Click += new System.EventHandler(this.btnEdit_AcsD_Click);
			// 
			// mnuEdit_Delete
			// 
			this.mnuEdit_Delete.Index = 2;
			this.mnuEdit_Delete.Text = "削除";
			this.mnuEdit_Delete.Click += new System.EventHandler(this.btnDelete_Click);
			// 
			// FServerList
			// 
			this.AcceptButton = this.btnEdit_AcsD;
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 12);
			this.CancelButton = this.btnOK_Acs;
			this.ClientSize = new System.Drawing.Size(594, 408);
			this.Controls.Add(this.grpDirectory_Acs);
			this.Controls.Add(this.lnkHelp);
			this.Controls.Add(this.btnOK_Acs);
			this.HelpProvider1.SetHelpKeyword(this, "/data/PSDA_LDAP.html");
			this.HelpProvider1.SetHelpNavigator(this, System.Windows.Forms.HelpNavigator.Topic);
			this.KeyPreview = true;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "FServerList";
			this.KeyUp += new System.Windows.Forms.KeyEventHandler(this.FServerList_KeyUp);
			this.HelpProvider1.SetShowHelp(this, true);
			this.ShowInTaskbar = false;
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "LDAPディレクトリ一覧";
			this.grpDirectory_Acs.ResumeLayout(false);
			this.ResumeLayout(false);

		}

		#endregion

		internal System.Windows.Forms.LinkLabel lnkHelp;
		internal System.Windows.Forms.GroupBox grpDirectory_Acs;
		internal System.Windows.Forms.Button btnDelete_Acs;
		internal System.Windows.Forms.Button btnOK_Acs;
		internal System.Windows.Forms.ToolTip ToolTip1;
		internal System.Windows.Forms.HelpProvider HelpProvider1;
		internal System.Windows.Forms.Button btnEdit_AcsD;
		internal System.Windows.Forms.Button btnNew_AcsD;
		internal System.Windows.Forms.ContextMenu mnuEdit;
		internal System.Windows.Forms.MenuItem mnuEdit_Add;
		internal System.Windows.Forms.MenuItem mnuEdit_Edit;
		internal System.Windows.Forms.MenuItem mnuEdit_Delete;
		internal System.Windows.Forms.ListView lstDirectory;
	}
}
