Public Class Form2
    Dim Xmlstr As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "data.xml")

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without the file, no rows are read.
        If My.Computer.FileSystem.FileExists(Xmlstr) = True Then
            DataSet1.ReadXml(Xmlstr)
        End If
        Try
        Catch ex As Exception
            MsgBox(Err.Description, "Beehive")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        New1(DataSet1)

    End Sub


    Public Sub New1(ByVal ChartData As DataSet)

        ' Calling InitializeComponent again builds a second set of designer controls and a new
        ' DataSet1 field; ChartData still refers to the set passed in.
        Call InitializeComponent()
        'Build ChartArea and Legend
        Dim chartArea1 As New System.Windows.Forms.DataVisualization.Charting.ChartArea

        Dim length As Double
        Dim income As Double
        Dim legend1 As New System.Windows.Forms.DataVisualization.Charting.Legend

        Dim chart As New System.Windows.Forms.DataVisualization.Charting.Chart

        Me.Controls.Add(chart)
        chart.ChartAreas.Add(chartArea1)
        chart.Legends.Add(legend1)
        ChartData.Tables.Add("expences")
        ChartData.Tables.Add("income")
        Dim expencesSeries As New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim incomeSeries As New System.Windows.Forms.DataVisualization.Charting.Series()

        ' Tables(2) and Tables(3) are the two tables just added only if ChartData held exactly two
        ' tables before.
        expencesSeries.Name = ChartData.Tables(2).TableName
        incomeSeries.Name = ChartData.Tables(3).TableName

        ' The loops below look series up by these names.
        chart.Series.Add(expencesSeries.Name)
        chart.Series.Add(incomeSeries.Name)

        For sales As UInt16 = 0 To ChartData.Tables(2).Rows.Count - 1


            ' Columns are read by position: column 2 gives the plotted amount, column 4 the X
            ' value.
            length = ChartData.Tables(2).Rows(sales).Item(2)

            chart.Series(expencesSeries.Name).Points.AddXY(ChartData.Tables(2).Rows(sales).Item(4), length)


        Next

        For sales As UInt16 = 0 To ChartData.Tables(3).Rows.Count - 1


            income = ChartData.Tables(3).Rows(sales).Item(2)

            chart.Series(incomeSeries.Name).Points.AddXY(ChartData.Tables(3).Rows(sales).Item(4), income)


        Next

        chart.Dock = DockStyle.Fill
        chart.TabIndex = 0

    End Sub

End Class
