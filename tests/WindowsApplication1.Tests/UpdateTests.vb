''' <summary>
''' Opens Form1 and clicks Update; because the program is not network deployed, the test expects the
''' number of open windows to stay the same.
''' </summary>
Public Class UpdateTests

    <Fact>
    Public Sub UpdateDoesNothingWhenNotInstalledThroughClickOnce()
        InNewFolder()
        Dim form = Open(New WindowsApplication1.Form1())
        Dim windowsBefore As Integer = Application.OpenForms.Count
        form.UpdateToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Equal(windowsBefore, Application.OpenForms.Count)
        form.Close()
    End Sub

End Class
