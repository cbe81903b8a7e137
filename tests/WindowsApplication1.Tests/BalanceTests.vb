''' <summary>
''' Writes a data file of four expenses and two income rows, opens the balance form, and drives it
''' by setting both date pickers and clicking compute. For March, the expenses 200 and 35.5 give
''' 235.5€ against 150€ of income, so the difference is -85.5€ in red; the 2025 expense of 999 and
''' the April income fall outside the period. April gives 80€ in lime green. June holds only an
''' expense with no cost, so it gives 0€ in every box, in blue. The chart button then plots March's
''' points as OLE automation dates and disables itself.
''' </summary>
Public Class BalanceTests

    Friend Const Data As String = "<DataSet1>" &
        "<expences><id>1</id><cost>200</cost><expdate>2026-03-10T00:00:00</expdate></expences>" &
        "<expences><id>2</id><cost>35.5</cost><expdate>2026-03-20T00:00:00</expdate></expences>" &
        "<expences><id>3</id><cost>999</cost><expdate>2025-01-01T00:00:00</expdate></expences>" &
        "<expences><id>4</id><type>wax</type><expdate>2026-06-15T00:00:00</expdate></expences>" &
        "<income><id>1</id><ammount>150</ammount><incdate>2026-03-12T00:00:00</incdate></income>" &
        "<income><id>2</id><ammount>80</ammount><incdate>2026-04-10T00:00:00</incdate></income>" &
        "</DataSet1>"

    Private Shared Function OpenWithData() As WindowsApplication1.isologismos
        IO.File.WriteAllText(InNewFolder(), Data)
        Return Open(New WindowsApplication1.isologismos())
    End Function

    Private Shared Sub Compute(form As WindowsApplication1.isologismos, fromDate As Date, toDate As Date)
        form.DateTimePicker1.Value = fromDate
        form.DateTimePicker2.Value = toDate
        form.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub TotalsCountOnlyThePeriod()
        Dim form = OpenWithData()
        Compute(form, #3/1/2026#, #3/31/2026#)
        Assert.Equal("235.5€", form.TextBox1.Text)
        Assert.Equal("150€", form.TextBox2.Text)
        Assert.Equal("-85.5€", form.sum.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TheDifferenceIsRedBelowZeroBlueAtZeroAndGreenAbove()
        Dim form = OpenWithData()
        Compute(form, #3/1/2026#, #3/31/2026#)
        Assert.Equal(Color.Red, form.sum.ForeColor)
        Compute(form, #4/1/2026#, #4/30/2026#)
        Assert.Equal("80€", form.sum.Text)
        Assert.Equal(Color.LimeGreen, form.sum.ForeColor)
        ' June holds only an expense saved without an amount.
        Compute(form, #6/1/2026#, #6/30/2026#)
        Assert.Equal({"0€", "0€", "0€"}, {form.TextBox1.Text, form.TextBox2.Text, form.sum.Text})
        Assert.Equal(Color.Blue, form.sum.ForeColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub ChartsDrawThePeriodsExpensesAndIncome()
        Dim form = OpenWithData()
        Compute(form, #3/1/2026#, #3/31/2026#)
        form.Button2.PerformClick()
        Application.DoEvents()
        Dim expenses = form.Chart1.Series("Eξοδα").Points
        Assert.Equal({#3/10/2026#.ToOADate(), #3/20/2026#.ToOADate()}, expenses.Select(Function(point) point.XValue))
        Assert.Equal({200.0, 35.5}, expenses.Select(Function(point) point.YValues(0)))
        Dim income = form.Chart2.Series("Εσοδα").Points
        Assert.Equal({#3/12/2026#.ToOADate()}, income.Select(Function(point) point.XValue))
        Assert.Equal({150.0}, income.Select(Function(point) point.YValues(0)))
        Assert.False(form.Button2.Enabled)
        form.Close()
    End Sub

End Class
