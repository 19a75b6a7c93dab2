/*
 * Holds one process-wide help path in a static property; CLDAPImportServerSettingController's
 * constructor sets it, replacing any earlier value.
 */
using System.Windows.Forms;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility
{
    class HelpUtl
    {

        private static string myHelpPath;

        internal static string HelpPath
        {
            get { return HelpUtl.myHelpPath; }
            set { HelpUtl.myHelpPath = value; }
        }
        
    }
}
