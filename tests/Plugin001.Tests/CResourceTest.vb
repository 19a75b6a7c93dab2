Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports Xunit

Public Class CResourceTest
    <Fact>
    Public Sub GetResourceReadsTheEmbeddedTextAndFallsBackToTheDefault()
        ' A designer key of the SuperRestore complete panel, given as the code gives it (dotted, under the plugin namespace).
        Assert.Equal("Success Message", CResource.GetResource("GUI.Main.SuperRestore.SuperRestoreCompletePanel.lblSuccessMessage.ToolTip"))
        ' The full name works as well.
        Assert.Equal("Success Message", CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Main.SuperRestore.SuperRestoreCompletePanel.lblSuccessMessage.ToolTip"))
        ' An unknown key gives the default text.
        Assert.Equal("kept", CResource.GetResource("No.Such.Key", "", "kept"))
        Assert.Equal("", CResource.GetResource(""))
    End Sub
End Class
