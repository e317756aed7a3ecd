Public Class NEquivalenteTests

    ' Compound trapezoid: main channel L0 = 2, k0 = 1, lm = 1; a first-level berm each side with
    ' L = 3, k = 1, ls = 1; bank height lm + ls1 = 2. The n of each piece differs, so the three
    ' methods give three Ne. The second-level berm boxes and the single n box are left empty,
    ' which reads as 0.
    Private Sub GenerarSeccion(forms As Global.Programa.My.MyProject.MyForms)
        Dim f6 = forms.Form6
        f6.cbox1.SelectedIndex = 0
        Escribir(f6.txtL0, "2", f6.txtk0, "1", f6.txtlm, "1", f6.txtL1, "3", f6.txtk1, "1", f6.txtls1, "1",
                 f6.txtL2, "3", f6.txtk2, "1", f6.txtls2, "1", f6.txtL3, "", f6.txtk3, "", f6.txtls3, "")
        f6.bvisualizar.PerformClick()
        f6.bvaloresn.PerformClick()
        Dim f7 = forms.Form7
        Escribir(f7.txtn0a, "0.02", f7.txtn0b, "0.02", f7.txtn0c, "0.015", f7.txtn1a, "0.03", f7.txtn1b, "0.035",
                 f7.txtn2a, "0.03", f7.txtn2b, "0.035", f7.txtNunico, "")
        f7.bvaloresn.PerformClick()
        f7.Close()
    End Sub

    <Fact>
    Public Sub ResultadosDaYnNeAPVEConCadaMetodo()
        Dim forms = Formas()
        forms.Form1.Show()
        forms.Form1.bHortonEinstein.PerformClick()
        Dim f6 = forms.Form6
        GenerarSeccion(forms)

        ' Without known slope and flow: the bankfull section, y = 2. A = 2 (1/2 + 1) + 2·2 + 2 (1/2
        ' + 3) = 14 m²; P = 2√2 + 2 + 2 (√2 + 3) = 13.6569 m. Horton y Einstein: Ne = (Σ Pi ni^1.5
        ' / P)^(2/3) = 0.028486. V = 0 and E = y.
        f6.bresultados.PerformClick()
        Cerca(2.0, f6.txtyn, 0.00005)
        Cerca(14.0, f6.txtA, 0.00005)
        Cerca(13.6569, f6.txtP, 0.00005)
        Cerca(0.028486, f6.txtNe, 0.000001)
        Cerca(0, f6.txtV, 0)
        Cerca(2.0, f6.txtE, 0.00005)

        ' Q = 10 m³/s, So = 0.001: yn solves Q = A R^(2/3) So^(1/2) / Ne(yn), worked out by
        ' bisection on the same pieces. Mûhlhofer: Ne = (Σ Pi ni² / P)^(1/2); Lotter, with its 0.00001
        ' guards: Ne = P R^(5/3) / Σ (Pi Ri^(5/3) / ni). The program climbs in steps of 0.00001 m and stops
        ' within 0.002 m³/s of Q, so yn lies just below the root; V = Q / A, E = yn + V² / 2g.
        f6.rbSI.Checked = True
        ' An empty flow box reads as 0 and gets the "Ingresar gasto" message.
        Escribir(f6.txtQ, "", f6.txtSo, "0.001")
        Assert.Equal(1, Avisos(Sub() f6.bresultados.PerformClick()))
        Escribir(f6.txtQ, "10", f6.txtSo, "0.001")
        Dim esperados = {
            New With {.Boton = forms.Form1.bHortonEinstein, .Metodo = "Horton y Einstein", .yn = 1.6863, .Ne = 0.028379, .A = 10.334, .P = 12.7696, .V = 0.9677, .E = 1.734},
            New With {.Boton = forms.Form1.bMuhlhofer, .Metodo = "Mûhlhofer", .yn = 1.69757, .Ne = 0.028921, .A = 10.4623, .P = 12.8015, .V = 0.9558, .E = 1.7441},
            New With {.Boton = forms.Form1.bLotter, .Metodo = "Lotter", .yn = 1.35959, .Ne = 0.014582, .A = 6.7252, .P = 11.8455, .V = 1.4869, .E = 1.4723}}
        For Each caso In esperados
            caso.Boton.PerformClick()
            f6.bresultados.PerformClick()
            Assert.Equal(caso.Metodo, f6.lblN.Text)
            Cerca(caso.yn, f6.txtyn, 0.0004)
            Cerca(caso.Ne, f6.txtNe, 0.000004)
            Cerca(caso.A, f6.txtA, 0.004)
            Cerca(caso.P, f6.txtP, 0.001)
            Cerca(caso.V, f6.txtV, 0.0005)
            Cerca(caso.E, f6.txtE, 0.0005)
        Next

        ' A river, main channel L0 = 20, k0 = 1, lm = 5, flood plains L = 50, k = 2, ls = 3, with Q =
        ' 1500 m³/s and So = 0.005: by bisection yn = 6.727778, where one step of 0.00001 m raises
        ' Qn by 0.0093 m³/s, more than the 0.004 band. The climb stops on the step that passes Q,
        ' with no overflow message: A = 355.5815, Ne = 0.030929, V = 4.2184, E = 7.6348.
        forms.Form1.bHortonEinstein.PerformClick()
        Escribir(f6.txtL0, "20", f6.txtk0, "1", f6.txtlm, "5", f6.txtL1, "50", f6.txtk1, "2", f6.txtls1, "3",
                 f6.txtL2, "50", f6.txtk2, "2", f6.txtls2, "3", f6.txtQ, "1500", f6.txtSo, "0.005")
        f6.bvisualizar.PerformClick()
        Assert.Equal(0, Avisos(Sub() f6.bresultados.PerformClick()))
        Cerca(6.72778, f6.txtyn, 0.00006)
        Cerca(355.5815, f6.txtA, 0.005)
        Cerca(0.030929, f6.txtNe, 0.000001)
        Cerca(4.2184, f6.txtV, 0.0001)
        Cerca(7.6348, f6.txtE, 0.0001)
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub SeccionesHerraduraYCircularLlenas()
        Dim forms = Formas()
        forms.Form1.Show()
        forms.Form1.bHortonEinstein.PerformClick()
        Dim f6 = forms.Form6
        f6.cbox1.SelectedIndex = 2
        Escribir(f6.txtk0, "2", f6.txtlm, "1.5")
        f6.bvisualizar.PerformClick()
        f6.bvaloresn.PerformClick()
        Escribir(forms.Form7.txtNunico, "0.015")
        forms.Form7.bvaloresn.PerformClick()
        f6.bresultados.PerformClick()
        ' Horseshoe D = 2 full to y = 1.5: the whole section, 0.82932 D², less the dry segment of
        ' its top circle (radius D/2, half-angle θ = acos(2y/D − 1) = π/3), (D²/4)(θ − sinθ cosθ):
        ' A = 3.31728 − 0.61418 = 2.7031. P = D (3.26703 − θ) = 4.4397; one piece, so Ne = n.
        Cerca(2.7031, f6.txtA, 0.00005)
        Cerca(4.4397, f6.txtP, 0.00005)
        Cerca(0.015, f6.txtNe, 0.0000005)

        ' Circular, lm read as the radius R = 1 (D0 = 2 R), full to lm: a half circle, A = π R² / 2
        ' = 1.5708 and P = π R = 3.1416.
        f6.cbox1.SelectedIndex = 1
        Escribir(f6.txtlm, "1")
        f6.bvisualizar.PerformClick()
        f6.bresultados.PerformClick()
        Cerca(1.5708, f6.txtA, 0.00005)
        Cerca(3.1416, f6.txtP, 0.00005)
        CerrarTodo()
    End Sub

End Class
