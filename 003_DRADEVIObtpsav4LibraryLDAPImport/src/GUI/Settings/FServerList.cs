/*
 * Shows the controller's directory entries in a two-column list (DirName, ServerAddress) and lets
 * the user add, edit or delete them by button, context menu, double-click, right-click or the Apps
 * key. List row i always mirrors collection entry i, so a row index is passed straight to
 * FServerSetting or ProviderInfoDelete. Add opens FServerSetting with -1, edit opens it with the
 * selected index, and on OK the row is refreshed from the collection. setEditEnabled runs after
 * each change to gate the buttons and menu items, and adding stops at 100 rows.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Settings
{
	/// <summary>
	/// サーバ一覧のフォーム
	/// </summary>
	internal partial class FServerList : DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base.FDialog
	{
		#region メンバ変数

		/// <summary>
		/// レジストリの場所
		/// </summary>
		private string myRedistry_Path;

		/// <summary>
		/// データコントローラ
		/// </summary>
		private CProviderDataController myProviderDataController;

		/// <summary>
		/// 登録可能上限数
		/// </summary>
		private const int MAX_ADD_COUNT = 100;

		#endregion

		/// <summary>
		/// コンストラクタ
		/// </summary>
		public FServerList(CProviderDataController objProviderDataController)
			: base()
		{
			//
			// Windows フォーム デザイナ サポートに必要です。
			//
			InitializeComponent();

			// コントローラの取得
			myProviderDataController = objProviderDataController;

			// 初期化処理
			myInit();
		}

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing) 
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region 初期化

		/// <summary>
		/// 初期化処理
		/// </summary>
		private void myInit()
		{
			// Resource設定
			myFormResourceSetting(ToolTip1);

			// ヘルプを読む場所をアセンブリの場所に設定
			this.HelpProvider1.HelpNamespace = HelpUtl.HelpPath;

			myContextMenuResourceSetting(this.mnuEdit, "mnuEdit");
			
			// ListView初期化
			initListView();

			// 一覧を表示
			setListViewItem();

			// 表示リストを選択状態に
			if (lstDirectory.Items.Count > 0)
			{
				// Selecting the first row raises SelectedIndexChanged, which calls setEditEnabled,
				// so the explicit call is needed only when the list is empty.
				lstDirectory.Items[0].Selected = true;
			}
			else
			{
				// With no rows nothing is selected, so edit and delete are disabled while add
				// stays enabled (0 < 100).
				setEditEnabled();
			}
		}

		/// <summary>
		/// ListView初期化
		/// </summary>
		private void initListView()
		{
			this.lstDirectory.BeginUpdate();
			this.lstDirectory.Items.Clear();
			// Clear removes the columns as well as the items, so the two columns added in
			// setListViewItem are not duplicated.
			this.lstDirectory.Clear();
			this.lstDirectory.View = System.Windows.Forms.View.Details;
			this.lstDirectory.MultiSelect = false;
			this.lstDirectory.FullRowSelect = true;
			this.lstDirectory.GridLines = true;
			this.lstDirectory.AllowColumnReorder = false;
			this.lstDirectory.HideSelection = false;
			this.lstDirectory.HoverSelection = false;
			this.lstDirectory.HeaderStyle = ColumnHeaderStyle.Nonclickable;	//カラムヘッダを変更不可とする
			this.lstDirectory.EndUpdate();
		}

		/// <summary>
		/// ディレクトリ一覧を表示
		/// </summary>
		private void setListViewItem()
		{
			this.lstDirectory.BeginUpdate();

			// Column 0 holds DirName and column 1 holds ServerAddress; the edit handler writes
			// SubItems[1] on the strength of this order.
			this.lstDirectory.Columns.Add(myGetResource(1), 270, HorizontalAlignment.Center);
			this.lstDirectory.Columns.Add(myGetResource(2), 145, HorizontalAlignment.Left);

			// Rows are added in collection order, which is what lets the edit and delete handlers
			// use a row index as a collection index.
			for (int i = 0; i < myProviderDataController.ProviderDataCollection.Count; i++)
			{
				// ディレクトリ名
				this.lstDirectory.Items.Add(myProviderDataController.ProviderDataCollection[i].DirName);

				// サーバーアドレス
				this.lstDirectory.Items[this.lstDirectory.Items.Count - 1].SubItems.Add(myProviderDataController.ProviderDataCollection[i].ServerAddress);

			}
			this.lstDirectory.EndUpdate();
		}

		#endregion

		#region 追加・修正・削除
		/// <summary>
		/// 追加ボタン押下時の処理
		/// </summary>
		private void btnNew_AcsD_Click(object sender, EventArgs e)
		{
			FServerSetting f;
			Point tmpLocation;

			// フォーム移動
			f = new FServerSetting(myProviderDataController, -1);
			// Opens the child dialog 28 pixels right of and below this form: a form at (100, 200)
			// places it at (128, 228). StartPosition must be Manual or the Location is ignored.
			tmpLocation = Location;
			tmpLocation.X = tmpLocation.X + 28;
			tmpLocation.Y = tmpLocation.Y + 28;
			f.Location = tmpLocation;
			f.StartPosition = FormStartPosition.Manual;
			if (f.ShowDialog() == DialogResult.OK)
			{
				// 追加した項目を表示
				this.lstDirectory.Items.Add(myProviderDataController.ProviderDataCollection[myProviderDataController.ProviderDataCollection.Count - 1].DirName);
				// The new entry is read from the last position of the collection, so this relies
				// on the add dialog having appended it there.
				this.lstDirectory.Items[this.lstDirectory.Items.Count - 1].SubItems.Add(myProviderDataController.ProviderDataCollection[myProviderDataController.ProviderDataCollection.Count - 1].ServerAddress);
				this.lstDirectory.Items[this.lstDirectory.Items.Count - 1].Selected = true;
				this.lstDirectory.Items[this.lstDirectory.Items.Count - 1].Focused = true;
				this.lstDirectory.EnsureVisible(this.lstDirectory.Items.Count - 1);
				setEditEnabled();
			}
			// A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
			f.Dispose();

			this.lstDirectory.Focus();
		}

		/// <summary>
		/// 修正ボタン押下時の処理
		/// </summary>
		private void btnEdit_AcsD_Click(object sender, EventArgs e)
		{
			FServerSetting f;
			Point tmpLocation;

			// Double-click and the Enter key (AcceptButton) also reach this handler, possibly with
			// no row selected.
			if (this.lstDirectory.SelectedIndices.Count < 1) return;

			int index = this.lstDirectory.SelectedIndices[0];

			// フォーム移動
			f = new FServerSetting(myProviderDataController, index);
			tmpLocation = Location;
			tmpLocation.X = tmpLocation.X + 28;
			tmpLocation.Y = tmpLocation.Y + 28;
			f.Location = tmpLocation;
			f.StartPosition = FormStartPosition.Manual;
			if (f.ShowDialog() == DialogResult.OK)
			{
				// 修正した項目を表示
				this.lstDirectory.Items[index].Text = myProviderDataController.ProviderDataCollection[index].DirName;
				// SubItems[1] is the ServerAddress column created in setListViewItem.
				this.lstDirectory.Items[index].SubItems[1].Text = myProviderDataController.ProviderDataCollection[index].ServerAddress;
				setEditEnabled();
			}
			f.Dispose();

			this.lstDirectory.Focus();
		}

		/// <summary>
		/// 削除ボタン押下時の処理
		/// </summary>
		private void btnDelete_Click(object sender, EventArgs e)
		{
			if (lstDirectory.SelectedIndices.Count < 1) return;

			// MultiSelect is false, so at most one index is selected.
			int index = this.lstDirectory.SelectedIndices[0];
			
			// 削除確認
			if (MessageUtl.Question(this, myGetResource(3)) == DialogResult.Yes)
			{
				// 選択した項目を削除する
				myProviderDataController.ProviderInfoDelete(index);

				// The collection entry is removed first, then the row at the same index, keeping
				// rows and entries aligned.
				this.lstDirectory.Items.RemoveAt(index);

				// With 3 rows, deleting index 2 leaves 2 rows; 2 > 2 fails, so row 1, the new last
				// row, is selected. Deleting index 0 selects the new row 0.
				if (this.lstDirectory.Items.Count >= 1)
				{
					// 削除したindexの位置の項目を選択状態にする
					if (this.lstDirectory.Items.Count > index)
					{
						this.lstDirectory.Items[index].Selected = true;
					}
					else
					{
						// 一番下の項目を削除した場合の対処
						this.lstDirectory.Items[index - 1].Selected = true;
					}
				}
				// Also covers the list becoming empty, where no row is selected and edit and
				// delete must be disabled.
				setEditEnabled();
			}

			this.lstDirectory.Focus();
		}

		#endregion

		#region 共通処理
		/// <summary>
		/// 選択状態が変更された時の処理
		/// </summary>
		private void lstDirectory_SelectedIndexChanged(object sender , System.EventArgs e)
		{
			setEditEnabled();
		}

		/// <summary>
		/// 編集ボタンの使用状態を設定する
		/// </summary>
		private void setEditEnabled()
		{
			// At 99 rows add stays enabled; at 100 (MAX_ADD_COUNT) both the button and the menu
			// item are disabled.
			btnNew_AcsD.Enabled = (this.lstDirectory.Items.Count < MAX_ADD_COUNT);
			mnuEdit_Add.Enabled = (this.lstDirectory.Items.Count < MAX_ADD_COUNT);

			// Edit and delete need a selected row, since their handlers act on SelectedIndices[0].
			if (lstDirectory.SelectedIndices.Count < 1)
			{
				this.btnEdit_AcsD.Enabled = false;	//修正
				this.btnDelete_Acs.Enabled = false;	//削除
				mnuEdit_Edit.Enabled = false;
				mnuEdit_Delete.Enabled = false;
			}
			else
			{
				this.btnEdit_AcsD.Enabled = true;	//修正
				this.btnDelete_Acs.Enabled = true;	//削除
				mnuEdit_Edit.Enabled = true;
				mnuEdit_Delete.Enabled = true;
			}
		}

		/// <summary>
		/// Closeボタン押下時の処理
		/// </summary>
		private void btnOK_Click(object sender, System.EventArgs e) 
		{
			//フォーム閉じる(OK値で)
			DialogResult = DialogResult.OK;
		}

		/// <summary>
		/// KeyPreview is set, so key-ups from the list also reach this handler; states are
		/// refreshed before the Apps key opens the menu.
		/// </summary>
		private void FServerList_KeyUp(object sender, KeyEventArgs e)
		{
			setEditEnabled();
			if (e.KeyCode == Keys.Apps)
			{
				Point p;
				if (lstDirectory.SelectedIndices.Count < 1)
				{
					// Without a selection the menu opens near the list's top-left corner, at (10,
					// 5) in client coordinates.
					Rectangle r = lstDirectory.ClientRectangle;
					p = new Point(r.X + 10,r.Y + 5);
					mnuEdit.Show(lstDirectory, p);
				}
				else
				{
					Rectangle r = lstDirectory.Items[lstDirectory.SelectedIndices[0]].Bounds;
					p = new Point(r.X + 10, r.Y + 10);
					// Clamps the point inside the list: in a 324-pixel-high list, a row scrolled
					// to Y 400 gives 410, clamped to 304; a row at Y -30 gives -20, raised to 20.
					if (p.Y > lstDirectory.Size.Height - 20) p.Y = lstDirectory.Size.Height - 20;
					if (p.X < 0) p.X = 0;
					if (p.Y < 20) p.Y = 20;
					mnuEdit.Show(lstDirectory, p);
				}
			}
		}

		private void lstDirectory_MouseUp(object sender, MouseEventArgs e)
		{
			// States are refreshed first so the menu items match the selection the click just
			// made.
			setEditEnabled();
			if (e.Button == MouseButtons.Right)
			{
				Point p = new Point(e.X + 10, e.Y + 5);
				mnuEdit.Show(lstDirectory, p);
			}
		}

		/// <summary>
		/// Uses the same help file and keyword that the HelpProvider uses for F1 on this form.
		/// </summary>
		private void lnkHelp_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			//ヘルプ表示
			Help.ShowHelp(this, HelpProvider1.HelpNamespace, HelpProvider1.GetHelpKeyword(this));
		}
		#endregion
	}
}
