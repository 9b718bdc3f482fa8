''' <summary>
''' Opens the About box from frHome's menu item, reads its title, product and version labels, then
''' closes it with OK and checks that no frAboutBox remains open.
''' </summary>
Public Class FrAboutBoxTests

    <Fact>
    Public Sub AboutShowsTheProductNameAndVersion()
        Dim home = Ui.Home()

        home.ToolStripMenuItem1.PerformClick()
        Application.DoEvents()
        Dim about = Application.OpenForms.OfType(Of QuanoVex.frAboutBox).Single()
        Dim product = about.LabelProductName.Text
        Dim version = about.LabelVersion.Text
        about.OKButton.PerformClick()

        Assert.Equal("About QuanoVex", about.Text)
        Assert.Equal("QuanoVex", product)
        ' Contains is used because the label prefixes the version with "Version ".
        Assert.Contains(GetType(QuanoVex.frHome).Assembly.GetName().Version.ToString, version)
        Assert.Empty(Application.OpenForms.OfType(Of QuanoVex.frAboutBox))
    End Sub
End Class
