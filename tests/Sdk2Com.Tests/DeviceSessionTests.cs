/*
 * Checks login, faults and the device lock against a device reached at 127.0.0.1. Each test opens
 * a DeviceFolder and passes its path to Open as the first argument of CGetAddress. Open prepares
 * one session, and a test may open several sessions on the same folder. A refusal is read from the
 * session's Fault detail as ResultInfo text.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com;
using Xunit;

namespace Sdk2Com.Tests
{
    /// <summary>Rules the device jobs rest on: login, Ack/Fault and the device lock.</summary>
    [Collection("device")]
    public class DeviceSessionTests
    {
        /// <summary>
        /// Open runs the two steps each session needs before Login, the API version query over HTTP
        /// and then InitAppReq. It asserts each one, so a test fails at the step that did not work.
        /// </summary>
        private static CGetAddress Open(string password, string log)
        {
            var access = new CGetAddress(log, CDevice.VLANCase.FIXED);
            access.HostAddress = "127.0.0.1";
            access.AdminPassword = password;
            Assert.True(access.GetOpenApiVersionByHttp());
            Assert.True(access.InitAppReq());
            return access;
        }

        [Fact]
        public void WrongPasswordIsRefusedWithAFaultAndTheRightOneLogsIn()
        {
            using (var dev = new DeviceFolder())
            {
                var wrong = Open("wrong", dev.Path_);
                Assert.False(wrong.Login());
                Assert.Equal("AuthenticationError", wrong.Fault.detail.Result.ResultInfo);

                var right = Open("12345678", dev.Path_);
                Assert.True(right.Login());
                Assert.True(right.Logout());
            }
        }

        [Fact]
        public void AnAdminPasswordWithXmlMarkupCharactersLogsIn()
        {
            using (var dev = new DeviceFolder())
            {
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(dev.Path_, "127.0.0.1"));
                // The device.xml in the folder named by the host address sets the admin password.
                // Its escaped markup reads back as R&D<1>, the same text Open sends.
                System.IO.File.WriteAllText(System.IO.Path.Combine(dev.Path_, "127.0.0.1", "device.xml"),
                    "<Device><AdminPassword>R&amp;D&lt;1&gt;</AdminPassword></Device>");
                var access = Open("R&D<1>", dev.Path_);
                Assert.True(access.Login());
                Assert.True(access.Logout());
            }
        }

        [Fact]
        public void ALockedDeviceRefusesASecondLockUntilItIsReleased()
        {
            using (var dev = new DeviceFolder())
            {
                var first = Open("12345678", dev.Path_);
                Assert.True(first.Login());
                Assert.True(first.EnterDeviceLock());

                // A second session on the same device can log in. Only its lock request is refused
                // while the first session holds the lock, and it succeeds once the first session
                // has exited the lock.
                var second = Open("12345678", dev.Path_);
                Assert.True(second.Login());
                Assert.False(second.EnterDeviceLock());
                Assert.Equal("DeviceLocked", second.Fault.detail.Result.ResultInfo);

                Assert.True(first.ExitDeviceLock());
                Assert.True(second.EnterDeviceLock());
            }
        }
    }
}
