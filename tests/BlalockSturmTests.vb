Public Class BlalockSturmTests

    ' Main channel L0 = 2, k0 = 1, lm = 1, n0 = 0.015, α0 = 1.1; first-level berms L = 5, k = 1,
    ' n = 0.03, α = 1 with ls1 and ls2 as given; second-level berms L = 4, k = 1, n = 0.035, α = 1
    ' with ls3 and ls4 (dry where ls is 0). Q = 7.2 m³/s, 100 divisions. Scale s shrinks it as a
    ' model: lengths times s, n times s^(1/6) and Q times s^(5/2), so depths found scale by s.
    Private Shared Function Simular(ls1 As Double, ls2 As Double, ls3 As Double, ls4 As Double, Optional s As Double = 1) As Global.Programa.My.MyProject.MyForms
        Dim forms = Formas()
        forms.Form1.Show()
        forms.Form1.bBlalockSturm.PerformClick()
        Dim f2 = forms.Form2
        f2.cbox1.SelectedIndex = 0
        For Each rb In {f2.rbn0, f2.rbn1, f2.rbn2, f2.rbn3, f2.rbn4}
            rb.Checked = True
        Next
        Dim n = s ^ (1 / 6)
        Escribir(f2.txtL0, 2 * s, f2.txtk0, "1", f2.txtlm, s, f2.txtn0, 0.015 * n, f2.txtalpha0, "1.1",
                 f2.txtL1, 5 * s, f2.txtk1, "1", f2.txtls1, ls1 * s, f2.txtn1, 0.03 * n,
                 f2.txtL2, 5 * s, f2.txtk2, "1", f2.txtls2, ls2 * s, f2.txtn2, 0.03 * n,
                 f2.txtL3, 4 * s, f2.txtk3, "1", f2.txtls3, ls3 * s, f2.txtn3, 0.035 * n,
                 f2.txtL4, 4 * s, f2.txtk4, "1", f2.txtls4, ls4 * s, f2.txtn4, 0.035 * n)
        f2.bvisualizar.PerformClick()
        f2.bresultados.PerformClick()
        Escribir(forms.Form3.txtQ, 7.2 * s ^ 2.5)
        forms.Form3.bsimular.PerformClick()
        Return forms
    End Function

    <Fact>
    Public Sub SimularDaLaTablaQUyQLConBermasIguales()
        Dim forms = Simular(1, 1, 0, 0)
        Dim f3 = forms.Form3
        Dim celda = Function(fila As Integer, columna As Integer) CDbl(f3.Table1.Rows(fila - 1).Cells(columna).Value)
        Assert.Equal(100, f3.Table1.Rows.Count)
        ' At lm (row 50) only the main channel is wet: α = α0 = 1.1, and FB is its Froude number
        ' √(α0 Q² T0 / (g A³)) = 7.2 / QU = 0.92799, so FB/Fm = 1. A = 3, T0 = 4.
        Assert.Equal(1.0, celda(50, 0))
        Assert.InRange(celda(50, 25), 1.0999, 1.1001)
        Assert.InRange(celda(50, 39), 0.9279, 0.9281)
        Assert.InRange(celda(50, 40), 0.9999, 1.0001)
        ' At 1.02 the berms are wet: α = A² Σ αi Ki³/Ai² / (∑K)³ = 1.23581.
        Assert.InRange(celda(51, 25), 1.2358, 1.2359)
        ' QU = √(g A³ / (α0 T0)) at lm = √(9.81·27 / 4.4) = 7.7587. QL = QU / max FB/Fm above lm;
        ' FB from the method's σ1, σ2, σ3 peaks at 1.04 with FB/Fm = 1.12519: QL = 6.8955.
        Cerca(7.7587, f3.txtQU, 0.00005)
        Cerca(6.8955, f3.txtQL, 0.00005)

        ' Empty boxes for the dry second-level berms read as 0 and give the same QU; an empty
        ' flow reads as 0 and gets the "Introduce un valor de Gasto" message.
        Dim f2 = forms.Form2
        Escribir(f2.txtL3, "", f2.txtk3, "", f2.txtls3, "", f2.txtL4, "", f2.txtk4, "", f2.txtls4, "")
        f2.bvisualizar.PerformClick()
        f3.bsimular.PerformClick()
        Cerca(7.7587, f3.txtQU, 0.00005)
        Escribir(f3.txtQ, "")
        Assert.Equal(1, Avisos(Sub() f3.bsimular.PerformClick()))
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub SimularDaQUyQLConBermasDistintas()
        Dim f3 = Simular(0.5, 1, 1, 0.5).Form3
        ' Levels lm = 1, lm + ls1 = 1.5 and lm + ls2 = 2. QU comes from the higher level, y = 2:
        ' A = 7 + 5.375 + 5.5 + 2.125 = 20 m², T = 4 + 5.5 + 6 + 4.5 = 20 m, α = 2.24128, so QU =
        ' √(9.81·20³ / (2.24128·20)) = 41.8424. QL = 7.7587 / 1.12085, the largest FB/Fm (at 1.05,
        ' against Fm at lm) = 6.9222.
        Assert.Equal(100, f3.Table1.Rows.Count)
        Cerca(41.8424, f3.txtQU, 0.00005)
        Cerca(6.9222, f3.txtQL, 0.00005)
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub EncontrarDaLosTirantesCriticosYLasIteraciones()
        Dim forms = Simular(1, 1, 0, 0)
        forms.Form3.bencontraryc.PerformClick()
        Dim f4 = forms.Form4
        ' FB = 1 at 0.958089 (main channel: α0 Q² T = g A³), 1.007705 and 1.085542, where FB
        ' changes by −1.817, 4.373 and −1.493 per metre. The march from lm/10 in steps of 0.00001 m
        ' stops once |FB − 1| < 0.0001, that is 0.000055, 0.000023 and 0.000067 m before each
        ' root, then goes on 0.01 m higher; the last row climbs to the top, 2 m, with no root, so
        ' yc4 stays 0. Passes: 85804 + 3965 + 6779 + 90452 = 187000.
        Cerca(0.958, f4.txtyc1, 0.00005)
        Cerca(1.0077, f4.txtyc2, 0.00005)
        Cerca(1.0855, f4.txtyc3, 0.00005)
        Cerca(0, f4.txtyc4, 0)
        Assert.InRange(CInt(f4.txtIteraciones.Text), 187000 - 2, 187000 + 2)
        CerrarTodo()

        ' The same at 1:20: FB changes twenty times faster, 0.00036 a step at the first root,
        ' 0.047904, more than the band of 0.0002, so that row stops on the step where FB passes
        ' 1. The next row starts 0.01 m higher, above the roots at 0.0504 and 0.0543, and finds
        ' none.
        forms = Simular(1, 1, 0, 0, 0.05)
        forms.Form3.bencontraryc.PerformClick()
        f4 = forms.Form4
        Cerca(0.0479, f4.txtyc1, 0.00005)
        Cerca(0, f4.txtyc2, 0)
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub GraficarMuestraFBFBFmEYLaLineaUno()
        Dim forms = Simular(1, 1, 0, 0)
        forms.Form3.bgraficar.PerformClick()
        Dim chart = forms.Form5.ChartByS
        Assert.True(forms.Form5.Visible)
        ' FB < 2 from y = 0.64 up, 69 depths, each plotted against y. At the top, y = 2: FB =
        ' 0.194, FB/Fm = 0.209, E = y + α Q² / (2 g A²) = 2.017.
        For Each nombre In {"FB", "FB/Fm", "E (m)", "1"}
            Assert.Equal(69, chart.Series(nombre).Points.Count)
            Assert.Equal(2.0, chart.Series(nombre).Points(68).Y)
        Next
        Assert.Equal(0.194, chart.Series("FB").Points(68).X)
        Assert.Equal(0.209, chart.Series("FB/Fm").Points(68).X)
        Assert.Equal(2.017, chart.Series("E (m)").Points(68).X)
        Assert.All(chart.Series("1").Points, Sub(p) Assert.Equal(1.0, p.X))
        Assert.Equal(0.64, chart.Series("1").Points(0).Y)
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub GraficarNoCambiaLosTirantesDeEncontrar()
        Dim forms = Simular(1, 1, 0, 0)
        ' With ks on the berms their n comes from C, the constant in Form3's box.
        Dim f2 = forms.Form2
        f2.rbks1.Checked = True
        f2.rbks2.Checked = True
        Escribir(f2.txtn1, "0.05", f2.txtn2, "0.05")
        f2.bvisualizar.PerformClick()
        forms.Form3.bsimular.PerformClick()
        Dim tirantes = Function()
                           forms.Form3.bencontraryc.PerformClick()
                           Dim f4 = forms.Form4
                           Dim textos = {f4.txtyc1.Text, f4.txtyc2.Text, f4.txtyc3.Text, f4.txtyc4.Text, f4.txtIteraciones.Text}
                           f4.Close()
                           Return textos
                       End Function
        Dim antes = tirantes()
        forms.Form3.bgraficar.PerformClick()
        Assert.Equal(antes, tirantes())
        CerrarTodo()
    End Sub

End Class
