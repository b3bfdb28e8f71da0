Imports P8

<Collection("Program")>
Public Class MainWindowTests

    <Fact>
    Public Sub WebHelpOpensTheBrowserAtItsAddress()
        ' The browser opened by web help must be visible with webhelp in its title. CloseBrowser
        ' shuts it so later tests start without it.
        Dim shown = ProgramFixture.Click(ProgramFixture.Main.mnuWebHelp)
        ProgramFixture.Run(Sub()
                               Assert.True(P8.My.MyProject.Forms.frmBrowser.Visible)
                               Assert.Contains("webhelp", P8.My.MyProject.Forms.frmBrowser.Text)
                               modUtilities.CloseBrowser()
                           End Sub)
        Assert.Empty(shown)
    End Sub
End Class
