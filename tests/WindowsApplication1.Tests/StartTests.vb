Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Public Sub ActivationLoadCreatesItsKeyAndWithoutALicenceKeepsForm1Closed()
        ' Only a key with no licence value in it is removed, so that Load has to create it again.
        Dim existing As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\beehive")
        If existing IsNot Nothing AndAlso existing.GetValue("B") Is Nothing Then
            existing.Close()
            Registry.LocalMachine.DeleteSubKey("Software\beehive")
        End If

        Dim openBefore As Integer = Application.OpenForms.OfType(Of WindowsApplication1.Form1)().Count()
        Dim activation = WindowsApplication1.My.MyProject.Forms.Activation
        activation.Show()
        Application.DoEvents()

        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\beehive")
            Assert.NotNull(key)
        End Using
        Assert.Equal(openBefore, Application.OpenForms.OfType(Of WindowsApplication1.Form1)().Count())
        activation.Close()
    End Sub

End Class
