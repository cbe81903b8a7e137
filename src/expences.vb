''' <summary>
''' Loads the form's DataSet from an XML file in the user's application-data folder on open, and
''' writes it back when the navigator's save button is clicked.
''' </summary>
Public Class expences
    Dim Xmlstr As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "data.xml")
    Private Sub expences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On first run there is no file, so the DataSet starts empty.
        If My.Computer.FileSystem.FileExists(Xmlstr) Then Me.DataSet1.ReadXml(Xmlstr)

    End Sub

    Private Sub ExpencesBindingNavigatorSaveItem_Click(sender As Object, e As System.EventArgs) Handles ExpencesBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit so WriteXml saves it.
        Me.ExpencesBindingSource.EndEdit()
        DataSet1.WriteXml(Xmlstr)
    End Sub
End Class
