// Stand-in for DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.CProviderDataController and
// Data.CProviderDataCollection: the PC-side list of LDAP directory servers, kept in the registry
// hive and path the caller names, one subkey per server under <path>\LDAPSearch (0000, 0001, ...).
// Passwords are stored protected for the current user (ProtectedData).
using System;
using System.Collections.Generic;
using System.Security.Cryptography;
using System.Text;
using System.Windows.Forms;
using Microsoft.Win32;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info;

namespace DRADEVIO.bt.psa.v2.Library.LDAPSearchLib
{
    public class CProviderDataController
    {
        private const string LIST_KEY = "LDAPSearch";

        private readonly RegistryKey myHive;
        private readonly string myListPath;

        public CProviderDataController(ERegistryHKEYPlace enmPlace, string strRegistryPath)
        {
            myHive = enmPlace == ERegistryHKEYPlace.LOCAL_MACHINE ? Registry.LocalMachine : Registry.CurrentUser;
            myListPath = (strRegistryPath ?? "").Trim('\\') + "\\" + LIST_KEY;
            ProviderDataCollection = new CProviderDataCollection();
            load();
        }

        public CProviderDataCollection ProviderDataCollection { get; private set; }

        public void ProviderInfoAdd(CProviderDataInfo objInfo)
        {
            ProviderDataCollection.Items.Add(objInfo.Copy());
            save();
        }

        public void ProviderInfoEdit(CProviderDataInfo objInfo, int intIndex)
        {
            ProviderDataCollection.Items[intIndex] = objInfo.Copy();
            save();
        }

        public void ProviderInfoDelete(int intIndex)
        {
            ProviderDataCollection.Items.RemoveAt(intIndex);
            save();
        }

        private void load()
        {
            using (RegistryKey list = myHive.OpenSubKey(myListPath))
            {
                if (list == null) return;
                string[] names = list.GetSubKeyNames();
                Array.Sort(names, StringComparer.Ordinal);
                foreach (string name in names)
                {
                    using (RegistryKey k = list.OpenSubKey(name))
                    {
                        ProviderDataCollection.Items.Add(new CProviderDataInfo
                        {
                            DirName = (string)k.GetValue("DirName", ""),
                            ServerAddress = (string)k.GetValue("ServerAddress", ""),
                            SerchRoot = (string)k.GetValue("SerchRoot", ""),
                            PortNumber = (string)k.GetValue("PortNumber", "389"),
                            Auth = (string)k.GetValue("Auth", "Anonymous"),
                            DomainName = (string)k.GetValue("DomainName", ""),
                            UserName = (string)k.GetValue("UserName", ""),
                            Password = unprotect((byte[])k.GetValue("Password", new byte[0])),
                            MaxHitNumber = (int)k.GetValue("MaxHitNumber", 100),
                            Timeout = (int)k.GetValue("Timeout", 30),
                            SSL = (int)k.GetValue("SSL", 0),
                        });
                    }
                }
            }
        }

        private void save()
        {
            if (myHive.OpenSubKey(myListPath) != null) myHive.DeleteSubKeyTree(myListPath);
            using (RegistryKey list = myHive.CreateSubKey(myListPath))
            {
                for (int i = 0; i < ProviderDataCollection.Count; i++)
                {
                    CProviderDataInfo info = ProviderDataCollection[i];
                    using (RegistryKey k = list.CreateSubKey(i.ToString("0000")))
                    {
                        k.SetValue("DirName", info.DirName ?? "");
                        k.SetValue("ServerAddress", info.ServerAddress ?? "");
                        k.SetValue("SerchRoot", info.SerchRoot ?? "");
                        k.SetValue("PortNumber", info.PortNumber ?? "");
                        k.SetValue("Auth", info.Auth ?? "");
                        k.SetValue("DomainName", info.DomainName ?? "");
                        k.SetValue("UserName", info.UserName ?? "");
                        k.SetValue("Password", protect(info.Password ?? ""), RegistryValueKind.Binary);
                        k.SetValue("MaxHitNumber", info.MaxHitNumber, RegistryValueKind.DWord);
                        k.SetValue("Timeout", info.Timeout, RegistryValueKind.DWord);
                        k.SetValue("SSL", info.SSL, RegistryValueKind.DWord);
                    }
                }
            }
        }

        private static byte[] protect(string strPassword)
        {
            if (strPassword.Length == 0) return new byte[0];
            return ProtectedData.Protect(Encoding.UTF8.GetBytes(strPassword), null, DataProtectionScope.CurrentUser);
        }

        private static string unprotect(byte[] bytData)
        {
            if (bytData.Length == 0) return "";
            try
            {
                return Encoding.UTF8.GetString(ProtectedData.Unprotect(bytData, null, DataProtectionScope.CurrentUser));
            }
            catch (CryptographicException)
            {
                // Written by another user: the password has to be entered again.
                return "";
            }
        }
    }
}

namespace DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data
{
    public class CProviderDataCollection
    {
        internal readonly List<CProviderDataInfo> Items = new List<CProviderDataInfo>();

        public int Count { get { return Items.Count; } }

        public CProviderDataInfo this[int intIndex] { get { return Items[intIndex]; } }

        /// <summary>Fills the combo box with the directory names, in list order.</summary>
        public void SetComboBox(ComboBox objComboBox)
        {
            objComboBox.Items.Clear();
            foreach (CProviderDataInfo info in Items)
            {
                objComboBox.Items.Add(info.DirName);
            }
            if (objComboBox.Items.Count > 0) objComboBox.SelectedIndex = 0;
        }
    }
}
