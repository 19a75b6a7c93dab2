/*
 * Runs each import job and the server-list editor end to end against the shared directory server,
 * answering each wizard form by its name and then checking the controller's Result or the
 * registry. Every job test gets its controller from Importer, which points the request at the
 * fixture's registry path, so the wizard searches the one server entry the fixture stored there.
 * Because of the "slapd" collection, all tests here and in RuleTests share one server and run one
 * at a time. The expected names, fax numbers and OUs all come from the entries the fixture loads.
 */
using System;
using System.Collections;
using System.Linq;
using System.Windows.Forms;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40;
using Microsoft.Win32;
using Xunit;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;

namespace LDAPImport.Tests
{
    /// <summary>The four jobs, each started the way plugin 004 / the host start them.</summary>
    [Collection("slapd")]
    public class JobTests
    {
        private readonly Slapd mySlapd;

        public JobTests(Slapd slapd)
        {
            mySlapd = slapd;
        }

        internal static CLDAPImportController Importer(Slapd slapd, EImportItem item, ELimit limit)
        {
            CLDAPImportController importer = new CLDAPImportController();
            importer.Request.CommonSetting.MessageBoxTitle = "LDAP import";
            importer.Request.CommonSetting.HelpPath = "";
            importer.Request.CommonSetting.RegistryHKEYPlace = ERegistryHKEYPlace.CURRENT_USER;
            importer.Request.CommonSetting.RegistryPath = slapd.RegistryPath;
            importer.Request.ImportItem = item;
            importer.Request.ImportLimitSetting.Limit = limit;
            return importer;
        }

        /// <summary>
        /// Picks every row index of lstData, from 0 to Count - 1, presses btnSelect_Acs and then
        /// btnImport_Acs; with no rows, nothing is picked. RuleTests also call it to import a whole
        /// list that is larger than the free entries.
        /// </summary>
        internal static void SelectAllAndImport(Form f)
        {
            ListView list = Ui.Get<ListView>(f, "lstData");
            Ui.Pick(list, Enumerable.Range(0, list.Items.Count).ToArray());
            Ui.Press(f, "btnSelect_Acs");
            Ui.Press(f, "btnImport_Acs");
        }

        [Fact]
        public void ServerList_AddEditDelete_IsKeptInTheRegistry()
        {
            // A fresh key per run, separate from the fixture's RegistryPath, so the list starts
            // empty and the count asserted below covers only what this session saved.
            string path = @"SOFTWARE\DRADEVIO.Tests\" + Guid.NewGuid().ToString("N");
            try
            {
                // Fills a server form with the given name and address plus the fixture's base and
                // port, then presses OK.
                Action<Form, string, string> fill = (f, name, server) =>
                {
                    Ui.Get<TextBox>(f, "txtDirName").Text = name;
                    Ui.Get<TextBox>(f, "txtServerName").Text = server;
                    Ui.Get<TextBox>(f, "txtSearchRoot").Text = Slapd.Base;
                    Ui.Get<TextBox>(f, "txtPortNo").Text = mySlapd.Port.ToString();
                    Ui.Press(f, "btnOK");
                };
                // The session adds First and Second, edits row 0 to Simple authentication with the
                // admin bind and renames it, deletes row 1 after a Yes, and closes with OK. One
                // server remains: Renamed, with the Simple settings and the fixture port.
                new Ui()
                    .On("FServerList", f => Ui.Press(f, "btnNew_AcsD"))
                    .On("FServerSetting", f => fill(f, "First", "127.0.0.1"))
                    .On("FServerList", f => Ui.Press(f, "btnNew_AcsD"))
                    .On("FServerSetting", f => fill(f, "Second", "127.0.0.1"))
                    .On("FServerList", f => { Ui.Pick(Ui.Get<ListView>(f, "lstDirectory"), 0); Ui.Press(f, "btnEdit_AcsD"); })
                    .On("FServerSetting", f => { Ui.Get<RadioButton>(f, "optAuthenticationTypeSimple_Acs").Checked = true; Ui.Get<TextBox>(f, "txtUserName").Text = "cn=admin," + Slapd.Base; Ui.Get<TextBox>(f, "txtPassword").Text = "secret"; Ui.Get<TextBox>(f, "txtConfirmPassword").Text = "secret"; fill(f, "Renamed", "127.0.0.1"); })
                    .On("FServerList", f => { Ui.Pick(Ui.Get<ListView>(f, "lstDirectory"), 1); Ui.Press(f, "btnDelete_Acs"); })
                    .On("MessageBox", f => Ui.Click(f, "Yes"))
                    .On("FServerList", f => Ui.Press(f, "btnOK_Acs"))
                    .Run(() => new CLDAPImportServerSettingController(null, "LDAP", "", ERegistryHKEYPlace.CURRENT_USER, path).Execute());

                // Reads back through the search library's own controller, which takes that
                // library's ERegistryHKEYPlace type rather than the import library's enum brought
                // in by the using static.
                CProviderDataController kept = new CProviderDataController(DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER, path);
                Assert.Equal(1, kept.ProviderDataCollection.Count);
                Assert.Equal("Renamed", kept.ProviderDataCollection[0].DirName);
                Assert.Equal("Simple", kept.ProviderDataCollection[0].Auth);
                Assert.Equal("secret", kept.ProviderDataCollection[0].Password);
                Assert.Equal(mySlapd.Port.ToString(), kept.ProviderDataCollection[0].PortNumber);
            }
            finally
            {
                // With false, a missing key is not an error; the shared parent is removed only if
                // it is empty, since the fixture's own path may still be under it.
                Registry.CurrentUser.DeleteSubKeyTree(path, false);
                Slapd.DeleteIfEmpty(@"SOFTWARE\DRADEVIO.Tests");
            }
        }

        [Fact]
        public void Abbr_EmailEntriesSortedByName_EachKeepsItsOwnCertificate()
        {
            // Five free entries from the start row. Both e-mail and fax are offered and the limit
            // screen picks e-mail, so the result's LimitListSelect is START_ROW.
            CLDAPImportController importer = Importer(mySlapd, EImportItem.ABBR, ELimit.LIST_SELECT);
            importer.Request.ImportLimitSetting.ListStartRowCount = 5;
            importer.Request.AbbrRequestItems.SendModeOptions.Email = true;
            importer.Request.AbbrRequestItems.SendModeOptions.Fax = true;
            // Both lists are sorted by name, descending (two clicks), so Ann, the first entry the
            // server returns and the only one with a certificate, is shown last.
            Action<Form, int> sortDown = (f, column) => { ListView list = Ui.Get<ListView>(f, "lstData"); Ui.ClickColumn(list, column); Ui.ClickColumn(list, column); };
            new Ui()
                .On("FImportLimitSetting", f => { Ui.Get<RadioButton>(f, "rdoEmail_Acs").Checked = true; Ui.Press(f, "btnNext_Acs"); })
                .On("FSearchAbbrUser", f => { Ui.Press(f, "btnSearch_Acs"); sortDown(f, 0); Ui.Press(f, "btnNext_Acs"); })
                .On("FLDAPImportSelectRecord", f => { sortDown(f, 1); SelectAllAndImport(f); })
                .Run(importer.Execute);

            Assert.Equal(EStatus.OK, importer.Result.Status);
            Assert.Equal(ELimitListSelect.START_ROW, importer.Result.LimitListSelect);
            Hashtable[] abbrs = importer.Result.DeviceData.AbbrCollection.Cast<Hashtable>().ToArray();
            // Sorted descending, the names come out Carol Ito, Bob Kim, Ann Lee; the directory's
            // fourth person has no mail and is not found by the e-mail search.
            Assert.Equal(new[] { "Carol Ito", "Bob Kim", "Ann Lee" }, abbrs.Select(a => (string)a[EAbbrKey.AbbrName]));
            // The last row is the one entry with a userCertificate in the directory; CertSize is
            // its byte length written as a string.
            Hashtable abbr = abbrs[2];
            Assert.Equal("Email", abbr[EAbbrKey.SendMode]);
            Assert.Equal("ann@example.com", abbr[EAbbrKey.EmailToInfo]);
            Assert.Equal(Slapd.AnnCertificate, (byte[])abbr[EAbbrKey.CertData]);
            Assert.Equal(Slapd.AnnCertificate.Length.ToString(), abbr[EAbbrKey.CertSize]);
            Assert.Equal("Abc", abbr[EAbbrKey.SerchKey]);
            // The other two have no CertData key at all, so the certificate did not spread to
            // other entries.
            Assert.All(abbrs.Take(2), a => Assert.False(a.ContainsKey(EAbbrKey.CertData)));
        }

        [Fact]
        public void Abbr_RequestWithoutEmail_NextAsShown_ImportsFaxEntries()
        {
            // E-mail is not among the offered send modes, so the fax search is used. It finds the
            // three people with a facsimileTelephoneNumber and leaves out the one who has only
            // mail.
            CLDAPImportController importer = Importer(mySlapd, EImportItem.ABBR, ELimit.LIST_SELECT);
            importer.Request.ImportLimitSetting.ListStartRowCount = 5;
            importer.Request.AbbrRequestItems.SendModeOptions.Fax = true;
            importer.Request.AbbrRequestItems.SendModeOptions.IFax = true;
            new Ui()
                .On("FImportLimitSetting", f => Ui.Press(f, "btnNext_Acs"))
                .On("FSearchAbbrUser", f => { Ui.Press(f, "btnSearch_Acs"); Ui.Press(f, "btnNext_Acs"); })
                .On("FLDAPImportSelectRecord", SelectAllAndImport)
                .Run(importer.Execute);

            Assert.Equal(EStatus.OK, importer.Result.Status);
            Hashtable[] abbrs = importer.Result.DeviceData.AbbrCollection.Cast<Hashtable>().OrderBy(a => (string)a[EAbbrKey.AbbrName]).ToArray();
            Assert.Equal(new[] { "Ann Lee", "Bob Kim", "Dave Ono" }, abbrs.Select(a => (string)a[EAbbrKey.AbbrName]));
            Assert.All(abbrs, a => Assert.Equal("Fax", a[EAbbrKey.SendMode]));
            Assert.Equal(new[] { "0311112222", "0322223333", "0344445555" }, abbrs.Select(a => (string)a[EAbbrKey.FaxPhoneNumber]));
        }

        [Fact]
        public void User_WithFixedPasswordAndOUAccount_SkipsKnownUsers()
        {
            // At most ten users. Bob Kim is already a known user, so he must be skipped even
            // though the filter finds him.
            CLDAPImportController importer = Importer(mySlapd, EImportItem.USER, ELimit.LIMIT_YES);
            importer.Request.ImportLimitSetting.LimitMaxRowCount = 10;
            importer.Request.UserRequestItems.TrackOnWith = true;
            importer.Request.UserRequestItems.KeyList.Add("Bob Kim");
            new Ui()
                .On("FUserPasswordTrackSetting", f =>
                {
                    Ui.Get<CheckBox>(f, "chkPassword_Acs").Checked = true;
                    Ui.Get<RadioButton>(f, "rdoPasswordTextBox_Acs").Checked = true;
                    Ui.Get<TextBox>(f, "txtPassWord").Text = "1234";
                    Ui.Get<CheckBox>(f, "chkTrack_Acs").Checked = true;
                    Ui.Press(f, "btnNext_Acs");
                })
                .On("FSearchAbbrUser", f =>
                {
                    // With filter 2 set to condition 1 and "@", the three people with an e-mail
                    // address are listed, as the assertions show; dropping the known one leaves
                    // two.
                    Ui.Get<ComboBox>(f, "cmbFilterCondition02").SelectedIndex = 1;
                    Ui.Get<TextBox>(f, "txtFilterValue02").Text = "@";
                    Ui.Press(f, "btnSearch_Acs");
                    Ui.Press(f, "btnNext_Acs");
                })
                .On("FLDAPImportSelectRecord", SelectAllAndImport)
                .Run(importer.Execute);

            Assert.Equal(EStatus.OK, importer.Result.Status);
            Assert.Equal("127.0.0.1", importer.Result.ServerAddress);
            var users = importer.Result.DeviceData.UserCollection.Cast<Hashtable>().OrderBy(u => (string)u[EUserKey.UserName]).ToList();
            // Both are in ou=Sales, hence TrackName Sales; the password is the fixed 1234 typed on
            // the first screen.
            Assert.Equal(new[] { "Ann Lee", "Carol Ito" }, users.Select(u => (string)u[EUserKey.UserName]));
            Assert.All(users, u => Assert.Equal("1234", u[EUserKey.Password]));
            Assert.All(users, u => Assert.Equal("Sales", u[EUserKey.TrackName]));
            Assert.Equal("carol@example.com", users[1][EUserKey.Address]);
        }

        [Fact]
        public void Track_FromOU_PasswordSameAsName()
        {
            // Dev is already a known account, so of the two OUs only Sales is imported; with the
            // password taken from the track, the password equals the name.
            CLDAPImportController importer = Importer(mySlapd, EImportItem.TRACK, ELimit.LIMIT_YES);
            importer.Request.ImportLimitSetting.LimitMaxRowCount = 10;
            importer.Request.TrackRequestItems.KeyList.Add("Dev");
            new Ui()
                .On("FSearchTrack", f =>
                {
                    Ui.Get<CheckBox>(f, "chkPassword_Acs").Checked = true;
                    Ui.Get<RadioButton>(f, "rdoPasswordFromTrack_Acs").Checked = true;
                    Ui.Press(f, "btnSearch_Acs");
                })
                .On("FLDAPImportSelectRecord", SelectAllAndImport)
                .Run(importer.Execute);

            Assert.Equal(EStatus.OK, importer.Result.Status);
            Hashtable track = Assert.IsType<Hashtable>(Assert.Single(importer.Result.DeviceData.TrackCollection));
            Assert.Equal("Sales", track[ETrackKey.TrackName]);
            Assert.Equal("Sales", track[ETrackKey.TrackPassword]);
        }
    }
}
