''' <summary>
''' Loads saved records from data.xml into DataSet1 when the form opens, then draws them as a chart
''' on demand. Each Button1 click passes DataSet1 to AddChart, which puts a new Chart control on the
''' form with one series for each table at positions 2 and 3. Tables and columns are read by
''' position, so the XML's layout decides what is plotted.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Per-user path under the roaming application data folder; the load step reads it only when
    ''' the file exists.
    ''' </summary>
    Dim Xmlstr As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "data.xml")

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If My.Computer.FileSystem.FileExists(Xmlstr) = True Then
                DataSet1.ReadXml(Xmlstr)
            End If
        Catch ex As Exception
            ' On a read failure the error text is shown and the form stays open with whatever
            ' DataSet1 already holds.
            MsgBox(Err.Description, , "Beehive")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        AddChart(DataSet1)

    End Sub


    Public Sub AddChart(ByVal ChartData As DataSet)

        'Build ChartArea and Legend
        Dim chartArea1 As New System.Windows.Forms.DataVisualization.Charting.ChartArea

        Dim cost As Double
        Dim income As Double
        Dim legend1 As New System.Windows.Forms.DataVisualization.Charting.Legend

        Dim chart As New System.Windows.Forms.DataVisualization.Charting.Chart

        Me.Controls.Add(chart)
        chart.ChartAreas.Add(chartArea1)
        chart.Legends.Add(legend1)
        ' A missing table is appended with no rows or columns.
        If Not ChartData.Tables.Contains("expences") Then ChartData.Tables.Add("expences")
        If Not ChartData.Tables.Contains("income") Then ChartData.Tables.Add("income")
        Dim expencesSeries As New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim incomeSeries As New System.Windows.Forms.DataVisualization.Charting.Series()

        ' In DataSet1, Tables(2) and Tables(3) are expences and income, as read from the file.
        expencesSeries.Name = ChartData.Tables(2).TableName
        incomeSeries.Name = ChartData.Tables(3).TableName

        chart.Series.Add(expencesSeries.Name)
        chart.Series.Add(incomeSeries.Name)

        For i As Integer = 0 To ChartData.Tables(2).Rows.Count - 1


            ' Columns are read by position: column 2 gives the plotted amount (0 when none was
            ' entered), column 4 the X value.
            cost = If(IsDBNull(ChartData.Tables(2).Rows(i).Item(2)), 0, ChartData.Tables(2).Rows(i).Item(2))

            ' A row with 3 in column 4 and 12.5 in column 2 adds the point (3, 12.5).
            chart.Series(expencesSeries.Name).Points.AddXY(ChartData.Tables(2).Rows(i).Item(4), cost)


        Next

        ' Income rows follow the same column rule as expences.
        For i As Integer = 0 To ChartData.Tables(3).Rows.Count - 1


            income = If(IsDBNull(ChartData.Tables(3).Rows(i).Item(2)), 0, ChartData.Tables(3).Rows(i).Item(2))

            chart.Series(incomeSeries.Name).Points.AddXY(ChartData.Tables(3).Rows(i).Item(4), income)


        Next

        chart.Dock = DockStyle.Fill
        chart.TabIndex = 0

    End Sub

End Class
