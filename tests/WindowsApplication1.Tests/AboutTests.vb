''' <summary>
''' Opens the About box, checks its title and version label, and then checks that its OK button
''' disposes it.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub AboutShowsTheVersionAndOkClosesIt()
        Dim about = Open(New WindowsApplication1.AboutBox1())
        Assert.Equal("About Beehive", about.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

End Class
