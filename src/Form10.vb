Public Class Form10
    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim I As Integer
        ' Plots only the last PuntosGrafica indices; e.g. Divisiones=100, PuntosGrafica=20 plots
        ' 81 to 100.
        For I = Divisiones - PuntosGrafica + 1 To Divisiones
            ChartCyB.Series("C").Points.AddXY(Y(I), Cgrafica(I))
            ' Ka is repeated at each Y so it draws as a flat line.
            ChartCyB.Series("Ka").Points.AddXY(Y(I), Ka)
        Next
        txtKa.Text = Format(Ka, "0.0000")
        txtCmax.Text = Format(Cmax, "0.0000")
    End Sub
End Class
