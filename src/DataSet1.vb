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
        Tables("hive").Columns("buydate").DefaultValue = Date.Today
        Tables("inspect").Columns("insdate").DefaultValue = Date.Today
        Tables("expences").Columns("expdate").DefaultValue = Date.Today
        Tables("income").Columns("incdate").DefaultValue = Date.Today
    End Sub
End Class
