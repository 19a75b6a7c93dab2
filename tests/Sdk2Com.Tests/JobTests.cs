/*
 * Runs the device job classes end to end against devices kept as folders under a DeviceFolder, one
 * subfolder per device address, each holding a device.xml settings file. Every test builds jobs
 * through Prepare, calls Execute, and checks Result, LastErrorApi and the data left on
 * TargetDevice. Write is the shared write path: a destination confirm job reads the target's
 * state, then a bulk-copy write job gets that target, the source data and every entry flagged for
 * update. Reads go back through CGetAuthentication, CGetAddress or CBulkCopyLoad, so most tests
 * check a full round trip. The Major, Minor and option settings in device.xml choose the protocol
 * path the jobs take, and some tests change them between jobs. The class sits in the xunit
 * "device" collection, so its tests do not run in parallel with other tests in that collection.
 */
using System;
using System.ComponentModel;
using System.Linq;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Sequence;
using Xunit;

namespace Sdk2Com.Tests
{
    /// <summary>The device jobs as the host runs them: set up the job, Execute, read Result and the device data.</summary>
    [Collection("device")]
    public class JobTests
    {
        /// <summary>
        /// Gives a job the connection settings every test uses and returns the same job, so
        /// construction and setup fit in one expression. The one address goes to both the job and
        /// its TargetDevice, the app options are fresh defaults, and the address defaults to the
        /// first device.
        /// </summary>
        private static T Prepare<T>(T job, string address = "127.0.0.1") where T : CAbstractMfpAccess
        {
            job.HostAddress = address;
            // The configuration-file test hashes and masks its file with this same password
            // string, so the two must change together.
            job.AdminPassword = "12345678";
            job.TargetDevice.HostAddress = address;
            job.AppOption = new CAppOption();
            return job;
        }

        /// <summary>A device whose settings file names these settings (the others are a new device's).</summary>
        private static void MakeDevice(string folder, string address, string settings)
        {
            // CreateDirectory does nothing when the folder exists, but WriteAllText replaces the
            // whole settings file, so a second call drops every setting named by the first. The
            // settings text goes into the XML unescaped, so it must be well-formed child elements.
            System.IO.Directory.CreateDirectory(System.IO.Path.Combine(folder, address));
            System.IO.File.WriteAllText(System.IO.Path.Combine(folder, address, "device.xml"), "<Device>" + settings + "</Device>");
        }

        /// <summary>Changes one setting in a device's settings file.</summary>
        private static void SetDeviceSetting(string folder, string address, string name, string value)
        {
            string file = System.IO.Path.Combine(folder, address, "device.xml");
            var settings = new System.Xml.XmlDocument();
            settings.Load(file);
            // The indexer returns the first child element with this name, or null when none
            // exists, so the setting must already be in the file or this line throws.
            settings.DocumentElement[name].InnerText = value;
            settings.Save(file);
        }

        /// <summary>Writes data to a device as the host does after a load: the target's current state confirmed, every entry marked for writing.</summary>
        private static void Write(string logFolder, string address, CDevice source)
        {
            // Passed by ref because the constructor takes it that way; nothing here reads it after
            // the call.
            var info = new CDeviceManagementInfo();
            // The confirm runs first because the write below reuses its TargetDevice, so the write
            // starts from the state the confirm read from the target rather than from a fresh
            // device object.
            var confirm = Prepare(new CBulkCopyDestinationConfirm(logFolder, true, true, CDevice.VLANCase.BulkCopy, ref info), address);
            confirm.Execute();
            Assert.True(confirm.Result, confirm.LastErrorApi);
            var write = Prepare(new CBulkCopyWrite(source, logFolder, true, true, false, false, CDevice.VLANCase.kCaseSave), address);
            write.TargetDevice = confirm.TargetDevice;
            // The target's data is swapped for the source's, so what gets written is the source's
            // entries on top of the confirmed target.
            write.TargetDevice.DeviceData = source.DeviceDataB02;
            // These loops change the caller's source object: every user, track, entry, group and
            // program key leaves this method flagged Update.
            foreach (CUserInfo u in source.DeviceDataB02.Authentication.UserCollection) u.EditFlag = CEnumDefine.EEditFlag.Update;
            foreach (CTrackInfo t in source.DeviceDataB02.Authentication.TrackCollection) t.EditFlag = CEnumDefine.EEditFlag.Update;
            foreach (CAbbr a in source.DeviceDataB02.Address.AbbrCollection) a.EditFlag = CEnumDefine.EEditFlag.Update;
            foreach (CGroupAbbr g in source.DeviceDataB02.Address.GroupAbbrCollection) g.EditFlag = CEnumDefine.EEditFlag.Update;
            foreach (CProgramKey k in source.DeviceDataB02.Address.ProgramKeyCollection) k.EditFlag = CEnumDefine.EEditFlag.Update;
            write.Execute();
            Assert.True(write.Result, write.LastErrorApi);
        }

        /// <summary>The sample users, tracks and addresses written to the device.</summary>
        private static void WriteSamples(string logFolder, string address, int count)
        {
            // Sample i is numbered i + 1, so count 2 gives users user_0001 and user_0002, tracks
            // tr1_0001 and tr1_0002 and entries Mail_0001 and Mail_0002, the values the tests
            // assert. Count 0 writes only the authentication setting.
            var source = new CDevice();
            source.DeviceDataB02.Authentication.AuthSetting = CMakeSampleAuthentication.GetAuthSetting();
            for (int i = 0; i < count; i++)
            {
                source.DeviceDataB02.Authentication.UserCollection.Add(CMakeSampleAuthentication.GetUserInfo(i));
                source.DeviceDataB02.Authentication.TrackCollection.Add(CMakeSampleAuthentication.GetTrackInfo(i));
                source.DeviceDataB02.Address.AbbrCollection.Add(CMakeSampleAbbr.GetAbbr(i));
            }
            Write(logFolder, address, source);
        }

        [Fact]
        public void TheAuthenticationReadFindsTheUsersTracksAndSettingsWritten()
        {
            using (var dev = new DeviceFolder())
            {
                // A second bulk write to a device that holds the sample authentication setting.
                WriteSamples(dev.Path_, "127.0.0.1", 1);
                // The second write carries sample 1 again plus sample 2; the read expects exactly
                // two users and two tracks, so a rewritten entry must replace the one with the
                // same number instead of being added again.
                WriteSamples(dev.Path_, "127.0.0.1", 2);

                var read = Prepare(new CGetAuthentication(dev.Path_, CDevice.VLANCase.BulkMaintenance));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                var auth = read.TargetDevice.DeviceDataB02.Authentication;
                // The authentication mode written by the samples must survive the second write.
                Assert.Equal("Device", auth.AuthSetting.AuthMode.AuthType);
                // Number and name are joined into one string per user, so both the order and the
                // numbering of the collection are checked at once.
                Assert.Equal(new[] { "1 user_0001", "2 user_0002" }, auth.UserCollection.Cast<CUserInfo>().Select(u => u.AuthUserSetting.AuthNo + " " + u.AuthUserSetting.UserName).ToArray());
                Assert.Equal(new[] { "1 tr1_0001", "2 tr1_0002" }, auth.TrackCollection.Cast<CTrackInfo>().Select(t => t.TrackSetting.TrackID + " " + t.TrackSetting.TrackName).ToArray());
            }
        }

        [Theory]
        [InlineData(true, 9, 6, 9)]   // a target with a hard disk takes the packages (asynchronous write, reported through callbacks)
        [InlineData(false, 9, 6, 9)]  // a target without one takes the entries one by one
        [InlineData(true, 0, 6, 0)]   // a source and a target below OpenAPI 6.1
        [InlineData(true, 9, 51, 1)]  // an OpenAPI 51.1 target takes the authentication setting and entries as packages
        public void BulkCopyBringsTheSourcesUsersTracksAndAddressesToTheTarget(bool targetHasHdd, int sourceMinor, int targetMajor, int targetMinor)
        {
            using (var dev = new DeviceFolder())
            {
                // The source's settings file is written before the samples, so the samples are
                // written under the source version under test; only Minor is named, and Major
                // keeps a new device's value.
                MakeDevice(dev.Path_, "127.0.0.1", "<Minor>" + sourceMinor + "</Minor>");
                WriteSamples(dev.Path_, "127.0.0.1", 2);
                // The second device is the target; its hard disk option and version choose how the
                // write below reaches it, as the InlineData rows describe.
                MakeDevice(dev.Path_, "127.0.0.2", "<Option.HddInstalled>" + (targetHasHdd ? "true" : "false") + "</Option.HddInstalled><Major>" + targetMajor + "</Major><Minor>" + targetMinor + "</Minor>");

                // A null task makes the load read the first device, which Prepare addresses by
                // default.
                var load = Prepare(new CBulkCopyLoad(null, dev.Path_, true, true, false, false));
                load.Execute();
                Assert.True(load.Result, load.LastErrorApi);
                Write(dev.Path_, "127.0.0.2", load.TargetDevice);

                var auth = Prepare(new CGetAuthentication(dev.Path_, CDevice.VLANCase.BulkMaintenance), "127.0.0.2");
                auth.Execute();
                var address = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.None), "127.0.0.2");
                address.Execute();
                // Both reads are checked together; if either fails, the message joins both error
                // texts.
                Assert.True(auth.Result && address.Result, auth.LastErrorApi + address.LastErrorApi);
                var target = auth.TargetDevice.DeviceDataB02.Authentication;
                // Each user's mail address must arrive with the user, not just the name.
                Assert.Equal(new[] { "user_0001 To_0001@abc.com", "user_0002 To_0002@abc.com" }, target.UserCollection.Cast<CUserInfo>().Select(u => u.AuthUserSetting.UserName + " " + u.AuthUserSetting.Address).ToArray());
                Assert.Equal(new[] { "tr1_0001", "tr1_0002" }, target.TrackCollection.Cast<CTrackInfo>().Select(t => t.TrackSetting.TrackName).ToArray());
                // The entries are read by a separate address job, since the authentication read
                // carries only users and tracks.
                Assert.Equal(new[] { "Mail_0001 To_0001@abc.com", "Mail_0002 To_0002@abc.com" }, address.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast<CAbbr>().Select(a => a.Name + " " + a.SendConfiguration.AddressInfo.EmailMode.ToInfo).ToArray());
            }
        }

        /// <summary>Bulk copy from the first device to the second, and what a bulk-copy load of the second reads.</summary>
        private static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData BulkCopy(string folder)
        {
            // Three jobs in order: load the first device, write the result to the second, then
            // load the second with a fresh bulk-copy load and return its data.
            var load = Prepare(new CBulkCopyLoad(null, folder, true, true, false, false));
            load.Execute();
            Assert.True(load.Result, load.LastErrorApi);
            Write(folder, "127.0.0.2", load.TargetDevice);
            var read = Prepare(new CBulkCopyLoad(null, folder, true, true, false, false), "127.0.0.2");
            read.Execute();
            Assert.True(read.Result, read.LastErrorApi);
            return read.TargetDevice.DeviceDataB02;
        }

        [Fact]
        public void AProgramKeyFromAnOpenApi51_1SourceReachesA6_9Target()
        {
            using (var dev = new DeviceFolder())
            {
                // Only the source is given version 51.1; no MakeDevice call names the second
                // device's settings, so it keeps a new device's values.
                MakeDevice(dev.Path_, "127.0.0.1", "<Major>51</Major><Minor>1</Minor>");
                var source = new CDevice();
                // Sample 0 gives program key 1, the number the assertion expects.
                source.DeviceDataB02.Address.ProgramKeyCollection.Add(CMakeSampleAbbr.GetProgramKey(0));
                Write(dev.Path_, "127.0.0.1", source);

                // Single throws unless exactly one program key arrives, so the copy must neither
                // drop nor duplicate it.
                var key = BulkCopy(dev.Path_).Address.ProgramKeyCollection.Cast<CProgramKey>().Single();
                Assert.Equal("1 Mail_0001 To_0001@abc.com", key.KeyNo + " " + key.Name + " " + key.SendConfiguration.AddressInfo.EmailMode.ToInfo);
            }
        }

        [Theory]
        [InlineData(true)]
        [InlineData(false)]  // written one group at a time
        public void GroupsWrittenToA6_9DeviceAreLoadedFromItWithTheirEntries(bool hasHdd)
        {
            using (var dev = new DeviceFolder())
            {
                // The hard disk option is set before the write, so it picks how the groups are
                // written, one group at a time when it is false.
                MakeDevice(dev.Path_, "127.0.0.1", "<Option.HddInstalled>" + (hasHdd ? "true" : "false") + "</Option.HddInstalled>");
                // entry 3 a fax entry; group 2 holds it, group 4 only e-mail entries
                var source = new CDevice();
                // Entries 1 to 3 are samples 0 to 2; index 2 below is entry 3.
                for (int i = 0; i < 3; i++) source.DeviceDataB02.Address.AbbrCollection.Add(CMakeSampleAbbr.GetAbbr(i));
                source.DeviceDataB02.Address.AbbrCollection[2].SendConfiguration.AddressInfo.SendMode = "Fax";
                source.DeviceDataB02.Address.AbbrCollection[2].SendConfiguration.AddressInfo.FaxMode.PhoneNumber = "0311112222";
                // Each string reads "group entry entry": "2 1 3" makes group 2 holding entries 1
                // and 3, and "4 1 2" makes group 4 holding entries 1 and 2.
                foreach (var no in new[] { "2 1 3", "4 1 2" }.Select(t => t.Split(' ')))
                {
                    // Sample group 0 is only a template: its number and member list are replaced,
                    // and its send group is not set here.
                    var g = CMakeSampleAbbr.GetGroupAbbr(0);
                    g.GroupAbbrNo = no[0];
                    g.AbbrNoList.Clear();
                    g.AbbrNoList.Add(no[1]);
                    g.AbbrNoList.Add(no[2]);
                    source.DeviceDataB02.Address.GroupAbbrCollection.Add(g);
                }
                Write(dev.Path_, "127.0.0.1", source);

                var groups = BulkCopy(dev.Path_).Address.GroupAbbrCollection.Cast<CGroupAbbr>();
                // The expected send group follows from the members: group 2 holds the fax entry 3
                // and comes back as Fax, group 4 holds only e-mail entries and comes back as Scan.
                // OrderBy is applied because the order of the loaded groups is not relied on.
                Assert.Equal(new[] { "2 Fax 1,3", "4 Scan 1,2" }, groups.Select(g => g.GroupAbbrNo + " " + g.SendGroup + " " + string.Join(",", g.AbbrNoList.Cast<object>())).OrderBy(t => t));
            }
        }

        [Theory]
        [InlineData(6, 9)]
        [InlineData(51, 1)]  // read and written as package data
        public void WrittenDateTimeAndTimeZoneAreReadBackFromTheDeviceClock(int major, int minor)
        {
            using (var dev = new DeviceFolder())
            {
                MakeDevice(dev.Path_, "127.0.0.1", "<Major>" + major + "</Major><Minor>" + minor + "</Minor>");
                // A manual setting with a fixed date and time and an explicit GMT offset, so the
                // read can only return these values if the write reached the device clock.
                var op = new CDateTimeSettingOperation();
                op.Operation = CDateTimeSettingOperation.DateTimeSettingOperationEnum.Manual;
                op.DateTimeforManual = new DateTime(2031, 5, 6, 7, 8, 0);
                // The offset is only meant to be applied when this flag is set; "+09:00" should
                // read back as direction Plus and hour 9.
                op.chekedGmt = true;
                op.DateTimeGmt = "+09:00";
                var write = Prepare(new CWriteDateTimeSetting(op, new BackgroundWorker(), dev.Path_));
                write.Execute();
                Assert.True(write.Result, write.LastErrorApi);

                var read = Prepare(new CGetDateTimeSetting(new BackgroundWorker(), dev.Path_));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                var c = read.TargetDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime;
                // The parts are compared as strings without leading zeros, so month 5 must read as
                // "5", not "05". The time of day is not checked.
                Assert.Equal(new[] { "2031", "5", "6", "Plus", "9" }, new[] { c.Year, c.Month, c.Day, c.TimeZone2.GmtDirection, c.TimeZone2.Hour });
            }
        }

        [Fact]
        public void ADateTimeReadThatFindsTheDeviceLockedLogsOutAndCompletesOnce()
        {
            using (var dev = new DeviceFolder())
            {
                MakeDevice(dev.Path_, "127.0.0.1", "<Major>51</Major><Minor>1</Minor>");
                // This job only holds the lock: it logs in and enters the device lock, and the
                // test never releases them, so the device stays locked for the read.
                var holder = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.FIXED));
                // The four steps must run in this order; && stops at the first false, so a failed
                // step fails the assertion without the later steps running.
                Assert.True(holder.GetOpenApiVersionByHttp() && holder.InitAppReq() && holder.Login() && holder.EnterDeviceLock());

                var read = Prepare(new CGetDateTimeSetting(new BackgroundWorker(), dev.Path_));
                int completions = 0;
                // Counts completion events so the test can check the event fires exactly once on
                // the failed read.
                read.OnRunWorkerCompleted += (sender, e) => completions++;
                read.Execute();

                Assert.False(read.Result);
                // The read must fail with the error text of the lock, not another error.
                Assert.Equal("DeviceLock", read.LastErrorApi);
                Assert.Equal(1, completions);
                var settings = new System.Xml.XmlDocument();
                settings.Load(System.IO.Path.Combine(dev.Path_, "127.0.0.1", "device.xml"));
                // The AuthKey text, split on spaces, must hold a single item: the read logs out
                // again, and only the holder's session remains.
                Assert.Single(settings.DocumentElement["AuthKey"].InnerText.Split(' '));
            }
        }

        /// <summary>
        /// Builds an entry from sample no - 1, so Entry(1, "Alpha", "Append") is sample 0 renamed
        /// Alpha and flagged Append. Enum.Parse throws ArgumentException on a flag name the enum
        /// lacks.
        /// </summary>
        private static CAbbr Entry(int no, string name, string flag)
        {
            var a = CMakeSampleAbbr.GetAbbr(no - 1);
            a.Name = name;
            a.EditFlag = (CEnumDefine.EEditFlag)Enum.Parse(typeof(CEnumDefine.EEditFlag), flag);
            return a;
        }

        [Theory]
        [InlineData(6, 9)]
        [InlineData(51, 1)]  // the entries go as package data
        public void MaintenanceAddsUpdatesAndDeletesEntriesThatTheAddressReadFinds(int major, int minor)
        {
            using (var dev = new DeviceFolder())
            {
                MakeDevice(dev.Path_, "127.0.0.1", "<Major>" + major + "</Major><Minor>" + minor + "</Minor>");
                // Maintenance jobs take their entries on the job's own TargetDevice.DeviceData
                // before Execute; each job sends only the entries added to it.
                var add = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                add.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(1, "Alpha", "Append"));
                add.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(2, "Beta", "Append"));
                add.Execute();
                Assert.True(add.Result, add.LastErrorApi);

                var change = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                change.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(1, "Alpha2", "Update"));
                // Update renames entry 1 and Delete removes entry 2 in one job.
                change.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(2, "Beta", "Delete"));
                change.Execute();
                Assert.True(change.Result, change.LastErrorApi);

                var read = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.None));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                var names = read.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast<CAbbr>().Select(a => a.AbbrNo + " " + a.Name + " " + a.SendConfiguration.AddressInfo.EmailMode.ToInfo).ToArray();
                // Only entry 1 must remain, with its new name and the mail address it was first
                // written with.
                Assert.Equal(new[] { "1 Alpha2 To_0001@abc.com" }, names);
            }
        }

        [Fact]
        public void MaintenanceGivesANewEntryTheLowestFreeNumberOnAnOpenApi51_1Device()
        {
            using (var dev = new DeviceFolder())
            {
                MakeDevice(dev.Path_, "127.0.0.1", "<Major>51</Major><Minor>1</Minor>");
                var add = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                foreach (string name in new[] { "Alpha", "Beta", "Gamma", "Delta" })
                {
                    // The number passed grows with the collection, so the four entries are built
                    // from samples 0 to 3 and numbered 1 to 4.
                    add.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(add.TargetDevice.DeviceData.Address.AbbrCollection.Count + 1, name, "Append"));
                }
                add.Execute();
                Assert.True(add.Result, add.LastErrorApi);

                var delete = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                delete.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(1, "Alpha", "Delete"));
                delete.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(2, "Beta", "Delete"));
                delete.Execute();
                Assert.True(delete.Result, delete.LastErrorApi);

                // The device holds entries 3 and 4: the new entry takes number 1.
                var append = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                // The entry is built from the fifth sample, yet the read below expects it under
                // number 1, the lowest number left free by the deletes.
                append.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(5, "Epsilon", "Append"));
                append.Execute();
                Assert.True(append.Result, append.LastErrorApi);

                var read = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.None));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                // Numbers are sorted as integers, so "10" would sort after "4" rather than before
                // it.
                var names = read.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast<CAbbr>().OrderBy(a => int.Parse(a.AbbrNo)).Select(a => a.AbbrNo + " " + a.Name).ToArray();
                Assert.Equal(new[] { "1 Epsilon", "3 Gamma", "4 Delta" }, names);
            }
        }

        [Fact]
        public void MaintenanceThatTheDeviceRefusesIsReportedAsFailed()
        {
            using (var dev = new DeviceFolder())
            {
                // A device with room for one entry refuses the second.
                MakeDevice(dev.Path_, "127.0.0.1", "<AbbrMax>1</AbbrMax>");
                var add = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                add.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(1, "Alpha", "Append"));
                add.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(2, "Beta", "Append"));
                add.Execute();
                // Only the failure and a non-empty error text are checked; whether the first entry
                // was stored is not.
                Assert.False(add.Result);
                Assert.False(string.IsNullOrEmpty(add.LastErrorApi));
            }
        }

        [Fact]
        public void VlanProbeTellsAModelWithVlanFromOneWithout()
        {
            using (var dev = new DeviceFolder())
            {
                // The first probe runs on the device's default settings and must report no VLAN.
                var without = Prepare(new CDeviceVLANSupportConfirm(dev.Path_));
                without.Execute();
                Assert.True(without.Result, without.LastErrorApi);
                Assert.False(without.TargetDevice.IsVLANEnable);

                // The device's settings file names what the model supports.
                string file = System.IO.Path.Combine(dev.Path_, "127.0.0.1", "device.xml");
                var settings = new System.Xml.XmlDocument();
                settings.Load(file);
                // Both elements must already be in the file, since the indexer returns null for a
                // missing one; both are set true.
                settings.DocumentElement["VLANEnable"].InnerText = "true";
                settings.DocumentElement["VLANSupport"].InnerText = "true";
                settings.Save(file);

                var with = Prepare(new CDeviceVLANSupportConfirm(dev.Path_));
                with.Execute();
                Assert.True(with.Result, with.LastErrorApi);
                Assert.True(with.TargetDevice.IsVLANEnable);
            }
        }

        [Fact]
        public void AColourTargetKeepsAUsersColourPrintLimitAndAMonochromeTargetLiftsIt()
        {
            using (var dev = new DeviceFolder())
            {
                // Devices below OpenAPI 5.0, whose user read takes the colour print flag from the device's answer.
                MakeDevice(dev.Path_, "127.0.0.1", "<Major>4</Major><Minor>5</Minor>");
                // The second device differs from the first only in its monochrome colour space.
                MakeDevice(dev.Path_, "127.0.0.3", "<Major>4</Major><Minor>5</Minor><Sensor.ColorSpace>Monochrome</Sensor.ColorSpace>");
                foreach (var target in new[] { "127.0.0.1", "127.0.0.3" })
                {
                    var source = new CDevice();
                    source.DeviceDataB02.Authentication.AuthSetting = CMakeSampleAuthentication.GetAuthSetting();
                    var user = CMakeSampleAuthentication.GetUserInfo(0);
                    // The same user, with colour print switched off, is written to each device in
                    // turn.
                    user.AuthUserSetting.ColorPrint.IsPrint = false;
                    source.DeviceDataB02.Authentication.UserCollection.Add(user);
                    Write(dev.Path_, target, source);
                    // The colour device keeps "colour print off", the monochrome one has no colour to limit.
                    var read = Prepare(new CGetAuthentication(dev.Path_, CDevice.VLANCase.BulkMaintenance), target);
                    read.Execute();
                    Assert.True(read.Result, read.LastErrorApi);
                    // The expected value is true only for the monochrome device: the colour device
                    // keeps colour print off, the monochrome one reports it on.
                    Assert.Equal(target == "127.0.0.3", read.TargetDevice.DeviceDataB02.Authentication.UserCollection[0].AuthUserSetting.ColorPrint.IsPrint);
                }
            }
        }

        [Fact]
        public void AnOpenApi51_1DeviceIsReadFromThePackagesItBuildsFromItsData()
        {
            using (var dev = new DeviceFolder())
            {
                // The samples are written under the default version, then the device is switched
                // to 51.1, so the reads take the package path over data stored by the other path.
                WriteSamples(dev.Path_, "127.0.0.1", 2);
                SetDeviceSetting(dev.Path_, "127.0.0.1", "Major", "51");
                SetDeviceSetting(dev.Path_, "127.0.0.1", "Minor", "1");

                var address = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.None));
                address.Execute();
                var auth = Prepare(new CGetAuthentication(dev.Path_, CDevice.VLANCase.BulkMaintenance));
                auth.Execute();
                Assert.True(address.Result && auth.Result, address.LastErrorApi + auth.LastErrorApi);
                Assert.Equal(new[] { "1 Mail_0001", "2 Mail_0002" }, address.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast<CAbbr>().Select(a => a.AbbrNo + " " + a.Name).ToArray());
                Assert.Equal(new[] { "user_0001", "user_0002" }, auth.TargetDevice.DeviceDataB02.Authentication.UserCollection.Cast<CUserInfo>().Select(u => u.AuthUserSetting.UserName).ToArray());

                // A bulk write finds the target in the mode it requires, and a maintenance's lock ends with its login.
                WriteSamples(dev.Path_, "127.0.0.1", 1);
                var maintain = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                maintain.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(3, "Gamma", "Append"));
                maintain.Execute();
                var again = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.None));
                again.Execute();
                // Only the maintenance and the last read are asserted; a failing WriteSamples
                // already fails inside Write.
                Assert.True(maintain.Result && again.Result, maintain.LastErrorApi + again.LastErrorApi);
            }
        }

        /// <summary>Users written with the bulk-copy writer, each changed as given, on a device then switched to OpenAPI 51.1.</summary>
        private static void MakeOpenApi51_1DeviceWithUsers(string folder, params Action<CUserInfo>[] users)
        {
            // One user per action: sample i is changed by action i before it is added. With no
            // actions only the authentication setting is written.
            var source = new CDevice();
            source.DeviceDataB02.Authentication.AuthSetting = CMakeSampleAuthentication.GetAuthSetting();
            for (int i = 0; i < users.Length; i++)
            {
                var user = CMakeSampleAuthentication.GetUserInfo(i);
                users[i](user);
                source.DeviceDataB02.Authentication.UserCollection.Add(user);
            }
            Write(folder, "127.0.0.1", source);
            // The version is switched only after the write, so the users are stored under the
            // default version and read under 51.1.
            SetDeviceSetting(folder, "127.0.0.1", "Major", "51");
            SetDeviceSetting(folder, "127.0.0.1", "Minor", "1");
        }

        [Fact]
        public void AnOpenApi51_1DevicesUsersAreReadWithTheColourPrintTheDeviceHolds()
        {
            using (var dev = new DeviceFolder())
            {
                // Two users, the first with colour print on and the second off; the read must keep
                // both values and their order.
                MakeOpenApi51_1DeviceWithUsers(dev.Path_, u => u.AuthUserSetting.ColorPrint.IsPrint = true, u => u.AuthUserSetting.ColorPrint.IsPrint = false);

                var read = Prepare(new CGetAuthentication(dev.Path_, CDevice.VLANCase.BulkMaintenance));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                Assert.Equal(new[] { true, false }, read.TargetDevice.DeviceDataB02.Authentication.UserCollection.Cast<CUserInfo>().Select(u => u.AuthUserSetting.ColorPrint.IsPrint));
            }
        }

        [Fact]
        public void AUsersColourLimitOnAnOpenApi51_1DeviceReachesA6_9TargetOfABulkCopy()
        {
            using (var dev = new DeviceFolder())
            {
                // One user with a colour limit of 250 switched on, stored on the 51.1 device and
                // then bulk-copied to the second device.
                MakeOpenApi51_1DeviceWithUsers(dev.Path_, u => { u.AuthUserSetting.ColorPrint.IsLimitOn = true; u.AuthUserSetting.ColorPrint.Limit = "250"; });

                var load = Prepare(new CBulkCopyLoad(null, dev.Path_, true, true, false, false));
                load.Execute();
                Assert.True(load.Result, load.LastErrorApi);
                Write(dev.Path_, "127.0.0.2", load.TargetDevice);

                var read = Prepare(new CGetAuthentication(dev.Path_, CDevice.VLANCase.BulkMaintenance), "127.0.0.2");
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                var colour = read.TargetDevice.DeviceDataB02.Authentication.UserCollection[0].AuthUserSetting.ColorPrint;
                // IsLimitOn prints as "True" through bool.ToString, so the limit flag and value
                // are checked in one string.
                Assert.Equal("True 250", colour.IsLimitOn + " " + colour.Limit);
            }
        }

        [Fact]
        public void TheConfigurationFileSentIsReadBackWithTheCardSettingsItHolds()
        {
            using (var dev = new DeviceFolder())
            {
                MakeDevice(dev.Path_, "127.0.0.1", "<Auth.DeviceAuthMethod>CardAuth</Auth.DeviceAuthMethod>");
                // A card reader's configuration file, made with the device's admin password: a header naming the
                // reader program, then one attribute block (mode 16, 15 bytes) for each KEY=VALUE card setting.
                byte[] password = System.Text.Encoding.UTF8.GetBytes("12345678");
                byte[] data = new byte[19].Concat(new byte[] { 30 }).Concat(System.Text.Encoding.ASCII.GetBytes("CardReader")).Concat(new byte[8]).Concat(new byte[] { 2, 0, 0, 0 })
                    .Concat(new[] { "IDLENGTH=26", "AREA=12" }.SelectMany(kv => new byte[] { 16 }.Concat(System.Text.Encoding.ASCII.GetBytes(kv.PadRight(15, '\0'))))).ToArray();
                byte[] file;
                using (var sha = System.Security.Cryptography.SHA256.Create())
                {
                    // The file is the ASCII tag MFPCONF1, then the 32-byte SHA-256 hash of the
                    // password, then the data with byte i XORed with password byte i % 8; for
                    // example data byte 10 is masked with password byte 2.
                    file = System.Text.Encoding.ASCII.GetBytes("MFPCONF1").Concat(sha.ComputeHash(password)).Concat(data.Select((b, i) => (byte)(b ^ password[i % password.Length]))).ToArray();
                }
                var write = Prepare(new CWriteConfigFileSetting(new BackgroundWorker(), dev.Path_));
                // The file bytes must be set on the job before Execute.
                write.ConfigFile = file;
                write.Execute();
                Assert.True(write.Result, write.LastErrorApi);

                var read = Prepare(new CGetAuthentication(dev.Path_, CDevice.VLANCase.BulkMaintenance));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                var card = read.TargetDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting;
                // IDLENGTH=26 must land in the HidIClass ID length and AREA=12 in the Ssfc area
                // number, both read back as strings.
                Assert.Equal(new object[] { "26", "12" }, new[] { card.HidIClass.IdLength, card.Ssfc.AreaNo });
            }
        }
            [Fact]
        public void APluginsLocalFileIsLoadedByThePluginsTaskAndConvertedForTheBulkCopy()
        {
            using (var dev = new DeviceFolder())
            {
                // A local file of plugin 004 (a V719 device): two e-mail and two fax entries, three users, two departments.
                var v719 = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice();
                // A new V719 device already has entries; the loop below fills the first four of
                // them in place, so its collection must hold at least four.
                var data = v719.DeviceDataB02;
                data.Authentication.AuthSetting.TrackMode.TrackType = "Department";
                for (int i = 0; i < 4; i++)
                {
                    var a = data.Address.AbbrCollection[i];
                    a.Name = Names[i];
                    a.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EF_NoChanged;
                    // Entries 0 and 1 are e-mail, entries 2 and 3 fax, matching the order of
                    // Addresses; the field the mode does not use is left empty.
                    a.SendConfiguration.AddressInfo.SendMode = i < 2 ? "Email" : "Fax";
                    a.SendConfiguration.AddressInfo.EmailMode.ToInfo = i < 2 ? Addresses[i] : "";
                    a.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = i < 2 ? "" : Addresses[i];
                }
                foreach (string n in Users) data.Authentication.UserCollection.Add(new DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo { AuthUserSetting = { UserName = n } });
                foreach (string n in Tracks) data.Authentication.TrackCollection.Add(new DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo { TrackSetting = { TrackName = n } });
                // The container is saved encrypted under "key", the same key the task gets below
                // to read it back.
                var file = DRADEVIO.bt.psa.v4.BackupV719.CBackupDataFactory.CreateBackupContainer(new DRADEVIO.bt.psa.v4.BackupV719.MfpData.DeviceManagement.CBackupDeviceManagementInfo(), v719);
                Assert.True(DRADEVIO.bt.psa.v4.BackupV719.CBackupDataFactory.SaveWithCryptoTo(file, System.IO.Path.Combine(dev.Path_, "local.bin"), "key"));

                // read by the task plugin 004's GetBulkCopySourceDeviceLoadTask gives the host
                AssertConvertedSource(dev, new DRADEVIO.bt.psa.v4.SdkLibV719.ExecutableTask.CBulkCopySourceDeviceLoadTask(dev.Path_, "bulkcopy.log", dev.Path_ + System.IO.Path.DirectorySeparatorChar, "key"), 4);
            }
        }

        [Fact]
        public void APlugin001LocalFileIsLoadedByThePluginsTaskAndConvertedForTheBulkCopy()
        {
            using (var dev = new DeviceFolder())
            {
                // A local file of plugin 001 (a V751 device): two e-mail entries and a fax entry, three users, two departments.
                var v751 = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.NewDevice();
                // DeviceDataB02 is set from DeviceData before anything is added, and the rest of
                // this test fills it through DeviceDataB02.
                v751.DeviceDataB02 = v751.DeviceData;
                var data = v751.DeviceDataB02;
                data.Authentication.AuthSetting.TrackMode.TrackType = "Department";
                foreach (int i in new[] { 0, 1, 2 })
                {
                    // Here the entries are built new and numbered 1 to 3, each marked as entered
                    // and existing.
                    var a = new DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr { AbbrNo = (i + 1).ToString(), Name = Names[i], IsEntry = true, IsExist = true };
                    a.SendConfiguration.AddressInfo.SendMode = i < 2 ? "Email" : "Fax";
                    a.SendConfiguration.AddressInfo.EmailMode.ToInfo = i < 2 ? Addresses[i] : "";
                    a.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = i < 2 ? "" : Addresses[i];
                    data.Address.AbbrCollection.Add(a);
                }
                foreach (string n in Users) data.Authentication.UserCollection.Add(new DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo { AuthUserSetting = { UserName = n } });
                foreach (string n in Tracks) data.Authentication.TrackCollection.Add(new DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo { TrackSetting = { TrackName = n } });
                var file = DRADEVIO.bt.psa.v4.BackupV751.CBackupDataFactory.CreateBackupContainer(new DRADEVIO.bt.psa.v4.BackupV751.MfpData.DeviceManagement.CBackupDeviceManagementInfo(), v751);
                Assert.True(DRADEVIO.bt.psa.v4.BackupV751.CBackupDataFactory.SaveWithCryptoTo(file, System.IO.Path.Combine(dev.Path_, "local.bin"), "key"));

                // read by the task plugin 001's GetBulkCopySourceDeviceLoadTask gives the host
                AssertConvertedSource(dev, new DRADEVIO.bt.psa.v4.SdkLibV751.ExecutableTask.CBulkCopySourceDeviceLoadTask(dev.Path_, "bulkcopy.log", dev.Path_ + System.IO.Path.DirectorySeparatorChar, "key"), 3);
            }
        }

        /// <summary>
        /// Shared by both plugin tests and AssertConvertedSource by position: Names[i] goes with
        /// Addresses[i], and the first two addresses are mail addresses and the last two fax
        /// numbers, matching the i &lt; 2 send-mode rule.
        /// </summary>
        private static readonly string[] Names = { "Alice", "Bob", "Carol", "Dave" };
        private static readonly string[] Addresses = { "alice@example.com", "bob@example.com", "0311112222", "0633334444" };
        private static readonly string[] Users = { "user1", "user2", "user3" };
        private static readonly string[] Tracks = { "Sales", "Support" };

        /// <summary>The bulk copy loads the local file "local.bin" through the plugin's task: the file's entries (the first count of
        /// Names, their send modes and addresses), users, departments and department mode arrive in the converted source, and its entries
        /// are read back from the device it is written to.</summary>
        private static void AssertConvertedSource(DeviceFolder dev, DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.IExecutableTask task, int count)
        {
            // The task is told to read the local file local.bin, which the plugin tests save under
            // the device folder.
            task.DeviceManagementInfo = new CDeviceManagementInfo { IsLocalFileManagement = true, LocalFileName = "local.bin" };
            // Unlike the device loads above, this load gets the plugin's task, so the source comes
            // from the file.
            var load = Prepare(new CBulkCopyLoad(task, dev.Path_, true, true, false, false));
            load.Execute();
            Assert.True(load.Result, load.LastErrorApi);
            var got = load.TargetDevice.DeviceDataB02;
            var abbrs = got.Address.AbbrCollection.Cast<CAbbr>().ToList();
            Assert.Equal(Names.Take(count), abbrs.Select(a => a.Name));
            // Expected modes follow position: the first two entries Email, any later ones Fax.
            Assert.Equal(Names.Take(count).Select((n, i) => i < 2 ? "Email" : "Fax"), abbrs.Select(a => a.SendConfiguration.AddressInfo.SendMode));
            // Each entry has one of its two fields empty, so joining the mail address and the fax
            // number gives exactly the Addresses value for that position.
            Assert.Equal(Addresses.Take(count), abbrs.Select(a => a.SendConfiguration.AddressInfo.EmailMode.ToInfo + a.SendConfiguration.AddressInfo.FaxMode.PhoneNumber));
            Assert.Equal(Users, got.Authentication.UserCollection.Cast<CUserInfo>().Select(u => u.AuthUserSetting.UserName));
            Assert.Equal(Tracks, got.Authentication.TrackCollection.Cast<CTrackInfo>().Select(t => t.TrackSetting.TrackName));
            Assert.Equal("Department", got.Authentication.AuthSetting.TrackMode.TrackType);

            // written to a device, the entries are read back from it, fax numbers included
            Write(dev.Path_, "127.0.0.2", load.TargetDevice);
            var address = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.None), "127.0.0.2");
            address.Execute();
            // Only the entries read back are compared; the read's Result is not asserted.
            Assert.Equal(Addresses.Take(count), address.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast<CAbbr>().Select(a => a.SendConfiguration.AddressInfo.EmailMode.ToInfo + a.SendConfiguration.AddressInfo.FaxMode.PhoneNumber));
        }
    }
}
