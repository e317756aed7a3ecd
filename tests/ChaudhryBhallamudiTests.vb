Public Class ChaudhryBhallamudiTests

    ' Compound trapezoid: main channel L0 = 2, k0 = 1, lm = 1, n0 = 0.015, β0 = 1.05; a berm each
    ' side with L = 5, k = 1, ls = 1, n = 0.03, and the second-level berm boxes left empty. Am1 =
    ' (2 + 1)·1 = 3 m², T0 = 2 + 2·1 = 4 m. Scale s shrinks it as a model: lengths times s, n
    ' times s^(1/6) and Q times s^(5/2), so depths found scale by s.
    Friend Shared Function Simular(Q As Double, Optional s As Double = 1) As Global.Programa.My.MyProject.MyForms
        Dim forms = Formas()
        forms.Form1.Show()
        forms.Form1.bChaudhryBhallamudi.PerformClick()
        Dim f8 = forms.Form8
        f8.cbox1.SelectedIndex = 0
        f8.rbn0.Checked = True
        f8.rbn1.Checked = True
        f8.rbn2.Checked = True
        Dim n = s ^ (1 / 6)
        Escribir(f8.txtL0, 2 * s, f8.txtk0, "1", f8.txtlm, s, f8.txtn0, 0.015 * n, f8.txtbeta0, "1.05",
                 f8.txtL1, 5 * s, f8.txtk1, "1", f8.txtls1, s, f8.txtn1, 0.03 * n,
                 f8.txtL2, 5 * s, f8.txtk2, "1", f8.txtn2, 0.03 * n,
                 f8.txtL3, "", f8.txtk3, "", f8.txtls3, "", f8.txtL4, "", f8.txtk4, "")
        f8.bvisualizar.PerformClick()
        f8.bresultados.PerformClick()
        Escribir(forms.Form9.txtQ, Q * s ^ 2.5)
        forms.Form9.bsimular2.PerformClick()
        Return forms
    End Function

    <Fact>
    Public Sub SimularDaElCriterioKaYCmaxYEncontrarDaElTiranteDelCauceConKaMayorQueUno()
        Dim forms = Simular(6)
        Dim f9 = forms.Form9
        ' Ka = g Am1³ / (Q² T0) = 9.81·27 / (36·4) = 1.8394.
        Cerca(1.8394, f9.txtKa, 0.00005)
        ' Depths step 0.02 m up to lm + ls1 = 2. Below lm C is 0. At lm only the main channel is
        ' wet, so K0/∑K = 1, its derivative is 0 and C = β0 Am1³ / A³ = β0 = 1.05. Above lm, C from
        ' the method's bracket Σ βi Ki² Ti / (∑K Ai)² − 2 Σ βi Ki / (∑K Ai) · d/dy(Ki/∑K), times
        ' Am1³ / (A T0): 1.3178 at 1.02 (the largest up to lm + ls1, so Cmax), 1.0288 at 1.10 and
        ' 0.0309 at 2.00.
        Dim criterio = Function(fila As Integer) CDbl(f9.Table1.Rows(fila - 1).Cells(45).Value)
        Assert.Equal(100, f9.Table1.Rows.Count)
        Assert.Equal(0, criterio(49))
        Assert.InRange(criterio(50), 1.0499, 1.0501)
        Assert.InRange(criterio(51), 1.3177, 1.3179)
        Assert.InRange(criterio(55), 1.0287, 1.0289)
        Assert.InRange(criterio(100), 0.0308, 0.031)
        Cerca(1.3178, f9.txtCmax, 0.00005)

        ' Ka > Cmax: only the main-channel depth, by bisection on [0, lm] of A³/T = β0 Q²/g:
        ' (2 + y)³ y³ / (2 + 2y) = 1.05·36/9.81 gives y = 0.85070. No marching, so 0 passes.
        f9.bencontraryc2.PerformClick()
        Dim f11 = forms.Form11
        Cerca(0.8507, f11.txtyc1, 0.00005)
        For Each caja In {f11.txtyc2, f11.txtyc3, f11.txtyc4, f11.txtyc5, f11.txtyc6, f11.txtyc7}
            Cerca(0, caja, 0)
        Next
        Assert.Equal("0", f11.txtIteraciones.Text)

        ' An empty flow reads as 0 and gets the "Introduce un valor de Gasto" message.
        Escribir(f9.txtQ, "")
        Assert.Equal(1, Avisos(Sub() f9.bsimular2.PerformClick()))
        CerrarTodo()

        ' Q = 8: Ka = 9.81·27 / (64·4) = 1.0347 is above 1 but below β0, so A³/T at lm, 6.75, falls
        ' short of β0 Q²/g = 6.8502. [0, lm] holds no root: the bisection closes on 0 and yc1 is 0.
        forms = Simular(8)
        forms.Form9.bencontraryc2.PerformClick()
        Cerca(0, forms.Form11.txtyc1, 0)
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub EncontrarDaLosTirantesDeLaSeccionCompuestaConKaMenorQueCmax()
        Dim forms = Simular(10)
        ' Ka = 9.81·27 / (100·4) = 0.6622 < 1 and < Cmax = 1.3178.
        Cerca(0.6622, forms.Form9.txtKa, 0.00005)
        forms.Form9.bencontraryc2.PerformClick()
        Dim f11 = forms.Form11
        ' No bisection (Ka < 1). g A / Q² − bracket = 0 has one root above lm, at y = 1.184721,
        ' where the residual rises 2.93 per metre; the march in steps of 0.000005 m from lm stops
        ' once |residual| < 0.0001, 0.0000341 m below it: (1.184721 − 0.0000341 − 1) / 0.000005
        ' rounds up to 36938 passes. The next row starts 0.01 m higher and climbs to the top, 2 m,
        ' with no root, so yc3 stays 0: (2 − 1.18469 − 0.01) / 0.000005 = 161062 passes more.
        Cerca(0, f11.txtyc1, 0)
        Cerca(1.1847, f11.txtyc2, 0.00005)
        Cerca(0, f11.txtyc3, 0)
        Assert.InRange(CInt(f11.txtIteraciones.Text), 198000 - 2, 198000 + 2)
        CerrarTodo()

        ' The same at 1:10: the residual is 1000 times larger and one step changes it by 0.15, far
        ' more than the band of 0.0002, so the row stops where the residual changes sign, on the
        ' step past 0.1184721.
        forms = Simular(10, 0.1)
        forms.Form9.bencontraryc2.PerformClick()
        f11 = forms.Form11
        Cerca(0.11847, f11.txtyc2, 0.00005)
        Cerca(0, f11.txtyc3, 0)
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub GraficarMuestraLaCurvaCYLaLineaKaDesdeLm()
        Dim forms = Simular(10)
        forms.Form9.bgraficar2.PerformClick()
        Dim f10 = forms.Form10
        Assert.True(f10.Visible)
        ' One point per depth from lm = 1 to 2 in steps of 0.02: 51 points. C rounded to three
        ' decimals as Simular keeps it: 1.050 at lm, 1.318 at 1.02, 0.031 at 2; Ka = 0.662175
        ' at every depth.
        Dim c = f10.ChartCyB.Series("C").Points
        Dim ka = f10.ChartCyB.Series("Ka").Points
        Assert.Equal(51, c.Count)
        Assert.Equal(51, ka.Count)
        Assert.Equal({1.0, 1.05}, {c(0).X, c(0).Y})
        Assert.Equal({1.02, 1.318}, {c(1).X, c(1).Y})
        Assert.Equal({2.0, 0.031}, {c(50).X, c(50).Y})
        Assert.All(ka, Sub(p) Assert.InRange(p.Y, 0.662174, 0.662176))
        Assert.Equal(c.Select(Function(p) p.X), ka.Select(Function(p) p.X))
        Cerca(0.6622, f10.txtKa, 0.00005)
        Cerca(1.3178, f10.txtCmax, 0.00005)
        CerrarTodo()
    End Sub

End Class
