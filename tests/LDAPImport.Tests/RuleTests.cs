/*
 * Checks the rules the import jobs depend on, using the same wizard forms and shared directory
 * server as JobTests. Covered are how the search filters combine, how the free-entry limits refuse
 * an oversized selection, which screen a user import skips, how account names from an attribute
 * are merged and checked against known ones, what Back rebuilds, and how quitting and bad server
 * input are handled. Tests that refuse something compare the full list of message texts seen
 * during the run, so an extra or missing dialog fails them. The server-setting test works in its
 * own registry key and removes it afterwards.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;
using Microsoft.Win32;
using Xunit;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed;

namespace LDAPImport.Tests
{
    /// <summary>The rules the jobs rest on: filter building, limits, duplicates, quitting.</summary>
    [Collection("slapd")]
    public class RuleTests
    {
        private readonly Slapd mySlapd;

        public RuleTests(Slapd slapd)
        {
            mySlapd = slapd;
        }

        /// <summary>
        /// Takes the first-column texts of lstData and sorts them, so the checks below do not
        /// depend on the order the server returns.
        /// </summary>
        private static List<string> names(Form f)
        {
            return Ui.Get<ListView>(f, "lstData").Items.Cast<ListViewItem>().Select(i => i.Text).OrderBy(n => n).ToList();
        }

        [Fact]
        public void AddressSearch_Filters_AndQuitting()
        {
            // E-mail is offered, so the e-mail search is used; the three searches run on one
            // screen, and each filter stays set for the next search.
            CLDAPImportController importer = JobTests.Importer(mySlapd, EImportItem.ABBR, ELimit.LIST_SELECT);
            importer.Request.ImportLimitSetting.ListStartRowCount = 5;
            importer.Request.AbbrRequestItems.SendModeOptions.Email = true;
            List<List<string>> found = new List<List<string>>();
            new Ui()
                .On("FImportLimitSetting", f => Ui.Press(f, "btnNext_Acs"))
                .On("FSearchAbbrUser", f =>
                {
                    // Every field empty: each entry with an e-mail address.
                    Ui.Press(f, "btnSearch_Acs");
                    found.Add(names(f));
                    // Filter 3 also matches the department attribute: "ou is Marketing" finds the
                    // people whose department is Marketing.
                    Ui.Get<ComboBox>(f, "cmbFilterCondition03").SelectedIndex = 2;
                    Ui.Get<TextBox>(f, "txtFilterValue03").Text = "Marketing";
                    Ui.Press(f, "btnSearch_Acs");
                    found.Add(names(f));
                    // "does not contain", together with the other filters.
                    Ui.Get<ComboBox>(f, "cmbFilterCondition01").SelectedIndex = 3;
                    Ui.Get<TextBox>(f, "txtFilterValue01").Text = "Lee";
                    Ui.Press(f, "btnSearch_Acs");
                    found.Add(names(f));
                    // Cancel asks for confirmation; answering Yes quits with status CANCEL and no
                    // DeviceData at all.
                    Ui.Press(f, "btnCancel");
                })
                .On("MessageBox", f => Ui.Click(f, "Yes"))
                .Run(importer.Execute);

            // With no filter the search lists the three people who have mail; the fourth has only
            // a fax number.
            Assert.Equal(new[] { "Ann Lee", "Bob Kim", "Carol Ito" }, found[0]);
            Assert.Equal(new[] { "Ann Lee", "Carol Ito" }, found[1]);
            // Filter 1 excludes names containing Lee while filter 3 still requires Marketing,
            // which leaves Carol Ito alone.
            Assert.Equal(new[] { "Carol Ito" }, found[2]);
            Assert.Equal(EStatus.CANCEL, importer.Result.Status);
            Assert.Null(importer.Result.DeviceData);
        }

        [Fact]
        public void Import_OverTheFreeEntries_IsRefusedUntilWithin()
        {
            // Address book, adding from the selected entry with one free entry there.
            CLDAPImportController abbr = JobTests.Importer(mySlapd, EImportItem.ABBR, ELimit.LIST_SELECT);
            // One free entry at the selected row. The limit screen is switched to that choice and
            // to fax, so the fax search lists three people, and importing all three is refused.
            abbr.Request.ImportLimitSetting.ListStartRowCount = 5;
            abbr.Request.ImportLimitSetting.ListSelectRowCount = 1;
            abbr.Request.AbbrRequestItems.SendModeOptions.Fax = true;
            Ui abbrUi = new Ui()
                .On("FImportLimitSetting", f =>
                {
                    Ui.Get<RadioButton>(f, "rdoFromSelectRowCount_Acs").Checked = true;
                    Ui.Get<RadioButton>(f, "rdoFax_Acs").Checked = true;
                    Ui.Press(f, "btnNext_Acs");
                })
                .On("FSearchAbbrUser", f => { Ui.Press(f, "btnSearch_Acs"); Ui.Press(f, "btnNext_Acs"); })
                .On("FLDAPImportSelectRecord", JobTests.SelectAllAndImport)
                .On("MessageBox", f => Ui.Click(f, "OK"))
                .On("FLDAPImportSelectRecord", f =>
                {
                    ListView list = Ui.Get<ListView>(f, "lstData");
                    // On the second showing, every row whose second column is not Dave Ono is
                    // picked and unselected, leaving the one entry that fits.
                    Ui.Pick(list, Enumerable.Range(0, list.Items.Count).Where(i => list.Items[i].SubItems[1].Text != "Dave Ono").ToArray());
                    Ui.Press(f, "btnUnSelect_Acs");
                    Ui.Press(f, "btnImport_Acs");
                });
            abbrUi.Run(abbr.Execute);

            // Only one refusal message: the second import, with one entry, is accepted and the
            // result's LimitListSelect is SELECT_ROW.
            Assert.Equal(new[] { "Select no more than 1 entries." }, abbrUi.Messages);
            Assert.Equal(EStatus.OK, abbr.Result.Status);
            Assert.Equal(ELimitListSelect.SELECT_ROW, abbr.Result.LimitListSelect);
            Hashtable entry = Assert.IsType<Hashtable>(Assert.Single(abbr.Result.DeviceData.AbbrCollection));
            Assert.Equal("Dave Ono", entry[EAbbrKey.AbbrName]);
            Assert.Equal("Fax", entry[EAbbrKey.SendMode]);
            Assert.Equal("0344445555", entry[EAbbrKey.FaxPhoneNumber]);

            // Department accounts, capped at the device's one free entry.
            CLDAPImportController track = JobTests.Importer(mySlapd, EImportItem.TRACK, ELimit.LIMIT_YES);
            // With a limit of one, the two OUs are listed, importing both is refused, and the
            // second attempt imports a single account.
            track.Request.ImportLimitSetting.LimitMaxRowCount = 1;
            Ui trackUi = new Ui()
                .On("FSearchTrack", f => Ui.Press(f, "btnSearch_Acs"))
                .On("FLDAPImportSelectRecord", JobTests.SelectAllAndImport)
                .On("MessageBox", f => Ui.Click(f, "OK"))
                .On("FLDAPImportSelectRecord", f =>
                {
                    // Unselecting row 0 leaves one of the two OU rows, within the limit of one.
                    Ui.Pick(Ui.Get<ListView>(f, "lstData"), 0);
                    Ui.Press(f, "btnUnSelect_Acs");
                    Ui.Press(f, "btnImport_Acs");
                });
            trackUi.Run(track.Execute);

            Assert.Equal(new[] { "Select no more than 1 entries." }, trackUi.Messages);
            Assert.Single(track.Result.DeviceData.TrackCollection);
        }

        [Fact]
        public void UserImport_ListSelectSkipsTheLimitScreen_AddsFromTheFirstFreeEntry()
        {
            // A user import shows no limit screen unless the limit is LIMIT_NO, so with LIST_SELECT
            // nobody chooses where to add: the first free entry (5 free there; 1 at the selection).
            CLDAPImportController importer = JobTests.Importer(mySlapd, EImportItem.USER, ELimit.LIST_SELECT);
            // With START_ROW and five free entries the three users with mail fit; the one free
            // entry at the selection would be too few for them.
            importer.Request.ImportLimitSetting.ListStartRowCount = 5;
            importer.Request.ImportLimitSetting.ListSelectRowCount = 1;
            importer.Request.UserRequestItems.AuthTypeServer = true;
            Ui ui = new Ui()
                .On("FSearchAbbrUser", f =>
                {
                    Ui.Get<ComboBox>(f, "cmbFilterCondition02").SelectedIndex = 1;
                    Ui.Get<TextBox>(f, "txtFilterValue02").Text = "@";
                    Ui.Press(f, "btnSearch_Acs");
                    Ui.Press(f, "btnNext_Acs");
                })
                .On("FLDAPImportSelectRecord", JobTests.SelectAllAndImport);
            ui.Run(importer.Execute);

            // No refusal message appears and all three users arrive, so the five-entry START_ROW
            // count is the one that applied.
            Assert.Empty(ui.Messages);
            Assert.Equal(EStatus.OK, importer.Result.Status);
            Assert.Equal(ELimitListSelect.START_ROW, importer.Result.LimitListSelect);
            Assert.Equal(3, importer.Result.DeviceData.UserCollection.Count);
        }

        [Fact]
        public void AccountsFromAttribute_DuplicatesMerged_KnownNamesNotImported()
        {
            CLDAPImportController importer = JobTests.Importer(mySlapd, EImportItem.TRACK, ELimit.LIMIT_YES);
            importer.Request.ImportLimitSetting.LimitMaxRowCount = 10;
            // Engineering is a known account, and the search is switched to take account names
            // from the department attribute instead of the OUs.
            importer.Request.TrackRequestItems.KeyList.Add("Engineering");
            List<string> listed = null;
            new Ui()
                .On("FSearchTrack", f =>
                {
                    Ui.Get<RadioButton>(f, "rdoTrackFromAttribute_Acs").Checked = true;
                    Ui.Press(f, "btnSearch_Acs");
                })
                .On("FLDAPImportSelectRecord", f =>
                {
                    // Each row becomes its status column, a colon and its name column, sorted; a
                    // known name shows Registered in the status column.
                    listed = Ui.Get<ListView>(f, "lstData").Items.Cast<ListViewItem>().Select(i => i.Text + ":" + i.SubItems[1].Text).OrderBy(n => n).ToList();
                    JobTests.SelectAllAndImport(f);
                })
                .Run(importer.Execute);

            // Two people in Marketing give one row; Engineering is already on the device.
            Assert.Equal(new[] { ":Marketing", "Registered:Engineering" }, listed);
            // Only the unregistered Marketing account is imported, and since the password box was
            // left unchecked it has no TrackPassword key.
            Hashtable account = Assert.IsType<Hashtable>(Assert.Single(importer.Result.DeviceData.TrackCollection));
            Assert.Equal("Marketing", account[ETrackKey.TrackName]);
            Assert.False(account.ContainsKey(ETrackKey.TrackPassword));
        }

        [Fact]
        public void Wizard_Back_RebuildsTheSearchScreenWithItsResults()
        {
            // The search for Ann finds one entry. Back from the selection screen must rebuild the
            // search screen with that result, certificate data included, so Next works without
            // searching again.
            CLDAPImportController importer = JobTests.Importer(mySlapd, EImportItem.ABBR, ELimit.LIST_SELECT);
            importer.Request.ImportLimitSetting.ListStartRowCount = 5;
            importer.Request.AbbrRequestItems.SendModeOptions.Email = true;
            List<string> restored = null;
            new Ui()
                .On("FImportLimitSetting", f => Ui.Press(f, "btnNext_Acs"))
                .On("FSearchAbbrUser", f => { Ui.Get<TextBox>(f, "txtFilterValue01").Text = "Ann"; Ui.Press(f, "btnSearch_Acs"); Ui.Press(f, "btnNext_Acs"); })
                .On("FLDAPImportSelectRecord", f => Ui.Press(f, "btnBack_Acs"))
                .On("FSearchAbbrUser", f => { restored = names(f); Ui.Press(f, "btnNext_Acs"); })
                .On("FLDAPImportSelectRecord", JobTests.SelectAllAndImport)
                .Run(importer.Execute);

            // The rebuilt screen shows the earlier results, certificates included.
            Assert.Equal(new[] { "Ann Lee" }, restored);
            Hashtable abbr = Assert.IsType<Hashtable>(Assert.Single(importer.Result.DeviceData.AbbrCollection));
            Assert.Equal("ann@example.com", abbr[EAbbrKey.EmailToInfo]);
            Assert.Equal(Slapd.AnnCertificate, (byte[])abbr[EAbbrKey.CertData]);
        }

        [Fact]
        public void TrackSearch_AltF4_AsksOnceAndQuits()
        {
            CLDAPImportController importer = JobTests.Importer(mySlapd, EImportItem.TRACK, ELimit.LIMIT_YES);
            importer.Request.ImportLimitSetting.LimitMaxRowCount = 10;
            // Alt+F4 is raised by calling the form's protected Control.OnKeyDown through
            // reflection; the MessageBox handler answers Yes to the quit question.
            Ui ui = new Ui()
                .On("FSearchTrack", f => typeof(Control).GetMethod("OnKeyDown", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic)
                    .Invoke(f, new object[] { new KeyEventArgs(Keys.Alt | Keys.F4) }))
                .On("MessageBox", f => Ui.Click(f, "Yes"));
            ui.Run(importer.Execute);

            // Yes to the one question closes the screen; closing does not ask again.
            Assert.Single(ui.Messages);
            Assert.Equal(EStatus.CANCEL, importer.Result.Status);
        }

        [Fact]
        public void ServerSetting_BadInputIsRefused_NothingSaved()
        {
            // Three bad inputs are tried in turn on one new-server form: a timeout of 121, a
            // full-width digit and mismatched passwords. Each is refused with its own message,
            // then the form is cancelled.
            string path = @"SOFTWARE\DRADEVIO.Tests\" + Guid.NewGuid().ToString("N");
            try
            {
                Ui ui = new Ui()
                    .On("FServerList", f => Ui.Press(f, "btnNew_AcsD"))
                    .On("FServerSetting", f =>
                    {
                        Ui.Get<TextBox>(f, "txtDirName").Text = "Example";
                        Ui.Get<TextBox>(f, "txtServerName").Text = "127.0.0.1";
                        // 121 is refused as out of range, while 120 passes further down, where the
                        // refusal is about the passwords instead.
                        Ui.Get<TextBox>(f, "txtTimeout").Text = "121";
                        Ui.Press(f, "btnOK");
                    })
                    .On("MessageBox", f => Ui.Click(f, "OK"))
                    .On("FServerSetting", f =>
                    {
                        // A full-width digit, as an IME types it, is not a number here.
                        Ui.Get<TextBox>(f, "txtTimeout").Text = "\uFF15";
                        Ui.Press(f, "btnOK");
                    })
                    .On("MessageBox", f => Ui.Click(f, "OK"))
                    .On("FServerSetting", f =>
                    {
                        Ui.Get<TextBox>(f, "txtTimeout").Text = "120";
                        Ui.Get<RadioButton>(f, "optAuthenticationTypeSimple_Acs").Checked = true;
                        Ui.Get<TextBox>(f, "txtPassword").Text = "a";
                        Ui.Get<TextBox>(f, "txtConfirmPassword").Text = "b";
                        Ui.Press(f, "btnOK");
                    })
                    .On("MessageBox", f => Ui.Click(f, "OK"))
                    .On("FServerSetting", f => Ui.Press(f, "btnCancel"))
                    .On("FServerList", f => Ui.Press(f, "btnOK_Acs"));
                ui.Run(() => new CLDAPImportServerSettingController(null, "LDAP", "", ERegistryHKEYPlace.CURRENT_USER, path).Execute());

                Assert.Equal(new[] { "The value is out of range.", "Enter a number.", "The passwords do not match." }, ui.Messages);
                // Nothing was saved: cancelling the refused form and closing the list with OK
                // leaves the new key without any server.
                Assert.Equal(0, new CProviderDataController(DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER, path).ProviderDataCollection.Count);
            }
            finally
            {
                // Runs even when an assertion fails; the parent key is removed only once no other
                // test path remains under it.
                Registry.CurrentUser.DeleteSubKeyTree(path, false);
                Slapd.DeleteIfEmpty(@"SOFTWARE\DRADEVIO.Tests");
            }
        }
    }
}
