using System;
using System.ComponentModel;
using System.Linq;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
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
        private static T Prepare<T>(T job) where T : CAbstractMfpAccess
        {
            job.HostAddress = "127.0.0.1";
            job.AdminPassword = "12345678";
            job.TargetDevice.HostAddress = "127.0.0.1";
            return job;
        }

        [Fact]
        public void WrittenDateTimeAndTimeZoneAreReadBackFromTheDeviceClock()
        {
            using (var dev = new DeviceFolder())
            {
                var op = new CDateTimeSettingOperation();
                op.Operation = CDateTimeSettingOperation.DateTimeSettingOperationEnum.Manual;
                op.DateTimeforManual = new DateTime(2031, 5, 6, 7, 8, 0);
                op.chekedGmt = true;
                op.DateTimeGmt = "+09:00";
                var write = Prepare(new CWriteDateTimeSetting(op, new BackgroundWorker(), dev.Path_));
                write.Execute();
                Assert.True(write.Result, write.LastErrorApi);

                var read = Prepare(new CGetDateTimeSetting(new BackgroundWorker(), dev.Path_));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                var c = read.TargetDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime;
                Assert.Equal(new[] { "2031", "5", "6", "Plus", "9" }, new[] { c.Year, c.Month, c.Day, c.TimeZone2.GmtDirection, c.TimeZone2.Hour });
            }
        }

        private static CAbbr Entry(int no, string name, string flag)
        {
            var a = CMakeSampleAbbr.GetAbbr(no - 1);
            a.Name = name;
            a.EditFlag = (CEnumDefine.EEditFlag)Enum.Parse(typeof(CEnumDefine.EEditFlag), flag);
            return a;
        }

        [Fact]
        public void MaintenanceAddsUpdatesAndDeletesEntriesThatTheAddressReadFinds()
        {
            using (var dev = new DeviceFolder())
            {
                var add = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                add.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(1, "Alpha", "Append"));
                add.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(2, "Beta", "Append"));
                add.Execute();
                Assert.True(add.Result, add.LastErrorApi);

                var change = Prepare(new CWriteMaintenanceAbbr(dev.Path_, CDevice.VLANCase.TargetVLANDisable));
                change.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(1, "Alpha2", "Update"));
                change.TargetDevice.DeviceData.Address.AbbrCollection.Add(Entry(2, "Beta", "Delete"));
                change.Execute();
                Assert.True(change.Result, change.LastErrorApi);

                var read = Prepare(new CGetAddress(dev.Path_, CDevice.VLANCase.None));
                read.Execute();
                Assert.True(read.Result, read.LastErrorApi);
                var names = read.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast<CAbbr>().Select(a => a.AbbrNo + " " + a.Name).ToArray();
                Assert.Equal(new[] { "1 Alpha2" }, names);
            }
        }

        [Fact]
        public void VlanProbeTellsAModelWithVlanFromOneWithout()
        {
            using (var dev = new DeviceFolder())
            {
                var without = Prepare(new CDeviceVLANSupportConfirm(dev.Path_));
                without.Execute();
                Assert.True(without.Result, without.LastErrorApi);
                Assert.False(without.TargetDevice.IsVLANEnable);

                // The device's settings file names what the model supports.
                string file = System.IO.Path.Combine(dev.Path_, "127.0.0.1", "device.xml");
                var settings = new System.Xml.XmlDocument();
                settings.Load(file);
                settings.DocumentElement["VLANEnable"].InnerText = "true";
                settings.DocumentElement["VLANSupport"].InnerText = "true";
                settings.Save(file);

                var with = Prepare(new CDeviceVLANSupportConfirm(dev.Path_));
                with.Execute();
                Assert.True(with.Result, with.LastErrorApi);
                Assert.True(with.TargetDevice.IsVLANEnable);
            }
        }
    }
}
