' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono assembly is an empty shell (every member throws).
' A chart renderer is not rebuilt: the chart keeps its areas, legends and series and the points bound to them, and draws nothing.
Namespace Global.System.Windows.Forms.DataVisualization.Charting
    Public Enum SeriesChartType
        Point
        Line
        Column
        Area
        Radar
    End Enum
    Public Class LabelStyle
        Public Property Interval As Double
    End Class
    Public Class Axis
        Public Property LabelStyle As New LabelStyle
    End Class
    Public Class ChartArea
        Public Property Name As String
        Public Property AxisX As New Axis
    End Class
    Public Class Legend
        Public Property Name As String
    End Class
    Public Class DataPointCollection
        Public X As New List(Of Object), Y As New List(Of Object)
        ''' <summary>
        ''' Only the first Y array is kept; the library's DataBindXY gives each point one Y value
        ''' from every array passed.
        ''' </summary>
        Public Sub DataBindXY(xs As IEnumerable, ParamArray ys() As IEnumerable)
            X.Clear() : Y.Clear()
            For Each v In xs : X.Add(v) : Next
            For Each v In ys(0) : Y.Add(v) : Next
        End Sub
    End Class
    Public Class Series
        Public Sub New()
        End Sub
        Public Sub New(n As String)
            Name = n
        End Sub
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public ReadOnly Property Points As New DataPointCollection
    End Class
    Public Class SeriesCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of Series)
        Default Public Overloads ReadOnly Property Item(n As String) As Series
            Get
                Return Me.First(Function(s) s.Name = n)
            End Get
        End Property
        ''' <summary>
        ''' Duplicate names are accepted here, while the library throws ArgumentException for a name
        ''' already in the collection.
        ''' </summary>
        Public Overloads Function Add(n As String) As Series
            Dim s As New Series(n) : Add(s) : Return s
        End Function
    End Class
    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize
        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection
        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
