' Checks that ConvertToUpper turns Nothing into an empty string and upper-cases letters while
' leaving digits unchanged.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports Xunit

Public Class CStringUtilTest
    <Fact>
    Public Sub ConvertToUpperTurnsNothingIntoEmptyAndUpperCasesText()
        Assert.Equal("", CStringUtil.ConvertToUpper(Nothing))
        Assert.Equal("ABC1", CStringUtil.ConvertToUpper("abc1"))
    End Sub
End Class
