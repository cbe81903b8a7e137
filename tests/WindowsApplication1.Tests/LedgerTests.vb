Public Class LedgerTests

    ' The first entry goes through the navigator and the text boxes. Mono's navigator stays on the
    ' current row after Add, and moving onto a new row with no date fails in its DateTimePicker
    ' binding, so the second entry goes straight into the list that the navigator adds to.
    Private Shared Sub AddTwo(addNew As ToolStripButton, source As BindingSource, typeBox As Control, amountBox As Control, amountColumn As String, amounts As String())
        addNew.PerformClick()
        TypeInto(typeBox, "first")
        TypeInto(amountBox, amounts(0))
        Dim second As DataRowView = source.AddNew()
        second("type") = "second"
        second(amountColumn) = amounts(1)
        second.EndEdit()
    End Sub

    <Fact>
    Public Sub ExpensesAreSavedAndListedAgain()
        InNewFolder()
        Dim form = Open(New WindowsApplication1.expences())
        AddTwo(form.BindingNavigatorAddNewItem, form.ExpencesBindingSource, form.TypeTextBox, form.CostTextBox, "cost", {"12.5", "40"})
        form.ExpencesBindingNavigatorSaveItem.PerformClick()
        form.Close()

        Dim again = Open(New WindowsApplication1.expences())
        Assert.Equal({12.5, 40.0}, again.ExpencesBindingSource.Cast(Of DataRowView)().Select(Function(row) row("cost")))
        again.Close()
    End Sub

    <Fact>
    Public Sub IncomeIsSavedAndListedAgain()
        InNewFolder()
        Dim form = Open(New WindowsApplication1.incomeFrm())
        AddTwo(form.BindingNavigatorAddNewItem, form.IncomeBindingSource, form.TypeTextBox, form.AmmountTextBox, "ammount", {"150", "75.5"})
        form.IncomeBindingNavigatorSaveItem.PerformClick()
        form.Close()

        Dim again = Open(New WindowsApplication1.incomeFrm())
        Assert.Equal({150.0, 75.5}, again.IncomeBindingSource.Cast(Of DataRowView)().Select(Function(row) row("ammount")))
        again.Close()
    End Sub

End Class
