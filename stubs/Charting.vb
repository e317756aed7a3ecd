' Stand-in for the framework's chart control (System.Windows.Forms.DataVisualization), which Mono
' does not implement. It holds only the members that Form5 and Form10 use and hands the drawing on
' to ZedGraph: each Series is a line through its points, in its Color, named in the legend.

Public Enum SeriesChartType
    Spline
End Enum

Public Class Grid
    Public Property Enabled As Boolean
End Class

Public Class TickMark
    Public Property Enabled As Boolean
End Class

Public Class Axis
    Public Property Title As String = ""
    Public Property TitleFont As Font
    Public ReadOnly Property MinorGrid As New Grid
    Public ReadOnly Property MinorTickMark As New TickMark

    Friend Sub Aplicar(eje As ZedGraph.Axis)
        eje.Title.Text = Title
        If TitleFont IsNot Nothing Then
            eje.Title.FontSpec.Family = TitleFont.Name
            eje.Title.FontSpec.Size = TitleFont.SizeInPoints
        End If
        eje.MinorGrid.IsVisible = MinorGrid.Enabled
        eje.MinorTic.IsAllTics = MinorTickMark.Enabled
    End Sub
End Class

Public Class ChartArea
    Public Property Name As String
    Public ReadOnly Property AxisX As New Axis
    Public ReadOnly Property AxisY As New Axis
End Class

Public Class Legend
    Public Property Name As String
    Public Property Title As String
    Public Property Font As Font
    Public Property IsTextAutoFit As Boolean
End Class

Public Class DataPointCollection
    Inherits PointPairList

    Public Sub AddXY(xValue As Double, yValue As Double)
        Add(xValue, yValue)
    End Sub
End Class

Public Class Series
    Public Property Name As String
    Public Property ChartArea As String
    Public Property Legend As String
    Public Property ChartType As SeriesChartType
    Public Property Color As Color
    Public Property BorderColor As Color
    Public Property Font As Font
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class SeriesCollection
    Inherits Collection(Of Series)

    Default Public Overloads ReadOnly Property Item(name As String) As Series
        Get
            Return Me.First(Function(s) s.Name = name)
        End Get
    End Property
End Class

Public Class Chart
    Inherits ZedGraphControl
    Implements ISupportInitialize

    Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
    Public ReadOnly Property Legends As New Collection(Of Legend)
    Public ReadOnly Property Series As New SeriesCollection
    Public Property BackSecondaryColor As Color

    Public Sub New()
        GraphPane.Title.IsVisible = False
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    ' The curves are laid anew from the series at each paint, so points added after the form
    ' loads are drawn too.
    Protected Overrides Sub OnPaint(e As Windows.Forms.PaintEventArgs)
        Dim pane = GraphPane
        pane.CurveList.Clear()
        If ChartAreas.Count > 0 Then
            ChartAreas(0).AxisX.Aplicar(pane.XAxis)
            ChartAreas(0).AxisY.Aplicar(pane.YAxis)
        End If
        For Each s In Series
            Dim curva = pane.AddCurve(s.Name, s.Points, s.Color, SymbolType.None)
            curva.Line.IsSmooth = s.ChartType = SeriesChartType.Spline
        Next
        pane.AxisChange(e.Graphics)
        MyBase.OnPaint(e)
    End Sub
End Class
