' Loads saved expense and income records from an XML file into DataSet1 when the form opens, then
' totals the records between two chosen dates and shows the balance. Button1 filters both binding
' sources by the date range, sums the filtered grid rows and reveals Button2. Button2 binds two
' charts to the same filtered sources, so it only appears after a total has been computed.
' AddChart builds a separate chart with one series per dataset table.
Imports System.Xml

Public Class isologismos
    ''' <summary>
    ''' The path sits in the user's roaming application data folder; the same file is read on every
    ''' load.
    ''' </summary>
    Dim Xmlstr As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "data.xml")

    Private Sub isologismos_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            If My.Computer.FileSystem.FileExists(Xmlstr) Then
                Dim settings As New XmlReaderSettings()
                ' With DTDs prohibited, a file that contains one makes ReadXml throw, and the
                ' Catch below reports it.
                settings.DtdProcessing = DtdProcessing.Prohibit
                settings.XmlResolver = Nothing
                Using reader As XmlReader = XmlReader.Create(Xmlstr, settings)
                    Me.DataSet1.ReadXml(reader)
                End Using
            End If
        Catch ex As Exception
            ' A missing file is skipped and is not an error; on any failure the dataset keeps
            ' whatever rows it read before the error.
            MsgBox(Err.Description, , "Beehive")
        End Try
        ' Only the end date gets a default, today; the start date keeps its designer value.
        DateTimePicker2.Value = Now
        Button2.Visible = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim income As Double

        Dim cost As Double

        Dim i As Integer

        ' Dates inside # are read month first, so this format keeps month/day order, written with
        ' the invariant culture's "/" and calendar; time of day is dropped, so both bounds are
        ' midnights.
        ExpencesBindingSource.Filter = String.Format(Globalization.CultureInfo.InvariantCulture, "expdate >= #{0:M/dd/yyyy}# AND expDate <= #{1:M/dd/yyyy}#", DateTimePicker1.Value, DateTimePicker2.Value)
        IncomeBindingSource.Filter = String.Format(Globalization.CultureInfo.InvariantCulture, "incdate >= #{0:M/dd/yyyy}# AND incdate <= #{1:M/dd/yyyy}#", DateTimePicker1.Value, DateTimePicker2.Value)

        ' Column 2 is "cost" here and "ammount" below; the hidden grids show only the filtered
        ' rows, so the filters must be set before summing. No rows gives 0, and so does a row
        ' saved without an amount.
        For i = 0 To ExpencesBindingSource.Count - 1
            cost = cost + If(IsDBNull(ExpencesDataGridView.Item(2, i).Value), 0, ExpencesDataGridView.Item(2, i).Value)
        Next
        ' The total is written with the current culture's number format followed by a euro sign.
        TextBox1.Text = cost & "€"


        For i = 0 To IncomeBindingSource.Count - 1
            income = income + If(IsDBNull(IncomeDataGridView.Item(2, i).Value), 0, IncomeDataGridView.Item(2, i).Value)
        Next
        TextBox2.Text = income & "€"
        Button2.Visible = True

        Dim balance As Double
        balance = income - cost
        ' For example, income 100 and cost 150 give a balance of -50, which is shown in red.
        If balance = 0 Then
            sum.ForeColor = Color.Blue
        ElseIf balance > 0 Then
            sum.ForeColor = Color.LimeGreen
        ElseIf balance < 0 Then
            sum.ForeColor = Color.Red
        End If
        sum.Text = balance & "€"
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Binding to the filtered sources means the charts plot only the rows inside the chosen
        ' date range.
        Chart1.DataSource = ExpencesBindingSource
        Chart2.DataSource = IncomeBindingSource
        Dim expencesSeries As DataVisualization.Charting.Series = Chart1.Series("Series1")
        expencesSeries.Name = "Eξοδα"
        Dim incomeSeries As DataVisualization.Charting.Series = Chart2.Series("Series1")
        incomeSeries.Name = "Εσοδα"
        ' The series is now found by its new name, because "Series1" no longer exists after the
        ' rename.
        Chart1.Series(expencesSeries.Name).XValueMember = "expdate"
        Chart1.Series(expencesSeries.Name).YValueMembers = "cost"

        Chart2.Series(incomeSeries.Name).XValueMember = "incdate"
        Chart2.Series(incomeSeries.Name).YValueMembers = "ammount"
        ' A second run would look up "Series1" again and fail, so the button is disabled after one
        ' click.
        Button2.Enabled = False
    End Sub


    Public Sub AddChart(ByVal ChartData As System.Data.DataSet)
        Dim I As Integer
        Dim X As Integer
        Dim Series() As DataVisualization.Charting.Series
        InitializeComponent()
        Dim ChartArea As New DataVisualization.Charting.ChartArea
        Dim Legend As New DataVisualization.Charting.Legend

        ' Each table gets one series; a dataset with no tables gives an empty array and a chart
        ' with no series.
        ReDim Series(ChartData.Tables.Count - 1)
        Dim Chart As New DataVisualization.Charting.Chart
        Me.Controls.Add(Chart)
        Chart.ChartAreas.Add(ChartArea)
        Chart.Legends.Add(Legend)
        For I = 0 To ChartData.Tables.Count - 1
            Series(I) = New DataVisualization.Charting.Series
            Series(I).Name = ChartData.Tables(I).TableName
            Chart.Series.Add(Series(I).Name)
            With Chart.Series.Item(Series(I).Name)
                For X = 0 To ChartData.Tables(I).Rows.Count - 1
                    ' Column 0 of each row is the X value and column 1 is the Y value.
                    .Points.AddXY(ChartData.Tables(I).Rows(X).Item(0), ChartData.Tables(I).Rows(X).Item(1))
                Next
            End With
        Next
        ' Docking with Fill makes the new chart take up the whole form.
        Chart.Dock = DockStyle.Fill
        Chart.TabIndex = 0
    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs)
        AddChart(Me.DataSet1)
    End Sub

 
End Class
