Public Class HiveTests

    <Fact>
    Public Sub HivesAndTheirInspectionsAreSavedAndReadBack()
        InNewFolder()
        Dim form = Open(New WindowsApplication1.Form1())
        form.BindingNavigatorAddNewItem.PerformClick()
        TypeInto(form.NumberTextBox, "7")
        TypeInto(form.LocationTextBox, "Acacia")
        TypeInto(form.FramesTextBox, "10")
        form.InspectDataGridView.Focus()
        ' Mono's DataGridView loses the rows typed into its new row, so the two inspections go
        ' into the list that the grid shows, as the grid's new row would put them.
        form.InspectDataGridView.AllowUserToAddRows = False
        For Each temperature As String In {"18", "21"}
            Dim inspection As DataRowView = form.InspectBindingSource.AddNew()
            inspection("temp") = temperature
            inspection.EndEdit()
        Next
        form.HiveBindingNavigatorSaveItem.PerformClick()
        form.Close()

        Dim again = Open(New WindowsApplication1.Form1())
        Assert.Equal("7", again.NumberTextBox.Text)
        Assert.Equal("Acacia", again.LocationTextBox.Text)
        Assert.Equal("10", again.FramesTextBox.Text)
        Assert.Equal({"18", "21"}, again.InspectBindingSource.Cast(Of DataRowView)().Select(Function(row) row("temp").ToString()))

        ' A second hive gets an id after those in the file, so none of the inspections are its own
        ' (Mono's navigator does not move to the row it adds, so the row is read from the list).
        Dim secondHive As DataRowView = again.HiveBindingSource.AddNew()
        Assert.Equal(2, secondHive("id"))
        Assert.Equal(0, secondHive.CreateChildView("FK_hive_inspect").Count)
        again.Close()
    End Sub

End Class
