' Plain stand-in for the chart control of System.Windows.Forms.DataVisualization, whose Mono build
' throws NotImplementedException (BeginInit, EndInit, DataBind, AddXY). A renderer is not rebuilt: it
' binds each series' points to the rows of DataSource, as the real control does on DataBind and on
' the first paint after DataSource is set, and paints each series as a plain line over its points.
Imports System.Collections
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' This stub holds only three of the real enum's members, so Date has a different underlying
    ''' number here than in the library.
    ''' </summary>
    Public Enum ChartValueType
        Auto
        [Double]
        [Date]
    End Enum

    Public Class ChartNamedElement
        Public Property Name As String
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ' Dates become OLE automation dates, as on the chart's X axis.
        Public Sub AddXY(ByVal xValue As Object, ByVal yValue As Object)
            ' The real AddXY is a function that gives the new point's index and takes any number
            ' of Y values; here it gives nothing and keeps only one Y value.
            Add(New DataPoint With {.XValue = AsDouble(xValue), .YValues = {AsDouble(yValue)}})
        End Sub

        Private Shared Function AsDouble(ByVal value As Object) As Double
            If TypeOf value Is Date Then Return CDate(value).ToOADate()
            Return Convert.ToDouble(value)
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        Public Property XValueMember As String
        Public Property YValueMembers As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    ' Looks its elements up by their current name, so a renamed element is found by the new one.
    Public Class NamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                Dim found As T = Items.FirstOrDefault(Function(element) element.Name = name)
                If found Is Nothing Then Throw New ArgumentException("No chart element is named '" & name & "'.")
                Return found
            End Get
        End Property
    End Class

    Public Class ChartAreaCollection
        Inherits NamedElementCollection(Of ChartArea)
    End Class

    Public Class LegendCollection
        Inherits NamedElementCollection(Of Legend)
    End Class

    Public Class SeriesCollection
        Inherits NamedElementCollection(Of Series)

        Public Overloads Function Add(ByVal name As String) As Series
            Dim series As New Series With {.Name = name}
            Add(series)
            Return series
        End Function
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private dataSourceValue As Object
        Private bindOnPaint As Boolean

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property Series As New SeriesCollection

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Property DataSource As Object
            Get
                Return dataSourceValue
            End Get
            Set(ByVal value As Object)
                dataSourceValue = value
                bindOnPaint = True
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Fills the points of each series that names its members from the rows of DataSource.
        Public Sub DataBind()
            bindOnPaint = False
            Dim rows As IEnumerable = TryCast(ListBindingHelper.GetList(dataSourceValue), IEnumerable)
            If rows Is Nothing Then Return
            For Each line As Series In Series
                If String.IsNullOrEmpty(line.XValueMember) OrElse String.IsNullOrEmpty(line.YValueMembers) Then Continue For
                line.Points.Clear()
                For Each row As Object In rows
                    Dim fields As PropertyDescriptorCollection = TypeDescriptor.GetProperties(row)
                    ' A row without a value is an empty point on the real control: nothing is drawn.
                    Dim value As Object = fields(line.YValueMembers).GetValue(row)
                    If Not IsDBNull(value) Then line.Points.AddXY(fields(line.XValueMember).GetValue(row), value)
                Next
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If bindOnPaint Then DataBind()
            Dim points As DataPoint() = Series.SelectMany(Function(line) line.Points).ToArray()
            If points.Length = 0 Then Return
            Dim minX As Double = points.Min(Function(p) p.XValue), maxX As Double = points.Max(Function(p) p.XValue)
            Dim minY As Double = Math.Min(0, points.Min(Function(p) p.YValues(0))), maxY As Double = points.Max(Function(p) p.YValues(0))
            Dim area As Rectangle = ClientRectangle
            area.Inflate(-10, -10)
            Dim place = Function(p As DataPoint) New PointF(
                CSng(area.Left + If(maxX = minX, area.Width / 2, (p.XValue - minX) / (maxX - minX) * area.Width)),
                CSng(area.Bottom - If(maxY = minY, 0, (p.YValues(0) - minY) / (maxY - minY) * area.Height)))
            Dim colours As Color() = {Color.SteelBlue, Color.OrangeRed, Color.SeaGreen}
            For i As Integer = 0 To Series.Count - 1
                Dim line As PointF() = Series(i).Points.OrderBy(Function(p) p.XValue).Select(place).ToArray()
                Using pen As New Pen(colours(i Mod colours.Length), 2)
                    If line.Length > 1 Then e.Graphics.DrawLines(pen, line) Else If line.Length = 1 Then e.Graphics.DrawEllipse(pen, line(0).X - 2, line(0).Y - 2, 4, 4)
                End Using
            Next
        End Sub
    End Class

End Namespace
