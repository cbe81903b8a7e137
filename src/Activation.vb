Imports System.IO.File
Imports System.Net 'For accessing ftp
Imports System.IO
Imports System.Management
Imports Microsoft.Win32

Public Class Activation

    ''' <summary>
    ''' The licence document loaded from the downloaded copy; ReadXML edits it in place before it is
    ''' saved and uploaded.
    ''' </summary>
    Private xmlData As New Xml.XmlDocument
    Private mediapath As String
    ''' <summary>
    ''' Volume serial of drive C; it is appended to a matched key and stored in the registry as
    ''' proof of activation.
    ''' </summary>
    Private hdstr As String
    Private validkey As Boolean = False
    Private pathstr1 As String = "https://www.dropbox.com/home/beehive/licence.xml"
    Private pathstr2 As String = "http://www.licencehost.example/licence.xml"
    ''' <summary>
    ''' One FTP address serves both download and upload, so the edited file replaces the one that
    ''' was read.
    ''' </summary>
    Private pathstr As String = My.Settings.LicencePath
    Private tempxml As String = Application.StartupPath + "/licence.xml"
    Private WithEvents client As New WebClient() 'ftp object


    ''' <summary>
    ''' Walks the tree depth-first and checks only non-empty nodes whose parent element is named
    ''' key, using exact, case-sensitive equality with the typed text. A match is rewritten as
    ''' key-serial, so key ABC on serial 1A2B becomes ABC-1A2B and no longer matches later input.
    ''' The match is also stored in the registry, saved and uploaded.
    ''' </summary>
    Private Sub ReadXML(ByVal xnod As Xml.XmlNode)
        Dim myvalue As String = xnod.Value
        Dim nod As Xml.XmlNode
        ' Check Value
        If Len(myvalue) > 0 Then
            If xnod.ParentNode.LocalName = "key" Then
                mediapath = xnod.Value
                If activationtxt.Text = mediapath Then ' Αντιστοίχηση 2 πινάκων
                    validkey = True
                    xnod.InnerText = activationtxt.Text + "-" + hdstr
                    write_regkey(hdstr)
                    xmlData.Save(tempxml) 'Save File On Local
                    Upload_ftpFile(tempxml, pathstr, "<FTP_USER>", "<FTP_PASSWORD>") 'Upload File to Server
                End If
            End If
        End If
        ' Check Childs
        If xnod.HasChildNodes = True Then
            ' Children are visited in document order through FirstChild and NextSibling, so
            ' recursion depth equals nesting depth.
            nod = xnod.FirstChild
            While Not IsNothing(nod)
                ReadXML(nod)
                nod = nod.NextSibling 'Next Element At the same level
            End While
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim documentElement As Xml.XmlNode

        ' Read before the walk because ReadXML appends hdstr to the matched key.
        hdstr = GetHDSerialNo("C")

        ' Cleared so a success from an earlier click cannot carry over.
        validkey = False
        ' A failed download or parse is not caught here and ends the handler before the key check.
        Download_ftpFile(tempxml)
        xmlData.Load(tempxml)
        documentElement = xmlData.DocumentElement
        ReadXML(documentElement) ' Checking our code
        If validkey = True Then
            Form1.Show()
            ' The local copy is deleted on both outcomes.
            File.Delete(tempxml)
        Else
            File.Delete(tempxml)
            MsgBox("Ο Κωδικός ενεργοποίησης δεν είναι σωστός!", vbCritical, "Beehive")
        End If
    End Sub

    ''' <summary>
    ''' Builds the WMI path Win32_LogicalDisk.DeviceID="C:" from the letter and returns that
    ''' volume's serial as text.
    ''' </summary>
    Public Function GetHDSerialNo(ByVal strDrive As String) As String

        ' strDrive should be something like C, D, E (do NOT include the colon)
        If strDrive = "" OrElse strDrive Is Nothing Then
            ' Nothing compares equal to an empty string in VB, so both cases default to C.
            strDrive = "C"
        End If

        Dim disk As New ManagementObject("Win32_LogicalDisk.DeviceID=""" & strDrive & ":""")

        disk.Get()

        Return disk("VolumeSerialNumber").ToString()

    End Function

    Public Sub write_regkey(ByVal LicenceKey As String)

        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("Software\beehive", True)
        ' Value B holds the serial that Activation_Load compares against the current one.
        regKey.SetValue("B", LicenceKey)
        regKey.Close()
    End Sub

    Private Sub Activation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim regKey2 As Microsoft.Win32.RegistryKey
        regKey2 = Registry.LocalMachine.OpenSubKey("Software", True)
        ' CreateSubKey returns the existing key if present, so running it on every load keeps a
        ' stored value.
        regKey2.CreateSubKey("beehive") ' Create regkey first time
        regKey2.Close()

        Dim regKey As Microsoft.Win32.RegistryKey
        Dim regvalue As String
        regKey = Registry.LocalMachine.OpenSubKey("Software\beehive", True)
        ' Defaults to an empty string when B is missing, so the comparison fails and only this
        ' form remains.
        regvalue = regKey.GetValue("B", "") ' Check if Reg key exists
        hdstr = GetHDSerialNo("C")

        ' A stored serial equal to this drive's serial means activation already happened here.
        If regvalue = hdstr Then
            Form1.Show()
        End If
        regKey.Close()
    End Sub

    ''' <summary>
    ''' Streams the file in 2048-byte chunks after declaring its full length. Errors are shown in a
    ''' message box instead of being thrown. The timeout of 20000 ms is 20 seconds.
    ''' </summary>
    Sub Upload_ftpFile(ByVal _FileName As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String)
        Dim _FileInfo As New System.IO.FileInfo(_FileName)
        Dim _FtpWebRequest As System.Net.FtpWebRequest = CType(System.Net.FtpWebRequest.Create(New System.Uri(_UploadPath)), System.Net.FtpWebRequest)
        _FtpWebRequest.Credentials = New System.Net.NetworkCredential(_FTPUser, _FTPPass)
        _FtpWebRequest.KeepAlive = False
        _FtpWebRequest.Timeout = 20000
        _FtpWebRequest.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        _FtpWebRequest.UseBinary = True
        _FtpWebRequest.ContentLength = _FileInfo.Length
        Dim buffLength As Integer = 2048
        Dim buff(buffLength - 1) As Byte
        Dim _FileStream As System.IO.FileStream = _FileInfo.OpenRead()
        Try
            Dim _Stream As System.IO.Stream = _FtpWebRequest.GetRequestStream()
            Dim contentLen As Integer = _FileStream.Read(buff, 0, buffLength)
            ' Read returns 0 at end of file, which ends the loop.
            Do While contentLen <> 0
                _Stream.Write(buff, 0, contentLen)
                contentLen = _FileStream.Read(buff, 0, buffLength)
            Loop
            _Stream.Close()
            _Stream.Dispose()
            _FileStream.Close()
            _FileStream.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Upload Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub Download_ftpFile(ByVal temppath As String)
        Dim _FtpWebRequest As System.Net.FtpWebRequest = CType(System.Net.FtpWebRequest.Create(pathstr), System.Net.FtpWebRequest)
        _FtpWebRequest.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")
        _FtpWebRequest.KeepAlive = False
        _FtpWebRequest.UseBinary = True
        _FtpWebRequest.Method = System.Net.WebRequestMethods.Ftp.DownloadFile

        Using _FtpWebResponse As System.Net.FtpWebResponse = CType(_FtpWebRequest.GetResponse(), System.Net.FtpWebResponse)
            Using _ResponseStream As System.IO.Stream = _FtpWebResponse.GetResponseStream()
                ' FileMode.Create overwrites any earlier copy at the path.
                Using _FileStream As New System.IO.FileStream(temppath, IO.FileMode.Create)
                    Dim buffer(2047) As Byte
                    Dim bytesRead As Integer = 0

                    ' The final zero-byte read writes nothing before the loop exits.
                    Do
                        bytesRead = _ResponseStream.Read(buffer, 0, buffer.Length)
                        _FileStream.Write(buffer, 0, bytesRead)
                    Loop While bytesRead <> 0
                    _ResponseStream.Close()
                    _FileStream.Flush()
                    _FileStream.Close()
                End Using
                _ResponseStream.Close()
            End Using
        End Using
    End Sub


End Class
