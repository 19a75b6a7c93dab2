/*
 * Shows modal message boxes for a WinForms form, and all of them share one caption held in a
 * static field. Title sets and reads that caption. Until Title is set, myTitle is null and each
 * dialog is given that null caption. Question returns the user's Yes/No choice, while Warning and
 * Information show an OK-only box and return nothing.
 */
using System.Windows.Forms;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility
{
    // ************************************************ 
    // * MessageBox操作クラス
    // ************************************************ 
    internal class MessageUtl
    {
        // メッセージ出力タイトル
        static string myTitle;
        internal static string Title
        {
            set
            {
                myTitle = value;
            }
            get
            {
                return myTitle;
            }
        }

        // ************************************************ 
        // * 確認メッセージを出力する
        // ************************************************ 
        internal static DialogResult Question(Form objParentForm, string strMessage)
        {
            // This dialog is owned by the Owner of the given form rather than by the form itself,
            // unlike Warning and Information.
            return MessageBox.Show(objParentForm.Owner, strMessage, myTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question);
        }

        // ************************************************ 
        // * 警告メッセージを出力する
        // ************************************************ 
        internal static void Warning(Form objParentForm, string strMessage)
        {
            MessageBox.Show(objParentForm, strMessage, myTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning);
        }

        // ************************************************ 
        // * インフォメーションメッセージを出力する
        // ************************************************ 
        internal static void Information(Form objParentForm, string strMessage)
        {
            MessageBox.Show(objParentForm, strMessage, myTitle, MessageBoxButtons.OK, MessageBoxIcon.Information);
        }
    }
}
