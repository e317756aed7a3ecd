Imports System.Windows.Forms.DataVisualization.Charting
Public Class Form5
 

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Plots only the last PuntosGrafica divisions, e.g. Divisiones=20, PuntosGrafica=5 gives
        ' C=16..20.
        For C As Integer = Variables.Divisiones - Variables.PuntosGrafica + 1 To Variables.Divisiones
            ' Height is Y; series names must match those set in the designer.
            ChartByS.Series("FB").Points.AddXY(Variables.FB(C), Variables.Y(C))
            ChartByS.Series("FB/Fm").Points.AddXY(Variables.FBFm(C), Variables.Y(C))
            ChartByS.Series("E (m)").Points.AddXY(Variables.Ee(C), Variables.Y(C))
            ChartByS.Series("1").Points.AddXY(1, Variables.Y(C))
        Next
    End Sub
End Class
