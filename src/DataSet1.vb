''' <summary>
''' The data of every form: hives, their inspections, expenses and income, as one DataSet whose
''' tables, columns and relation come from the schema DataSet1.xsd built into the program.
''' </summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Public Sub New()
        Using schema As IO.Stream = GetType(DataSet1).Assembly.GetManifestResourceStream("WindowsApplication1.DataSet1.xsd")
            ReadXmlSchema(schema)
        End Using
        ' A new row holds the date its picker shows, so the date binding has a value to show.
        For Each dateColumn As String() In {({"hive", "buydate"}), ({"inspect", "insdate"}), ({"expences", "expdate"}), ({"income", "incdate"})}
            Tables(dateColumn(0)).Columns(dateColumn(1)).DefaultValue = Date.Today
        Next
    End Sub
End Class
