''' <summary>
''' Finds the normal depth of a compound channel cross-section. The section is a central part with
''' up to four side levels, two above each bank. bvisualizar reads the geometry from the text boxes
''' into shared variables, shows a picture for each segment and warns about bad input. bresultados
''' takes those variables and the roughness values, raises the depth in small steps and recomputes
''' area, wetted perimeter, composite roughness Ne and Manning flow until the flow reaches Q. cbox1
''' sets Tipocanal, which must match the geometry entered before bvisualizar runs, because both
''' buttons branch on it.
''' </summary>
Public Class Form6

    Private Sub rbSI_CheckedChanged(sender As Object, e As EventArgs) Handles rbSI.CheckedChanged
        ' The radio button hides itself, so it cannot be unchecked from the form; after this,
        ' every click of bresultados reads Q and So from the boxes shown here.
        rbSI.Visible = False
        lblSo.Visible = True
        lblyn.Visible = True
        lblV.Visible = True
        lblQ.Visible = True
        lblA.Visible = True
        txtSo.Visible = True
        txtyn.Visible = True
        txtV.Visible = True
        txtQ.Visible = True
        txtA.Visible = True
        lblE.Visible = True
        lblP.Visible = True
        txtE.Visible = True
        txtP.Visible = True
    End Sub

    Private Sub cbox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbox1.SelectedIndexChanged

        ' A SelectedIndex of -1 (nothing selected) matches no case and leaves Tipocanal unchanged.
        Select Case cbox1.SelectedIndex
            Case 0
                Tipocanal = 0
                'Indicando las casillas visibles
                Me.Label12.Visible = True
                Me.txtL0.Visible = True
                Me.Label12.Text = "L0 (m)"

                Me.Label11.Visible = True
                Me.txtk0.Visible = True
                Me.Label11.Text = "k0"

                Me.Label10.Visible = True
                Me.txtlm.Visible = True
                Me.Label10.Text = "lm (m)"
            Case 1
                Tipocanal = 1
                'Indicando las casillas invisibles
                Me.Label12.Visible = False
                Me.txtL0.Visible = False

                Me.Label11.Visible = False
                Me.txtk0.Visible = False

                Me.Label10.Visible = True
                Me.txtlm.Visible = True
                ' Here lm is entered as a radius; bvisualizar doubles it into D0.
                Me.Label10.Text = "R (lm)"
            Case 2
                Tipocanal = 2
                'Indicando las casillas invisibles
                Me.Label12.Visible = False
                Me.txtL0.Visible = False

                Me.Label11.Visible = True
                Me.txtk0.Visible = True
                ' The txtk0 box is reused for the diameter, and bvisualizar reads it into D0
                ' rather than k0.
                Me.Label11.Text = "D"

                Me.Label10.Visible = True
                Me.txtlm.Visible = True
                Me.Label10.Text = "lm (m)"
        End Select
    End Sub

    Public Sub bvisualizar_Click(sender As Object, e As EventArgs) Handles bvisualizar.Click
        ' Hides the starting picture so that the segment pictures chosen below can be seen.
        picinicial.Visible = False
        'Declarando variables de lectura
        If Tipocanal = 0 Then
            ' TryParse leaves 0 in its target when the text is empty or invalid, so a blank box
            ' counts as zero, and the picture tests and checks below treat zero as "not present".
            Double.TryParse(txtL0.Text, L0)
            Double.TryParse(txtlm.Text, lm)
            Double.TryParse(txtk0.Text, k0)
        Else
            If Tipocanal = 1 Then
                Double.TryParse(txtlm.Text, lm)
                ' For example, a radius lm = 0.5 gives D0 = 1.
                D0 = 2 * lm
            Else
                If Tipocanal = 2 Then
                    Double.TryParse(txtlm.Text, lm)
                    Double.TryParse(txtk0.Text, D0)
                End If
            End If
        End If
        ' The four side levels are read for every Tipocanal; levels 1 and 3 sit on the ls1 bank
        ' and levels 2 and 4 on the ls2 bank.
        Double.TryParse(txtL1.Text, L1)
        Double.TryParse(txtls1.Text, ls1)
        Double.TryParse(txtk1.Text, k1)

        Double.TryParse(txtL2.Text, L2)
        Double.TryParse(txtls2.Text, ls2)
        Double.TryParse(txtk2.Text, k2)

        Double.TryParse(txtL3.Text, L3)
        Double.TryParse(txtls3.Text, ls3)
        Double.TryParse(txtk3.Text, k3)

        Double.TryParse(txtL4.Text, L4)
        Double.TryParse(txtls4.Text, ls4)
        Double.TryParse(txtk4.Text, k4)

        'Mostrar secciones
        If Tipocanal = 0 Then
            ' Which values are zero picks the picture: L0 = 0 with k0 > 0 shows pic10, both
            ' positive shows pic20, and k0 = 0 with L0 > 0 shows pic30. Any other mix, such as lm
            ' = 0 or a negative k0, hides all five.
            If L0 = 0 And k0 > 0 And lm > 0 Then

                pic10.Visible = True
                pic20.Visible = False
                pic30.Visible = False
                pic40.Visible = False
                pic50.Visible = False

            ElseIf L0 > 0 And k0 > 0 And lm > 0 Then

                pic10.Visible = False
                pic20.Visible = True
                pic30.Visible = False
                pic40.Visible = False
                pic50.Visible = False

            ElseIf L0 > 0 And k0 = 0 And lm > 0 Then

                pic10.Visible = False
                pic20.Visible = False
                pic30.Visible = True
                pic40.Visible = False
                pic50.Visible = False

            Else
                pic10.Visible = False
                pic20.Visible = False
                pic30.Visible = False
                pic40.Visible = False
                pic50.Visible = False

            End If
        ElseIf Tipocanal = 1 Then

            ' Tipocanal 1 and 2 each have one fixed picture, whatever values were typed.
            pic10.Visible = False
            pic20.Visible = False
            pic30.Visible = False
            pic40.Visible = True
            pic50.Visible = False
        ElseIf Tipocanal = 2 Then

            pic10.Visible = False
            pic20.Visible = False
            pic30.Visible = False
            pic40.Visible = False
            pic50.Visible = True
        End If

        ' The same zero and positive rules as the central part choose the picture for each side
        ' level.
        If L3 = 0 And k3 > 0 And ls3 > 0 Then
            pic13.Visible = True
            pic23.Visible = False
            pic33.Visible = False
        ElseIf L3 > 0 And k3 > 0 And ls3 > 0 Then
            pic13.Visible = False
            pic23.Visible = True
            pic33.Visible = False
        ElseIf L3 > 0 And k3 = 0 And ls3 > 0 Then
            pic13.Visible = False
            pic23.Visible = False
            pic33.Visible = True
        Else
            pic13.Visible = False
            pic23.Visible = False
            pic33.Visible = False
        End If

        If L1 = 0 And k1 > 0 And ls1 > 0 Then
            pic11.Visible = True
            pic21.Visible = False
            pic31.Visible = False
        ElseIf L1 > 0 And k1 > 0 And ls1 > 0 Then
            pic11.Visible = False
            pic21.Visible = True
            pic31.Visible = False
        ElseIf L1 > 0 And k1 = 0 And ls1 > 0 Then
            pic11.Visible = False
            pic21.Visible = False
            pic31.Visible = True
        Else
            pic11.Visible = False
            pic21.Visible = False
            pic31.Visible = False
        End If

        If L2 = 0 And k2 > 0 And ls2 > 0 Then
            pic12.Visible = True
            pic22.Visible = False
            pic32.Visible = False
        ElseIf L2 > 0 And k2 > 0 And ls2 > 0 Then
            pic12.Visible = False
            pic22.Visible = True
            pic32.Visible = False
        ElseIf L2 > 0 And k2 = 0 And ls2 > 0 Then
            pic12.Visible = False
            pic22.Visible = False
            pic32.Visible = True
        Else
            pic12.Visible = False
            pic22.Visible = False
            pic32.Visible = False
        End If

        If L4 = 0 And k4 > 0 And ls4 > 0 Then
            pic14.Visible = True
            pic24.Visible = False
            pic34.Visible = False
        ElseIf L4 > 0 And k4 > 0 And ls4 > 0 Then
            pic14.Visible = False
            pic24.Visible = True
            pic34.Visible = False
        ElseIf L4 > 0 And k4 = 0 And ls4 > 0 Then
            pic14.Visible = False
            pic24.Visible = False
            pic34.Visible = True
        Else
            pic14.Visible = False
            pic24.Visible = False
            pic34.Visible = False
        End If

        'Verificar geometria ingresada
        If lm + ls1 + ls3 <> lm + ls2 + ls4 Then
            MsgBox("Revisar geometría, un lado del canal es mas alto que el otro", MsgBoxStyle.Critical)
        End If
        ' These checks are independent, so more than one message can appear, and none of them
        ' stops later use of the values.
        If lm = 0 Then
            MsgBox("Falta ingresar datos de geometría o estos estan incompletos", MsgBoxStyle.Critical)
        End If
        ' For example, D0 = 1.2 with lm = 1.2 gives the warning.
        If Tipocanal = 2 And lm >= D0 Then
            MsgBox("El nivel de desbordamiento no puede ser igual o mayor al diámetro", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub bvaloresn_Click(sender As Object, e As EventArgs) Handles bvaloresn.Click
        ' Show opens the form without blocking this one. The n values must be in place before
        ' bresultados runs, because n0a = 0 there blocks the calculation.
        Form7.Show()
    End Sub

    Private Sub bresultados_Click(sender As Object, e As EventArgs) Handles bresultados.Click
        ' Segment areas and perimeters are only assigned once the depth reaches their range, so
        ' zeroing them here keeps a previous run's values out of the new sums.
        A0a = 0.0 : A0b = 0.0 : A0c = 0.0
        A1a = 0.0 : A1b = 0.0
        A2a = 0.0 : A2b = 0.0
        A3a = 0.0 : A3b = 0.0
        A4a = 0.0 : A4b = 0.0

        P0a = 0.0 : P0b = 0.0 : P0c = 0.0
        P1a = 0.0 : P1b = 0.0
        P2a = 0.0 : P2b = 0.0
        P3a = 0.0 : P3b = 0.0
        P4a = 0.0 : P4b = 0.0

        yn = 0.0
        ' Tol sets both the depth step (0.1 * Tol = 0.00001 m) and the flow band (20 * Tol =
        ' 0.002).
        Tol = 0.0001
        ' Qn starts at -1 so that with Q = 0 the loop condition still holds (-1 < 0 - 0.002) and
        ' the loop runs at least once.
        Qn = -1

        YMax = lm + ls1 + ls3 'profundidad maxima sin desbordamiento

        If rbSI.Checked Then
            ' With flow data, Q and So come from the form and the search starts at depth zero.
            Double.TryParse(txtQ.Text, Q)
            Double.TryParse(txtSo.Text, So)
            yn = 0
        Else
            Q = 0
            So = 0
            ' Without flow data, yn starts one step below YMax, so the single pass computes the
            ' full section. So = 0 makes Qn zero, which ends the loop after that pass, and
            ' velocity shows 0 and E shows yn.
            yn = lm + ls1 + ls3 - 0.1 * Tol
        End If

        ' If any check fails, the depth search is skipped, but the method label and text boxes
        ' below are still filled from the current values.
        If n0a = 0 Then
            MsgBox("Falta ingresar valores de rugosidad", MsgBoxStyle.Critical)
        ElseIf rbSI.Checked And So = 0 Then
            MsgBox("Ingresar pendiente", MsgBoxStyle.Critical)
        ElseIf rbSI.Checked And Q = 0 Then
            MsgBox("Ingresar gasto", MsgBoxStyle.Critical)
        Else
            ' Depth rises in steps of 0.00001 m until Qn comes within 0.002 m3/s of Q or passes it,
            ' or yn reaches 1.1 * YMax. For example, YMax = 3 m allows up to 330000 passes.
            ' Stopping above YMax triggers the overflow message below.
            Do While Qn < Q - 20 * Tol And yn <> YMax And yn < YMax * 1.1

                ' The step comes before the calculation, so the first depth evaluated is 0.00001 m
                ' rather than zero.
                yn = yn + 0.1 * Tol

                'Area hidraulica
                If Tipocanal = 0 Then
                    ' Below lm, each side wedge is 0.5 * k0 * yn^2. Above lm, it stays fixed and
                    ' gains a strip k0 * lm wide. For example, k0 = 1, lm = 2, L0 = 3 and yn = 2.5
                    ' give 3 + 3 + 7.5 = 13.5 m2.
                    If yn <= lm Then
                        A0a = 0.5 * k0 * yn ^ 2
                        A0b = 0.5 * k0 * yn ^ 2
                        A0c = L0 * yn
                    Else
                        A0a = 0.5 * k0 * lm ^ 2 + k0 * lm * (yn - lm)
                        A0b = 0.5 * k0 * lm ^ 2 + k0 * lm * (yn - lm)
                        A0c = L0 * yn
                    End If
                ElseIf Tipocanal = 1 Then
                    ' Above lm, the area Acirc gives at lm gets a vertical strip of width D0.
                    If yn <= lm Then
                        A0a = Acirc(yn, D0)
                    Else
                        A0a = Acirc(lm, D0) + D0 * (yn - lm)
                    End If
                ElseIf Tipocanal = 2 Then
                    If yn <= lm Then
                        A0a = Aherr(yn, D0)
                    Else
                        ' Above lm, the strip width is Therr at lm.
                        A0a = Aherr(lm, D0) + Therr(lm, D0) * (yn - lm)
                    End If
                End If

                ' Between lm and lm + ls1, side level 1 adds a sloped wedge plus its flat width L1
                ' times the depth above lm. Higher up, the wedge stops growing and becomes a strip
                ' k1 * ls1 wide. For example, k1 = 2, ls1 = 1 and yn - lm = 0.5 give A1a = 0.25.
                If lm < yn And yn < lm + ls1 Then
                    A1a = 0.5 * k1 * (yn - lm) ^ 2
                    A1b = L1 * (yn - lm)
                ElseIf yn >= lm + ls1 Then
                    A1a = 0.5 * k1 * ls1 ^ 2 + k1 * ls1 * (yn - (lm + ls1))
                    A1b = L1 * (yn - lm)
                End If
                If lm < yn And yn < lm + ls2 Then
                    A2a = 0.5 * k2 * (yn - lm) ^ 2
                    A2b = L2 * (yn - lm)
                ElseIf yn >= lm + ls2 Then
                    A2a = 0.5 * k2 * ls2 ^ 2 + k2 * ls2 * (yn - (lm + ls2))
                    A2b = L2 * (yn - lm)
                End If
                ' The upper levels start at zero depth from the top of their bank below and stay
                ' zero until yn passes it.
                If yn > lm + ls1 Then
                    A3a = 0.5 * k3 * (yn - (lm + ls1)) ^ 2
                    A3b = L3 * (yn - (lm + ls1))
                End If
                If yn > lm + ls2 Then
                    A4a = 0.5 * k4 * (yn - (lm + ls2)) ^ 2
                    A4b = L4 * (yn - (lm + ls2))
                End If

                ' Segments the depth has not reached are still zero from the reset, so they add
                ' nothing.
                Atotal = A0a + A0b + A0c + A1a + A1b + A2a + A2b + A3a + A3b + A4a + A4b

                'Perímetro mojado y radio hidraulico
                If Tipocanal = 0 Then
                    ' Each sloped wall adds its slant length yn * sqrt(1 + k0^2). Above lm, only
                    ' the walls above lm add more perimeter.
                    If yn <= lm Then
                        P0a = yn * Math.Sqrt(1 + k0 ^ 2)
                        P0b = yn * Math.Sqrt(1 + k0 ^ 2)
                        P0c = L0
                    Else
                        P0a = lm * Math.Sqrt(1 + k0 ^ 2)
                        P0b = lm * Math.Sqrt(1 + k0 ^ 2)
                        P0c = L0
                    End If
                ElseIf Tipocanal = 1 Then
                    ' Using < here instead of <= changes nothing, since at yn = lm both branches
                    ' pass lm.
                    If yn < lm Then
                        P0a = Pcirc(yn, D0)
                    Else
                        P0a = Pcirc(lm, D0)
                    End If
                ElseIf Tipocanal = 2 Then
                    If yn < lm Then
                        P0a = Pherr(yn, D0)
                    Else
                        P0a = Pherr(lm, D0)
                    End If
                End If
                If lm < yn And yn < lm + ls1 Then
                    P1a = (yn - lm) * Math.Sqrt(1 + k1 ^ 2)
                    ' Once flooded, a flat berm adds its whole width L1 to the perimeter.
                    P1b = L1
                ElseIf yn >= lm + ls1 Then
                    P1a = ls1 * Math.Sqrt(1 + k1 ^ 2)
                    P1b = L1
                End If
                If lm < yn And yn < lm + ls2 Then
                    P2a = (yn - lm) * Math.Sqrt(1 + k2 ^ 2)
                    P2b = L2
                ElseIf yn >= lm + ls2 Then
                    P2a = ls2 * Math.Sqrt(1 + k2 ^ 2)
                    P2b = L2
                End If
                If yn > lm + ls1 Then
                    P3a = (yn - (lm + ls1)) * Math.Sqrt(1 + k3 ^ 2)
                    P3b = L3
                End If
                If yn > lm + ls2 Then
                    P4a = (yn - (lm + ls2)) * Math.Sqrt(1 + k4 ^ 2)
                    P4b = L4
                End If

                Ptotal = P0a + P0b + P0c + P1a + P1b + P2a + P2b + P3a + P3b + P4a + P4b

                ' The hydraulic radius is total area over total wetted perimeter, e.g. 13.5 / 10 =
                ' 1.35 m.
                Rhtotal = Atotal / Ptotal

                'Coeficiente Ne
                If TipoN = 0 Then
                    ' Horton and Einstein form: the perimeter-weighted mean of n^1.5, raised to
                    ' 2/3. Segments with zero perimeter drop out.
                    Ne = ((P0a * n0a ^ (3 / 2) + P0b * n0b ^ (3 / 2) + P0c * n0c ^ (3 / 2) + P1a * n1a ^ (3 / 2) + P1b * n1b ^ (3 / 2) + P2a * n2a ^ (3 / 2) + P2b * n2b ^ (3 / 2) + P3a * n3a ^ (3 / 2) + P3b * n3b ^ (3 / 2) + P4a * n4a ^ (3 / 2) + P4b * n4b ^ (3 / 2)) / Ptotal) ^ (2 / 3)
                ElseIf TipoN = 1 Then
                    ' Mühlhofer form: the square root of the perimeter-weighted mean of n^2.
                    Ne = ((P0a * n0a ^ 2 + P0b * n0b ^ 2 + P0c * n0c ^ 2 + P1a * n1a ^ 2 + P1b * n1b ^ 2 + P2a * n2a ^ 2 + P2b * n2b ^ 2 + P3a * n3a ^ 2 + P3b * n3b ^ 2 + P4a * n4a ^ 2 + P4b * n4b ^ 2) / Ptotal) ^ (1 / 2)
                ElseIf TipoN = 2 Then
                    ' Lotter form: total P * R^(5/3) divided by the sum of each segment's P *
                    ' R^(5/3) / n. The 0.00001 added to each denominator keeps the division
                    ' defined for segments that are still dry.
                    Ne = (Ptotal * ((Atotal / Ptotal)) ^ (5 / 3) / ((P0a * (A0a / (0.00001 + P0a)) ^ (5 / 3) / (0.00001 + n0a)) + (P0b * (A0b / (0.00001 + P0b)) ^ (5 / 3) / (0.00001 + n0b)) + (P0c * (A0c / (0.00001 + P0c)) ^ (5 / 3) / (0.00001 + n0c)) + (P1a * (A1a / (0.00001 + P1a)) ^ (5 / 3) / (0.00001 + n1a)) + (P1b * (A1b / (0.00001 + P1b)) ^ (5 / 3) / (0.00001 + n1b)) + (P2a * (A2a / (0.00001 + P2a)) ^ (5 / 3) / (0.00001 + n2a)) + (P2b * (A2b / (0.00001 + P2b)) ^ (5 / 3) / (0.00001 + n2b)) + (P3a * (A3a / (0.00001 + P3a)) ^ (5 / 3) / (0.00001 + n3a)) + (P3b * (A3b / (0.00001 + P3b)) ^ (5 / 3) / (0.00001 + n3b)) + (P4a * (A4a / (0.00001 + P4a)) ^ (5 / 3) / (0.00001 + n4a)) + (P4b * (A4b / (0.00001 + P4b)) ^ (5 / 3) / (0.00001 + n4b))))
                End If

                'Caudal y energia
                Qn = (1 / Ne) * Atotal * Rhtotal ^ (2 / 3) * So ^ (1 / 2)
                ' Qn above is the Manning flow 1/Ne * A * R^(2/3) * So^(1/2), and the loop
                ' condition compares it with Q. Energy is depth plus the velocity head of the
                ' target Q, using g = 9.81.
                Etotal = yn + (Q / Atotal) ^ 2 / (2 * 9.81)

            Loop
        End If

        'Tipo de metodo para calcular coeficiente Ne
        If TipoN = 0 Then
            ' The label only names the method that TipoN selected for Ne.
            lblN.Text = "Horton y Einstein"
        ElseIf TipoN = 1 Then
            lblN.Text = "Mûhlhofer"
        ElseIf TipoN = 2 Then
            lblN.Text = "Lotter"
        End If

        'Las secciones se desbordan?
        If yn > YMax Then MsgBox("El canal se desborda", MsgBoxStyle.Information)
        'Mostrar datos
        txtNe.Text = Format(Ne, "0.000000")
        ' The displayed values come from the last depth step, the one that ended the loop.
        txtyn.Text = Format(yn, "0.0000")
        txtA.Text = Format(Atotal, "0.0000")
        txtP.Text = Format(Ptotal, "0.0000")
        ' The mean velocity uses the target Q, not the computed Qn.
        txtV.Text = Format(Q / Atotal, "0.0000")
        txtE.Text = Format(Etotal, "0.0000")

    End Sub

    Private Sub bhelpn_Click(sender As Object, e As EventArgs) Handles bhelpn.Click
        ' Show opens Form12 without blocking this form.
        Form12.Show()
    End Sub

End Class
