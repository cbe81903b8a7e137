Imports System.Xml
Public Class Form1
    ''' <summary>
    ''' Per-user application data path to the XML file; the form reads the dataset from it on load
    ''' and writes the dataset back to it on save.
    ''' </summary>
    Dim Xmlstr As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "data.xml")
    Dim xmlData As New XmlDocument
    Dim mediapath As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closes the Activation form once the main form has loaded.
        Activation.Close()

        InspectDataGridView.DataSource = Nothing
        Try
            ' When the file is missing, the dataset stays empty and the first save creates the
            ' file.
            If My.Computer.FileSystem.FileExists(Xmlstr) Then
                Me.DataSet1.ReadXml(Xmlstr)
            End If
        Catch ex As Exception

            ' A read failure is only reported; the grid is still rebound below, so the form opens
            ' with whatever rows were read.
            MsgBox(Err.Description, , "Beehive")
        End Try
        ' Mono drops this DataMember while the designer sets it up, so the grid, unbound while the
        ' file is read (else it adds a blank hive), is bound again once it lists inspections.
        InspectBindingSource.DataMember = "FK_hive_inspect"
        InspectDataGridView.DataSource = InspectBindingSource

    End Sub

    Private Sub InspectDataGridView_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InspectDataGridView.Enter
        ' Commits any pending edit of the current hive row before the user works in the
        ' inspections grid, which lists that hive's rows through FK_hive_inspect.
        HiveBindingSource.EndEdit()
    End Sub

    Private Sub HiveBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiveBindingNavigatorSaveItem.Click
        Me.Validate()
        ' The hive edit is committed before the inspection edit, and both before writing, so edits
        ' still in progress in either grid reach the file; WriteXml replaces the whole file with
        ' the dataset's current contents.
        Me.HiveBindingSource.EndEdit()
        Me.InspectBindingSource.EndEdit()
        Me.DataSet1.WriteXml(Xmlstr)
    End Sub

    Private Sub NumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberTextBox.TextChanged
        ' Keeps TextBox1 showing the same text as the hive number box on every change.
        TextBox1.Text = NumberTextBox.Text
    End Sub

    Private Sub ΕσοδαToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΕσοδαToolStripMenuItem.Click
        incomeFrm.Show()
    End Sub

    Private Sub ΕξοδαToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΕξοδαToolStripMenuItem.Click
        expences.Show()
    End Sub

    Private Sub ΙσολογισμόςToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΙσολογισμόςToolStripMenuItem.Click
        isologismos.Show()
    End Sub

    ''' <summary>
    ''' End stops the process at once without raising the forms' closing events, so rows not yet
    ''' saved are lost.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        InstallUpdateSyncWithInfo()
    End Sub
    ''' <summary>
    ''' Does nothing unless the application runs as a ClickOnce network deployment; otherwise it
    ''' checks for an update, asks the user only when the update is optional, installs it and
    ''' restarts.
    ''' </summary>
    Private Sub InstallUpdateSyncWithInfo()
        Dim info As System.Deployment.Application.UpdateCheckInfo = Nothing

        If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
            Dim ad As System.Deployment.Application.ApplicationDeployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment

            Try
                info = ad.CheckForDetailedUpdate()

            Catch dde As System.Deployment.Application.DeploymentDownloadException
                ' The application can't be deployed.
                MessageBox.Show("The new version of the application cannot be downloaded at this time. " & ControlChars.Lf & ControlChars.Lf _
                    & "Please check your network connection, or try again later. Error: " & dde.Message)
                Return

            Catch ioe As InvalidOperationException
                ' This is thrown if the ClickOnce manifest has been corrupted, such as if invalid
                ' XML was written to the file.
                MessageBox.Show("This application cannot be updated. It is likely not a ClickOnce application. Error: " + ioe.Message)
                Return
            End Try

            ' Reached only when the check did not throw, since both catch blocks return, so info
            ' is set here.
            If info.UpdateAvailable Then
                Dim doUpdate As Boolean = True

                ' An optional update is installed only if the user picks OK; a required one skips
                ' the prompt and always installs.
                If Not info.IsUpdateRequired Then
                    Dim dr As DialogResult = MessageBox.Show("An update is available. Would you like to update the application now?", "Update Available", MessageBoxButtons.OKCancel)
                    If Not (System.Windows.Forms.DialogResult.OK = dr) Then
                        doUpdate = False
                    End If
                Else
                    ' Display a message that the app MUST reboot. Display the minimum required version.
                    MessageBox.Show("This application has detected a mandatory update from your current version to version " + info.MinimumRequiredVersion.ToString() + ". The application will now install the update and restart.", "Update Available", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                If doUpdate Then
                    Try
                        ad.Update()
                        MessageBox.Show("The application has been upgraded, and will now restart.")
                        ' Restart launches the newly installed version and closes this instance.
                        System.Windows.Forms.Application.Restart()

                    Catch dde As System.Deployment.Application.DeploymentDownloadException
                        MessageBox.Show("Cannot install the latest version of the application. " & ControlChars.Lf & ControlChars.Lf & "Please check your network connection, or try again later.")
                        Return
                    End Try
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns the volume serial of a drive given as a bare letter; an empty or Nothing argument
    ''' falls back to "C".
    ''' </summary>
    Public Function GetHDSerialNo(ByVal strDrive As String) As String
        If strDrive = "" Or strDrive Is Nothing Then
            strDrive = "C"
        End If

        ' For "D" the WMI object path becomes Win32_LogicalDisk.DeviceID="D:", so the caller must
        ' not include the colon.
        Dim disk As New Management.ManagementObject("Win32_LogicalDisk.DeviceID=""" & strDrive & ":""")

        ' Get fetches the disk's properties from WMI and throws if no logical disk has that ID.
        disk.Get()

        Return disk("VolumeSerialNumber").ToString()

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("Hard Disk Serial Number = " & GetHDSerialNo("C"))
        xmlData.Load("http://www.licence-server.example/licence.xml")
        Dim rootNode As XmlNode = xmlData.DocumentElement
        ReadXML(rootNode)
    End Sub
    ''' <summary>
    ''' Walks the tree depth first, storing in mediapath each non-empty node value whose parent
    ''' element is named key and showing it. For example, given
    ''' &lt;licence&gt;&lt;key&gt;abc&lt;/key&gt;&lt;/licence&gt;, the walk reaches the text node
    ''' "abc", whose parent is key, so mediapath becomes "abc".
    ''' </summary>
    Private Sub ReadXML(ByVal xnod As Xml.XmlNode)
        Dim nodeValueStr As String

        nodeValueStr = xnod.Value
        ' Element nodes have no Value, so Len is 0 and they fall through to their children.
        If Len(nodeValueStr) > 0 Then

            If xnod.ParentNode.LocalName = "key" Then
                mediapath = xnod.Value

                MsgBox(mediapath)
                ' This leaves only the current call; the caller goes on to later siblings, so
                ' every key value is shown and the last one found stays in mediapath.
                Exit Sub
            End If
        End If

        If xnod.HasChildNodes = True Then
            Dim curNode As XmlNode
            curNode = xnod.FirstChild

            ' traverse the child nodes and check each one
            Do While Not IsNothing(curNode)
                ReadXML(curNode)
                curNode = curNode.NextSibling

            Loop

        End If
    End Sub
   
End Class
