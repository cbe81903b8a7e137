Imports System.Net
Imports Microsoft.Win32

Public Class ActivationTests

    <Fact>
    Public Sub ActivationIsRefusedByTheLicenceServer()
        ' Binding to port 0 lets the system pick a free port, and the listener is stopped again so
        ' that the server process can take that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim serverExe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LicenceServer.exe")
        Using server As Process = Process.Start(New ProcessStartInfo("mono", """" & serverExe & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Try
                ' The server writes this line only after its listener has started, so reading it
                ' waits until the port accepts connections.
                server.StandardOutput.ReadLine()
                WindowsApplication1.My.MySettings.Default("LicencePath") = "ftp://127.0.0.1:" & port & "/licence.xml"
                ' The licence value and the count of open Form1 windows are recorded here, so the
                ' test can later check that a refused activation changes neither.
                Dim licenceBefore As Object = Registry.LocalMachine.OpenSubKey("Software\beehive")?.GetValue("B")
                Dim openBefore As Integer = Application.OpenForms.OfType(Of WindowsApplication1.Form1)().Count()

                Dim activation = Open(New WindowsApplication1.Activation())
                activation.activationtxt.Text = "1234567890"
                Dim refusal = Assert.Throws(Of WebException)(Sub() activation.Button1.PerformClick())

                Assert.Contains("530", refusal.Message)
                Assert.Equal(openBefore, Application.OpenForms.OfType(Of WindowsApplication1.Form1)().Count())
                Assert.False(IO.File.Exists(Application.StartupPath + "/licence.xml"))
                Assert.Equal(licenceBefore, Registry.LocalMachine.OpenSubKey("Software\beehive").GetValue("B"))
                activation.Close()
            Finally
                server.Kill()
            End Try
        End Using
    End Sub

End Class
