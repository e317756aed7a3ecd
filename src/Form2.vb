''' <summary>
''' Gathers the geometry and roughness of a channel with a central part and four berms into shared
''' variables. Picking a shape in cbox1 sets Tipocanal and relabels or hides the L0, k0 and lm
''' boxes. bvisualizar then reads every box, works out each top width, orders the two overflow
''' levels and warns about inconsistent input. The shared values change only in these two handlers,
''' so edits take effect once bvisualizar is clicked.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' An index other than 0, 1 or 2 leaves Tipocanal and the boxes as they were.
    ''' </summary>
    Private Sub cbox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbox1.SelectedIndexChanged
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
                ' For this shape the lm box is taken as the radius, and bvisualizar ignores L0 and
                ' k0, so their boxes are hidden.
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
                Tipocanal = 2
                Label12.Visible = False
                txtL0.Visible = False
                Label11.Visible = True
                txtk0.Visible = True
                ' The k0 box is reused for the diameter, which bvisualizar reads into D0.
                Label11.Text = "D"
                Label10.Visible = True
                txtlm.Visible = True
                Label10.Text = "lm (m)"
        End Select
    End Sub

    ''' <summary>
    ''' Reads the geometry as Form8 does, but with the Coriolis α of each subsection and the ls of
    ''' each side as entered, since Form3 treats ls1 and ls2 apart.
    ''' </summary>
    Public Sub bvisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bvisualizar.Click
        'inicialización para superposición
        n0 = 0
        ' Every n and ks is cleared first, so a subsection with neither radio button checked ends
        ' with both at 0 rather than a value from an earlier click.
        n1 = 0
        n2 = 0
        n3 = 0
        n4 = 0
        ks0 = 0
        ks1 = 0
        ks2 = 0
        ks3 = 0
        ks4 = 0

        'Canal central
        If Tipocanal = 0 Then
            ' Double.TryParse sets the target to 0 when the text is empty or not a number, so
            ' blank boxes count as 0.
            Double.TryParse(txtL0.Text, L0)
            Double.TryParse(txtlm.Text, lm)
            Double.TryParse(txtalpha0.Text, alpha0)
            Double.TryParse(txtk0.Text, k0)
            ' The top width adds k0·lm for each side: L0 = 2, k0 = 1, lm = 1 gives 2 + 2·1·1 = 4.
            T0 = L0 + (2 * k0 * lm)
        ElseIf Tipocanal = 1 Then
            Double.TryParse(txtlm.Text, lm)
            Double.TryParse(txtalpha0.Text, alpha0)
            D0 = 2 * lm
            T0 = Tcirc(lm, D0)
        ElseIf Tipocanal = 2 Then
            Double.TryParse(txtlm.Text, lm)
            Double.TryParse(txtalpha0.Text, alpha0)
            Double.TryParse(txtk0.Text, D0)
            T0 = Therr(lm, D0)
        End If

        'Parámetros canal central
        If rbks0.Checked = True Then
            ' The same box feeds ks0 or n0 depending on the checked radio button, and the other is
            ' set to 0, so at most the chosen one is nonzero.
            Double.TryParse(txtn0.Text, ks0)
            n0 = 0
        ElseIf rbn0.Checked = True Then
            Double.TryParse(txtn0.Text, n0)
            ks0 = 0
        End If

        'Berma izq primer nivel
        Double.TryParse(txtL1.Text, L1)
        Double.TryParse(txtls1.Text, ls1)
        Double.TryParse(txtalpha1.Text, alpha1)
        Double.TryParse(txtk1.Text, k1)
        ' There is one k1·ls1 term here against T0's two: L1 = 5, k1 = 1, ls1 = 1 gives T1 = 6.
        T1 = L1 + (k1 * ls1)
        If rbks1.Checked = True Then
            Double.TryParse(txtn1.Text, ks1)
            n1 = 0
        ElseIf rbn1.Checked = True Then
            Double.TryParse(txtn1.Text, n1)
            ks1 = 0
        End If

        'Berma der primer nivel
        Double.TryParse(txtL2.Text, L2)
        Double.TryParse(txtls2.Text, ls2)
        Double.TryParse(txtalpha2.Text, alpha2)
        Double.TryParse(txtk2.Text, k2)
        T2 = L2 + (k2 * ls2)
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
        Double.TryParse(txtalpha3.Text, alpha3)
        Double.TryParse(txtk3.Text, k3)
        T3 = L3 + (k3 * ls3)
        If rbks3.Checked = True Then
            Double.TryParse(txtn3.Text, ks3)
            n3 = 0
        ElseIf rbn3.Checked = True Then
            Double.TryParse(txtn3.Text, n3)
            ks3 = 0
        End If

        'Berma der segundo nivel
        Double.TryParse(txtL4.Text, L4)
        Double.TryParse(txtls4.Text, ls4)
        Double.TryParse(txtalpha4.Text, alpha4)
        Double.TryParse(txtk4.Text, k4)
        T4 = L4 + (k4 * ls4)
        If rbks4.Checked = True Then
            Double.TryParse(txtn4.Text, ks4)
            n4 = 0
        ElseIf rbn4.Checked = True Then
            Double.TryParse(txtn4.Text, n4)
            ks4 = 0
        End If

        ' desbordamiento1 gets the lower overflow level and desbordamiento2 the higher: lm = 1,
        ' ls1 = 0.5, ls2 = 1 give 1.5 and 2. When ls1 equals ls2, neither branch runs and both
        ' keep their earlier values.
        If ls1 < ls2 Then
            desbordamiento1 = lm + ls1
            desbordamiento2 = lm + ls2
        ElseIf ls2 < ls1 Then
            desbordamiento1 = lm + ls2
            desbordamiento2 = lm + ls1
        End If

        ' This compares the total height of each side. The warnings only inform, since every value
        ' is already stored and the handler carries on.
        If lm + ls1 + ls3 <> lm + ls2 + ls4 Then
            MsgBox("Revisar geometría, un lado del canal es mas alto que el otro", MsgBoxStyle.Critical)
        End If
        If lm = 0 Then
            MsgBox("Falta ingresar datos de geometría o estos estan incompletos", MsgBoxStyle.Critical)
        End If
        If Tipocanal = 2 And lm >= D0 Then
            MsgBox("El nivel de desbordamiento no puede ser igual o mayor al diámetro", MsgBoxStyle.Critical)
        End If
        ' With all berm heights at 0, only the central channel remains.
        If ls1 = 0 And ls2 = 0 And ls3 = 0 And ls4 = 0 Then
            MsgBox("Se está determinando una sección simple, algunos cálculos aplicables solo a secciones compuestas podrían no realizarse", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' This only opens Form3 and reads no boxes, so current values need a prior bvisualizar click.
    ''' </summary>
    Private Sub bresultados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bresultados.Click
        Form3.Show()
    End Sub

    Private Sub bhelpn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpn.Click
        ' The help buttons open Form12, Form13 and Form14, for n, alpha and ks.
        Form12.Show()
    End Sub

    Private Sub bhelpalpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpalpha.Click
        Form13.Show()
    End Sub

    Private Sub bhelpks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpks.Click
        Form14.Show()
    End Sub

End Class
