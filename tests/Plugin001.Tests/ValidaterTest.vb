' Tests the plugin's shared Validater against the item define file read from the test's base
' directory. Each test first calls Init through LoadedAbbr, then runs Execute or a Utility
' validator on a device object, and reads the outcome from the validator's shared ErrorStatus,
' ErrorItem_* and ErrorLists. Each call overwrites these results, so every assert reads them
' straight after the call it checks. The last test does not load a define file: it drives the
' counter limit setting's Varidator on bare WinForms controls with definitions built in the test.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports Xunit

' The validator keeps its definitions and its last result in shared state, which the window tests'
' screens use as well, and the window tests drive WinForms on the test's thread, so the tests of
' this assembly do not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The validator with the limits of the plugin's item define file: each rule of an item, the
''' item it names, and the first error of several.
''' </summary>
Public Class ValidaterTest

    ''' <summary>
    ''' Calls Init before each test's first check, so the definitions are loaded whatever ran
    ''' before. It returns a new address named "Office", which with the defaults of a new object
    ''' passes every rule, as the first test asserts.
    ''' </summary>
    Private Shared Function LoadedAbbr() As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr
        Validater.Init(AppDomain.CurrentDomain.BaseDirectory, "Japan", False, "127.0.0.1", "1.3.6.1.4.1.18334.1.1.1.2.1.233.1")
        Dim objAbbr As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr
        objAbbr.Name = "Office"
        Return objAbbr
    End Function

    <Fact>
    Public Sub AnAddressWithinItsLimitsPasses()
        ' A passing Execute leaves ErrorLists with no entries.
        Assert.True(Validater.Execute(LoadedAbbr()))
        Assert.Equal(0, Validater.ErrorLists.Count)
    End Sub

    <Fact>
    Public Sub EachRuleOfAnItemIsReportedWithTheItemItNames()
        Dim objAbbr = LoadedAbbr()
        ' Each case below changes one value of the same object and sets the previous one back, so
        ' only the rule under test can fail. Here the empty name breaks Necessary.
        objAbbr.Name = ""
        Assert.False(Validater.Execute(objAbbr))
        Assert.Equal(Fixed.ERR_STATUS.Necessary, Validater.ErrorStatus)

        ' 25 half-width characters exceed the name's length limit.
        objAbbr.Name = New String("a"c, 25)
        Assert.False(Validater.Execute(objAbbr))
        Assert.Equal(Fixed.ERR_STATUS.MaxLength, Validater.ErrorStatus)

        ' The name goes back to a valid value first, so the port's rule, not the name's, is the
        ' one reported.
        objAbbr.Name = "Office"
        ' 70000 is above the largest port the definition allows, and ErrorItem_ABBR names the port
        ' item.
        objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "70000"
        Assert.False(Validater.Execute(objAbbr))
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, Validater.ErrorStatus)
        Assert.Equal(Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo, Validater.ErrorItem_ABBR)

        ' Letters in the port give the Numeric reason rather than a range reason.
        objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "21a"
        Assert.False(Validater.Execute(objAbbr))
        Assert.Equal(Fixed.ERR_STATUS.Numeric, Validater.ErrorStatus)
    End Sub

    <Fact>
    Public Sub TheFirstOfSeveralErrorsIsTheOneReported()
        Dim objAbbr = LoadedAbbr()
        objAbbr.Name = ""
        ' Both the empty name and port 0 fail. The name's entry comes first, ErrorStatus matches
        ' it, and the port's MinValue entry sits at index 1.
        objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "0"
        Assert.False(Validater.Execute(objAbbr))
        Assert.Equal(2, Validater.ErrorLists.Count)
        Assert.Equal(Fixed.ERR_STATUS.Necessary, Validater.ErrorStatus)
        Assert.Equal(Fixed.ERR_STATUS.MinValue, CType(Validater.ErrorLists(1), ErrorListItem).ErrorStatus)
    End Sub

    <Fact>
    Public Sub ABlankFtpPortThatIsNotNecessaryPassesTheFtpPortCheck()
        Dim objAbbr = LoadedAbbr()
        ' The port's definition as loaded; it is asserted not to be Necessary, which is why a
        ' blank port may pass.
        Dim objDefine As Objects.Defines.Parameter.CDefineItem = Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo
        Assert.False(objDefine.Necessary)
        objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = ""
        Dim strError As String = ""
        ' For the blank port, CheckPortNumberFtp returns True and strError stays empty.
        Assert.True(DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CValidateError.CheckPortNumberFtp(objAbbr.SendConfiguration.AddressInfo, strError, objDefine))
        Assert.Equal("", strError)

        ' A number in range passes with the same definition item.
        objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "21"
        Assert.True(DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CValidateError.CheckPortNumberFtp(objAbbr.SendConfiguration.AddressInfo, strError, objDefine))
    End Sub

    <Fact>
    Public Sub AProgramKeysPortAndADepartmentsCounterLimitAreCheckedInTheirShownRanges()
        ' Called only for its Init; the returned address is not used.
        LoadedAbbr()
        Dim objKey As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey With {.Name = "Scan"}
        objKey.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "70000"
        ' The program key's port breaks MaxValue like the address's, but its entry names a
        ' PROGRAM_KEY item.
        Assert.False(DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.Validator(objKey, "", "", False, "", False))
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, Validater.ErrorStatus)
        Assert.Equal(Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_PortNo, CType(Validater.ErrorLists(0), ErrorListItem).ErrorItem)

        Dim objTrack As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo
        objTrack.TrackSetting.TrackName = "Sales"
        ' 1000000000 is one above 999999999, the value that passes below, so the limit's largest
        ' accepted value is 999999999.
        objTrack.TrackSetting.TotalPrint.Limit = "1000000000"
        Dim objAuth As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting
        Dim objSecurity As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CSecurity
        ' The failing and the passing call use the same other arguments, so only the limit differs
        ' between them.
        Assert.False(DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CTrack.Validator(objAuth, objSecurity, objTrack, 0, New DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfoCollection, ""))
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, Validater.ErrorStatus)
        Assert.Equal(Fixed.TRACK_SETTING.TotalPrint_Limit, Validater.ErrorItem_TRACK_SETTING)
        objTrack.TrackSetting.TotalPrint.Limit = "999999999"
        Assert.True(DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CTrack.Validator(objAuth, objSecurity, objTrack, 0, New DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfoCollection, ""))
    End Sub

    <Fact>
    Public Sub ADecimalCounterLimitIsRefusedAsNotANumber()
        ' As the counter limit dialog's OK: a checked category whose text is not a whole number.
        Dim objDefine As New Objects.Auth.CTrackSetting
        ' All three categories get a limit of at most 99999 and five characters, so the test does
        ' not depend on a loaded define file.
        For Each objLimit As Objects.Defines.Parameter.CDefineItem In {objDefine.TotalPrint.Limit, objDefine.ColorPrint.Limit, objDefine.BwPrint.Limit}
            objLimit.Max = "99999" : objLimit.MaxLength = "5"
        Next
        Dim objTotal As New System.Windows.Forms.ComboBox
        ' The first group's box is checked, so the text of its combo box is validated.
        Dim objCheck As New System.Windows.Forms.CheckBox With {.Checked = True}
        Dim objSetting As New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.CResultCounterLimitSetting
        objSetting.SetControls(objTotal, objCheck, New System.Windows.Forms.Label, New System.Windows.Forms.ComboBox, New System.Windows.Forms.CheckBox, New System.Windows.Forms.Label,
                               New System.Windows.Forms.ComboBox, New System.Windows.Forms.CheckBox, New System.Windows.Forms.Label, objDefine)
        ' "1.5" fits both the length and the maximum but is not a whole number, so Varidator
        ' returns the message key "Message_NoNumeric".
        objTotal.Text = "1.5"
        Assert.Equal("Message_NoNumeric", objSetting.Varidator())
        ' "150" passes, and Varidator returns an empty string.
        objTotal.Text = "150"
        Assert.Equal("", objSetting.Varidator())
    End Sub

End Class
