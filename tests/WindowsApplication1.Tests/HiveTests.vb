Public Class HiveTests

    <Fact>
    Public Sub HivesAndTheirInspectionsAreSavedAndReadBack()
        Dim dataFile As String = InNewFolder()
        Dim form = Open(New WindowsApplication1.Form1())
        form.BindingNavigatorAddNewItem.PerformClick()
        TypeInto(form.NumberTextBox, "7")
        TypeInto(form.LocationTextBox, "Acacia")
        TypeInto(form.FramesTextBox, "10")
        form.BuydateDateTimePicker.Value = #3/1/2024#
        form.BuydateDateTimePicker.DataBindings("Value").WriteValue()
        TypeInto(form.CommentsTextBox, "calm")
        TypeInto(form.QueenageTextBox, "2023")
        form.InspectDataGridView.Focus()
        ' Mono's DataGridView misplaces values typed into its new row, so the two inspections go
        ' into the list that the grid shows, as the grid's new row would put them.
        form.InspectDataGridView.AllowUserToAddRows = False
        For Each temperature As String In {"18", "21"}
            Dim inspection As DataRowView = form.InspectBindingSource.AddNew()
            inspection("temp") = temperature
            inspection.EndEdit()
        Next
        form.HiveBindingNavigatorSaveItem.PerformClick()
        Assert.True(IO.File.Exists(dataFile))
        form.Close()

        Dim again = Open(New WindowsApplication1.Form1())
        Assert.Equal(1, again.HiveBindingSource.Count)
        Assert.Equal("7", again.NumberTextBox.Text)
        Assert.Equal("Acacia", again.LocationTextBox.Text)
        Assert.Equal("10", again.FramesTextBox.Text)
        Assert.Equal(#3/1/2024#, again.BuydateDateTimePicker.Value)
        Assert.Equal("calm", again.CommentsTextBox.Text)
        Assert.Equal("2023", again.QueenageTextBox.Text)
        Assert.Equal({"18", "21"}, again.InspectBindingSource.Cast(Of DataRowView)().Select(Function(row) row("temp").ToString()))

        ' A second hive gets an id after those in the file, so none of the inspections are its own
        ' (Mono's grid, with its new row, fails when the list it shows becomes empty).
        again.InspectDataGridView.AllowUserToAddRows = False
        again.BindingNavigatorAddNewItem.PerformClick()
        again.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("2", again.IdTextBox1.Text)
        Assert.Equal(0, again.InspectBindingSource.Count)
        again.Close()
    End Sub

End Class
