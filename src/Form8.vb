''' <summary>
''' Collects the geometry and roughness of a compound channel section from the form, stores it in
''' shared variables, and shows matching pictures of each part. cbox1 sets Tipocanal and relabels
''' the central-channel boxes. bvisualizar then parses every box according to Tipocanal, derives top
''' widths T0 to T4, chooses pictures and warns about inconsistent data. It must run before its
''' values mean anything, because the results button only opens Form9 and recalculates nothing.
''' </summary>
Public Class Form8

    Private Sub cbox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbox1.SelectedIndexChanged
        ' A SelectedIndex of -1 (no selection) matches no case, so Tipocanal and the labels keep
        ' their previous state. Tipocanal later decides which boxes bvisualizar reads and how T0
        ' is computed.
        Select Case cbox1.SelectedIndex
            'Trapecial
            Case 0
                Tipocanal = 0
                Label12.Visible = True
                txtL0.Visible = True
                Label12.Text = "L0 (m)"
                Label11.Visible = True
                txtk0.Visible = True
                Label11.Text = "k0"
                Label10.Visible = True
                txtlm.Visible = True
                Label10.Text = "lm (m)"
                'Circular
            Case 1
                ' L0 and k0 are hidden here because bvisualizar reads only txtlm in this mode and
                ' treats it as a radius (D0 = 2 * lm).
                Tipocanal = 1
                Label12.Visible = False
                txtL0.Visible = False
                Label11.Visible = False
                txtk0.Visible = False
                Label10.Visible = True
                txtlm.Visible = True
                Label10.Text = "R (lm)"
                'Herradura
            Case 2
                ' txtk0 is reused: in this mode bvisualizar reads it into D0 instead of k0.
                Tipocanal = 2
                Label12.Visible = False
                txtL0.Visible = False
                Label11.Visible = True
                txtk0.Visible = True
                Label11.Text = "D"
                Label10.Visible = True
                txtlm.Visible = True
                Label10.Text = "lm (m)"
        End Select
    End Sub

    Public Sub bvisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bvisualizar.Click


        picinicial.Visible = False
        'inicialización para superposición
        n0 = 0
        n1 = 0
        n2 = 0
        n3 = 0
        n4 = 0
        ks0 = 0
        ks1 = 0
        ks2 = 0
        ks3 = 0
        ks4 = 0

        ' The right-side height boxes are overwritten with the left-side values, so each level has
        ' one height on both sides; ls2 and ls4 are also copied in code below.
        txtls2.Text = txtls1.Text
        txtls4.Text = txtls3.Text

        'Canal central
        If Tipocanal = 0 Then
            ' The TryParse results are ignored, so an empty or non-numeric box silently becomes 0
            ' under the current culture's number format; the lm = 0 check at the end is what
            ' catches missing geometry.
            Double.TryParse(txtL0.Text, L0)
            Double.TryParse(txtlm.Text, lm)
            Double.TryParse(txtbeta0.Text, beta0)
            Double.TryParse(txtk0.Text, k0)
            ' Slopes on both sides: with L0 = 2, k0 = 1.5, lm = 1 the top width is 2 + 2 * 1.5 * 1
            ' = 5.
            T0 = L0 + (2 * k0 * lm)
        ElseIf Tipocanal = 1 Then
            Double.TryParse(txtlm.Text, lm)
            Double.TryParse(txtbeta0.Text, beta0)
            ' lm is taken as the radius, so D0 is twice it before Tcirc is called.
            D0 = 2 * lm
            T0 = Tcirc(lm, D0)
        ElseIf Tipocanal = 2 Then
            Double.TryParse(txtlm.Text, lm)
            Double.TryParse(txtbeta0.Text, beta0)
            Double.TryParse(txtk0.Text, D0)
            T0 = Therr(lm, D0)
        End If

        'Parámetros canal central
        If rbks0.Checked = True Then
            ' One box, txtn0, holds either ks0 or n0 depending on the radio button; the other
            ' value is forced to 0, so at most one of the pair is nonzero.
            Double.TryParse(txtn0.Text, ks0)
            n0 = 0
        ElseIf rbn0.Checked = True Then
            Double.TryParse(txtn0.Text, n0)
            ks0 = 0
        End If

        'Berma izq primer nivel
        Double.TryParse(txtL1.Text, L1)
        Double.TryParse(txtls1.Text, ls1)
        Double.TryParse(txtbeta1.Text, beta1)
        Double.TryParse(txtk1.Text, k1)
        ' A berm has only one sloped side, so k1 is not doubled: L1 = 3, k1 = 2, ls1 = 0.5 gives
        ' T1 = 3 + 2 * 0.5 = 4.
        T1 = L1 + (k1 * ls1)
        'Parámetros berma izq primer nivel
        If rbks1.Checked = True Then
            Double.TryParse(txtn1.Text, ks1)
            n1 = 0
        ElseIf rbn1.Checked = True Then
            Double.TryParse(txtn1.Text, n1)
            ks1 = 0
        End If

        'Berma der primer nivel
        Double.TryParse(txtL2.Text, L2)
        ls2 = ls1
        Double.TryParse(txtbeta2.Text, beta2)
        Double.TryParse(txtk2.Text, k2)
        T2 = L2 + (k2 * ls2)
        'Parámetros berma der primer nivel
        If rbks2.Checked = True Then
            Double.TryParse(txtn2.Text, ks2)
            n2 = 0
        ElseIf rbn2.Checked = True Then
            Double.TryParse(txtn2.Text, n2)
            ks2 = 0
        End If

        'Berma izq segundo nivel
        Double.TryParse(txtL3.Text, L3)
        Double.TryParse(txtls3.Text, ls3)
        Double.TryParse(txtbeta3.Text, beta3)
        Double.TryParse(txtk3.Text, k3)
        T3 = L3 + (k3 * ls3)

        'Parámetros berma izq segundo nivel
        If rbks3.Checked = True Then
            Double.TryParse(txtn3.Text, ks3)
            n3 = 0
        ElseIf rbn3.Checked = True Then
            Double.TryParse(txtn3.Text, n3)
            ks3 = 0
        End If

        'Berma der segundo nivel
        Double.TryParse(txtL4.Text, L4)
        ls4 = ls3
        Double.TryParse(txtbeta4.Text, beta4)
        Double.TryParse(txtk4.Text, k4)
        T4 = L4 + (k4 * ls4)

        'Parámetros berma der segundo nivel
        If rbks4.Checked = True Then
            Double.TryParse(txtn4.Text, ks4)
            n4 = 0
        ElseIf rbn4.Checked = True Then
            Double.TryParse(txtn4.Text, n4)
            ks4 = 0
        End If

        ' Puts the lower side's overflow level in desbordamiento1 and the higher in
        ' desbordamiento2. When ls1 equals ls2, neither branch runs and both keep their earlier
        ' values.
        If ls1 < ls2 Then
            desbordamiento1 = lm + ls1
            desbordamiento2 = lm + ls2

        ElseIf ls2 < ls1 Then
            desbordamiento1 = lm + ls2
            desbordamiento2 = lm + ls1
        End If

        'Imagenes canal central
        If Tipocanal = 0 Then
            ' The picture rule is L0 = 0 with a slope gives pic10, a base and a slope give pic20,
            ' a base with no slope gives pic30. Any other combination, including negative values
            ' or lm = 0, hides all five pictures.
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
            ' The circular and third shapes each always show a single picture, whatever the values
            ' entered.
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

        'Imagenes berma izq segundo nivel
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

        'Imagenes berma izq primer nivel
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

        'Imagenes berma der primer nivel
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

        'Imagenes berma der segundo nivel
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

        ' These checks only warn: the pictures are already updated and the variables already set,
        ' and several messages can appear one after another.
        If lm + ls1 + ls3 <> lm + ls2 + ls4 Then
            MsgBox("Revisar geometría, un lado del canal es mas alto que el otro", MsgBoxStyle.Critical)
        End If

        ' Because failed parses yield 0, this also fires when txtlm is empty or not a number.
        If lm = 0 Then
            MsgBox("Falta ingresar datos de geometría o estos estan incompletos", MsgBoxStyle.Critical)
        End If

        ' Applies only when Tipocanal is 2, where the overflow level lm must stay below the
        ' diameter read from txtk0.
        If Tipocanal = 2 And lm >= D0 Then
            MsgBox("El nivel de desbordamiento no puede ser igual o mayor al diámetro", MsgBoxStyle.Critical)
        End If

        ' With all berm heights at zero the section is treated as simple; this message is
        ' informational and stops nothing.
        If ls1 = 0 And ls2 = 0 And ls3 = 0 And ls4 = 0 Then
            MsgBox("Se está determinando una sección simple, algunos cálculos aplicables solo a secciones compuestas podrían no realizarse", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub bresultados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bresultados.Click
        ' Show on the default form instance brings up the same Form9 on each click rather than
        ' creating a new one.
        Form9.Show()
    End Sub

    Private Sub bhelpn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpn.Click
        ' The help buttons each open their own default-instance form without passing any values.
        Form12.Show()

    End Sub

    Private Sub bhelpalpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpalpha.Click
        Form13.Show()

    End Sub

    Private Sub bhelpks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpks.Click
        Form14.Show()

    End Sub

End Class
