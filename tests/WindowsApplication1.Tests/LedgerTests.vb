''' <summary>
''' For expenses and then for income, adds two entries through the form's navigator, saves, closes,
''' and opens a new form on the same fresh data.xml to read them back. The amounts return as
''' doubles, 12.5 and 40 or 150 and 75.5, in the order they were entered. No date is typed, so each
''' row's date is today, the column default that DataSet1 sets for new rows.
''' </summary>
Public Class LedgerTests

    ' Two entries as a user makes them: ➕, type, ➕, Next onto the new row, type.
    Private Shared Sub AddTwo(addNew As ToolStripButton, moveNext As ToolStripButton, typeBox As Control, amountBox As Control, amounts As String())
        addNew.PerformClick()
        TypeInto(typeBox, "first")
        TypeInto(amountBox, amounts(0))
        addNew.PerformClick()
        moveNext.PerformClick()
        TypeInto(typeBox, "second")
        TypeInto(amountBox, amounts(1))
    End Sub

    <Fact>
    Public Sub ExpensesAreSavedAndListedAgain()
        Dim dataFile As String = InNewFolder()
        Dim form = Open(New WindowsApplication1.expences())
        AddTwo(form.BindingNavigatorAddNewItem, form.BindingNavigatorMoveNextItem, form.TypeTextBox, form.CostTextBox, {"12.5", "40"})
        form.ExpencesBindingNavigatorSaveItem.PerformClick()
        Assert.True(IO.File.Exists(dataFile))
        form.Close()

        Dim again = Open(New WindowsApplication1.expences())
        Dim rows = again.ExpencesBindingSource.Cast(Of DataRowView)()
        Assert.Equal({12.5, 40.0}, rows.Select(Function(row) row("cost")))
        Assert.All(rows, Sub(row) Assert.Equal(Date.Today, row("expdate")))
        again.Close()
    End Sub

    <Fact>
    Public Sub IncomeIsSavedAndListedAgain()
        Dim dataFile As String = InNewFolder()
        Dim form = Open(New WindowsApplication1.incomeFrm())
        AddTwo(form.BindingNavigatorAddNewItem, form.BindingNavigatorMoveNextItem, form.TypeTextBox, form.AmmountTextBox, {"150", "75.5"})
        form.IncomeBindingNavigatorSaveItem.PerformClick()
        Assert.True(IO.File.Exists(dataFile))
        form.Close()

        Dim again = Open(New WindowsApplication1.incomeFrm())
        Dim rows = again.IncomeBindingSource.Cast(Of DataRowView)()
        Assert.Equal({150.0, 75.5}, rows.Select(Function(row) row("ammount")))
        Assert.All(rows, Sub(row) Assert.Equal(Date.Today, row("incdate")))
        again.Close()
    End Sub

End Class
