Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Opens Form2 on the balance data file, or on an empty folder, and clicks its button, which adds
''' one chart as the form's third control. With the file, the expenses series holds every cost in
''' file order, with the expense saved without a cost as 0, and the income series holds both income
''' dates. Without a file, both series stay empty.
''' </summary>
Public Class ChartTests

    <Fact>
    Public Sub TheButtonChartsTheExpensesAndIncomeReadFromTheFile()
        IO.File.WriteAllText(InNewFolder(), BalanceTests.Data)
        Dim form = Open(New WindowsApplication1.Form2())
        form.Button1.PerformClick()
        ' One chart joins the designer's button and chart.
        Assert.Equal(3, form.Controls.Count)
        Dim chart = CType(form.Controls(2), Chart)
        Assert.Equal({200.0, 35.5, 999.0, 0.0}, chart.Series("expences").Points.Select(Function(point) point.YValues(0)))
        Assert.Equal({#3/12/2026#.ToOADate(), #4/10/2026#.ToOADate()}, chart.Series("income").Points.Select(Function(point) point.XValue))
        form.Close()
    End Sub

    <Fact>
    Public Sub WithoutAFileTheChartHasNoPoints()
        InNewFolder()
        Dim form = Open(New WindowsApplication1.Form2())
        form.Button1.PerformClick()
        Dim chart = CType(form.Controls(2), Chart)
        Assert.Empty(chart.Series("expences").Points)
        Assert.Empty(chart.Series("income").Points)
        form.Close()
    End Sub

End Class
