/*
 * Checks that the sample builders derive numbers, names and addresses from a zero-based index, so
 * each sample's number is the index plus one.
 */
using System.Linq;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com;
using Xunit;

namespace Sdk2Com.Tests
{
    /// <summary>The sample data for templates: addresses, groups, program keys and users.</summary>
    public class SampleDataTests
    {
        [Fact]
        public void SampleAddressesGroupsProgramKeysAndUsersAreNumberedFromTheIndex()
        {
            // Index 4 gives number 5, and the name and To address carry it padded to four digits,
            // as in Mail_0005.
            var abbr = CMakeSampleAbbr.GetAbbr(4);
            Assert.Equal("5", abbr.AbbrNo);
            Assert.Equal("Mail_0005", abbr.Name);
            Assert.Equal("To_0005@abc.com", abbr.SendConfiguration.AddressInfo.EmailMode.ToInfo);

            var user = CMakeSampleAuthentication.GetUserInfo(0);
            Assert.Equal("1", user.AuthUserSetting.AuthNo);
            Assert.Equal("user_0001", user.AuthUserSetting.UserName);
            // The sample authentication setting uses the Device authentication type.
            Assert.Equal("Device", CMakeSampleAuthentication.GetAuthSetting().AuthMode.AuthType);

            // The group at index 2 is number 3 and lists members 1 and 2.
            var group = CMakeSampleAbbr.GetGroupAbbr(2);
            Assert.Equal("3 Mail_0003 1,2", group.GroupAbbrNo + " " + group.Name + " " + string.Join(",", group.AbbrNoList.Cast<string>()));
            var key = CMakeSampleAbbr.GetProgramKey(0);
            Assert.Equal("1 Mail_0001 To_0001@abc.com", key.KeyNo + " " + key.Name + " " + key.SendConfiguration.AddressInfo.EmailMode.ToInfo);
        }
    }
}
