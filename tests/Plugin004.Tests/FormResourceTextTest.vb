Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.FileIO
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports Xunit

''' <summary>
''' A form's texts come from the plugin's resources through CFormUtility.SetFormStyle and
''' CResource: the caption by the form's type name, each control by its dotted path.
''' </summary>
Public Class FormResourceTextTest

    <Fact>
    Public Sub CryptoKeyDialogTakesItsTextsFromTheResources()
        Using frm As New FInputCryptoKey("", FInputCryptoKey.OpenMode.DoRestore)
            Assert.Equal(CResource.GetResource("GUI.Main.FileIO.FInputCryptoKey"), frm.Text)
            Assert.False(String.IsNullOrEmpty(frm.Text))
            Dim btnOK As Control = frm.Controls.Find("btnOK", True)(0)
            Assert.Equal("OK", btnOK.Text)
        End Using
        ' The backup mode replaces the caption with a message key of its own.
        Using frm As New FInputCryptoKey("", FInputCryptoKey.OpenMode.DoBackUp)
            Assert.Equal(CResource.GetResource("InputCryptoKey_BackUp", "", ""), frm.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResourceKeysResolveFullRelativeAndMissingNames()
        ' A full dotted name and the same name relative to the plugin's namespace read one text.
        Assert.Equal(CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MarketArea.Japan"),
                     CResource.GetResource("MarketArea.Japan", "", ""))
        Assert.NotEqual("", CResource.GetResource("MarketArea.Japan"))
        ' A key the resources lack gives the caller's default, or "" without one.
        Assert.Equal("fallback", CResource.GetResource("No.Such.Key", "", "fallback"))
        Assert.Equal("", CResource.GetResource("No.Such.Key"))
    End Sub

End Class
