' Fills the ChartByS chart when the form loads, plotting each series' values as X against the
' division's Y value, so the profiles run vertically.
Imports System.Windows.Forms.DataVisualization.Charting
Public Class Form5
 

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Plots only the last PuntosGrafica divisions, e.g. Divisiones=20, PuntosGrafica=5 gives
        ' I=16..20.
        For I As Integer = Variables.Divisiones - Variables.PuntosGrafica + 1 To Variables.Divisiones
            ChartByS.Series("FB").Points.AddXY(Variables.FB(I), Variables.Y(I))
            ChartByS.Series("FB/Fm").Points.AddXY(Variables.FBFm(I), Variables.Y(I))
            ChartByS.Series("E (m)").Points.AddXY(Variables.Ee(I), Variables.Y(I))
            ' A constant X of 1 at every plotted Y draws a vertical reference line.
            ChartByS.Series("1").Points.AddXY(1, Variables.Y(I))
        Next
    End Sub
End Class
