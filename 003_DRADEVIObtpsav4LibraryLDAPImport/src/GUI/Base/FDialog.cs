/*
 * Base form for the library's dialogs, which fills control captions, tooltips and menu texts from
 * string resources looked up by key. The constructor stores the runtime type name of the derived
 * dialog, and every key is built from that prefix. A derived dialog creates its controls and then
 * calls myFormResourceSetting, which sets the window title and walks the whole control tree
 * recursively through ResourceSetting. myContextMenuResourceSetting and myGetResource give derived
 * dialogs keyed lookups for menu items and numbered strings.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Text;
using System.Windows.Forms;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI.Base
{
    /// <summary>
    /// ダイアログベースクラス
    /// </summary>
    internal class FDialog : Form
    {
        /// <summary>
        /// 自分のネームスペースを格納する。
        /// </summary>
        private String myNamespace;
        /// <summary>
        /// 必要なデザイナー変数です。
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// リソース読み込みインスタンス
        /// </summary>
        private ResourceLoader myResourceLoader = new ResourceLoader(System.Reflection.Assembly.GetExecutingAssembly(), "");


        /// <summary>
        /// ダイアログベースコンストラクタ
        /// </summary>
        public FDialog()
        {
            // GetType returns the derived class, not FDialog, so each subclass gets its own key
            // prefix: for a subclass named A.B.FEdit, a button okButton is looked up as
            // "A.B.FEdit.okButton".
            myNamespace = this.GetType().ToString();
            InitializeComponent();
        }

        /// <summary>
        /// オブジェクトが破棄される時に呼ばれます。
        /// </summary>
        /// <param name="disposing">オブジェクトが破棄中の時は true を返す</param>
        protected override void Dispose(bool disposing)
        {
            // Designer components are released only on an explicit Dispose, not during
            // finalization.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Windows フォーム デザイナーで必要なメソッドです。
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough]
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FDialog));
            this.SuspendLayout();
            // 
            // $this
            // 
            resources.ApplyResources(this, "$this");
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Name = "FDialog";
            this.ResumeLayout(false);

        }
        /// <summary>
        /// 初期化作業用メソッド
        /// </summary>
        private void myInit()
        {
            // KeyPreview lets the form see key events before the focused control does.
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.ShowInTaskbar = false;
            this.MinimizeBox = false;
            this.MaximizeBox = false;
            this.ControlBox = false;
            this.KeyPreview = true;
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
        }

        /// <summary>
        /// リソース番号に対応する文字列を取得する。
        /// </summary>
        /// <param name="intResourceNumber"></param>
        /// <returns></returns>
        protected String myGetResource(int intResourceNumber)
        {
            return this.myResourceLoader.GetString(this.myNamespace, intResourceNumber);
        }

        /// <summary>
        /// リソース設定を行う。
        /// </summary>
        /// <param name="objToolTip"></param>
        protected void myFormResourceSetting(ToolTip objToolTip)
        {
            // Delays are in milliseconds, and ShowAlways shows tips even when the form is not
            // active.
            objToolTip.AutoPopDelay = 5000;
            objToolTip.InitialDelay = 1000;
            objToolTip.ReshowDelay = 500;
            objToolTip.ShowAlways = true;
            // The title key is the prefix alone, with no control name after it.
            this.Text = this.myResourceLoader.GetString(myNamespace);
            ResourceSetting(this.Controls, objToolTip);
        }

        /// <summary>
        /// コンテキストメニュー用のリソース設定を行う。
        /// </summary>
        /// <param name="objContextMenu"></param>
        /// <param name="strContextMenuText"></param>
        protected void myContextMenuResourceSetting(ContextMenu objContextMenu, string strContextMenuText)
        {
            foreach (System.Windows.Forms.MenuItem objMenuItem in objContextMenu.MenuItems)
            {
                // The key ends in the zero-padded item position, so item 3 of menu "ctx" reads
                // "prefix.ctx.00003".
                objMenuItem.Text = this.myResourceLoader.GetString(myNamespace + "." + strContextMenuText + "." + objMenuItem.Index.ToString().PadLeft(5, '0'));
            }
        }

        /// <summary>
        /// リソースをセットする。(再帰)
        /// </summary>
        /// <param name="obj"></param>
        private void ResourceSetting(Control.ControlCollection obj, System.Windows.Forms.ToolTip objToolTip)
        {
            foreach (Control oControl in obj)
            {
                // The runtime type name must match exactly, so subclasses of these controls are
                // not relabelled here, though their children are still visited.
                string strType = oControl.GetType().ToString();
                if (strType == "System.Windows.Forms.GroupBox" ||
                    strType == "System.Windows.Forms.Label" ||
                    strType == "System.Windows.Forms.LinkLabel" ||
                    strType == "System.Windows.Forms.Button" ||
                    strType == "System.Windows.Forms.CheckBox" ||
                    strType == "System.Windows.Forms.RadioButton")
                {
                    // A name containing "_No" keeps its designer text.
                    if (oControl.Name.LastIndexOf("_No") < 0)
                    {
                        oControl.Text = this.myResourceLoader.GetString(myNamespace + "." + oControl.Name);
                    }

                    // Dialogを起動するコントロールへのリソース設定。
                    if (oControl.Name.LastIndexOf("_AcsD") > -1)
                    {
                        oControl.Text = oControl.Text + "...";
                    }
                }

                // Only controls that already carry a non-empty tooltip and have a name get it
                // replaced, under the key "prefix.name.ToolTip".
                if (objToolTip.GetToolTip(oControl) != String.Empty && oControl.Name != String.Empty)
                {
                    objToolTip.SetToolTip(oControl, this.myResourceLoader.GetString(myNamespace + "." + oControl.Name + ".ToolTip"));
                    if (oControl.GetType().ToString() == "System.Windows.Forms.NumericUpDown")
                    {
                        // The inner parts of a NumericUpDown receive the same text, so the tip
                        // also shows while the pointer is over its parts.
                        foreach (Control childControl in oControl.Controls)
                        {
                            objToolTip.SetToolTip(childControl, this.myResourceLoader.GetString(myNamespace + "." + oControl.Name + ".ToolTip"));
                        }
                    }
                }

                // Recursion runs for every control, so controls nested inside panels or group
                // boxes are reached too.
                ResourceSetting(oControl.Controls, objToolTip);
            }
        }
    }
}
