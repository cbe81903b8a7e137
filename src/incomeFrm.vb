''' <summary>
''' Loads DataSet1 from an XML file in the user's application data folder when the form opens, and
''' writes it back to that same file when the navigator's save button is clicked.
''' </summary>
Public Class incomeFrm
    Dim Xmlstr As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "data.xml")
    Private Sub incomeFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' On the first run no file exists yet, so the dataset starts empty.
            If My.Computer.FileSystem.FileExists(Xmlstr) Then
                DataSet1.ReadXml(Xmlstr)
            End If

        Catch ex As Exception
            MsgBox(Err.Description, , "Beehive")
            Exit Sub
        End Try

    End Sub

    Private Sub IncomeBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles IncomeBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending edit first, so the row being edited is included in the written XML.
        Me.IncomeBindingSource.EndEdit()
        Me.DataSet1.WriteXml(Xmlstr)
    End Sub
End Class
