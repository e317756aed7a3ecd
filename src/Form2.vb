Public Class Form2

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
            L0 = txtL0.Text
            lm = txtlm.Text
            alpha0 = txtalpha0.Text
            k0 = txtk0.Text
            T0 = L0 + (2 * k0 * lm)
        ElseIf Tipocanal = 1 Then
            lm = txtlm.Text
            alpha0 = txtalpha0.Text
            D0 = 2 * lm
            T0 = Tcirc(lm, D0)
        ElseIf Tipocanal = 2 Then
            lm = txtlm.Text
            alpha0 = txtalpha0.Text
            D0 = txtk0.Text
            T0 = Therr(lm, D0)
        End If

        'Parámetros canal central
        If rbks0.Checked = True Then
            ks0 = txtn0.Text
            n0 = 0
        ElseIf rbn0.Checked = True Then
            n0 = txtn0.Text
            ks0 = 0
        End If

        'Berma izq primer nivel
        L1 = txtL1.Text
        ls1 = txtls1.Text
        alpha1 = txtalpha1.Text
        k1 = txtk1.Text
        T1 = L1 + (k1 * ls1)
        If rbks1.Checked = True Then
            ks1 = txtn1.Text
            n1 = 0
        ElseIf rbn1.Checked = True Then
            n1 = txtn1.Text
            ks1 = 0
        End If

        'Berma der primer nivel
        L2 = txtL2.Text
        ls2 = txtls2.Text
        alpha2 = txtalpha2.Text
        k2 = txtk2.Text
        T2 = L2 + (k2 * ls2)
        If rbks2.Checked = True Then
            ks2 = txtn2.Text
            n2 = 0
        ElseIf rbn2.Checked = True Then
            n2 = txtn2.Text
            ks2 = 0
        End If

        'Berma izq segundo nivel
        L3 = txtL3.Text
        ls3 = txtls3.Text
        alpha3 = txtalpha3.Text
        k3 = txtk3.Text
        T3 = L3 + (k3 * ls3)
        If rbks3.Checked = True Then
            ks3 = txtn3.Text
            n3 = 0
        ElseIf rbn3.Checked = True Then
            n3 = txtn3.Text
            ks3 = 0
        End If

        'Berma der segundo nivel
        L4 = txtL4.Text
        ls4 = txtls4.Text
        alpha4 = txtalpha4.Text
        k4 = txtk4.Text
        T4 = L4 + (k4 * ls4)
        If rbks4.Checked = True Then
            ks4 = txtn4.Text
            n4 = 0
        ElseIf rbn4.Checked = True Then
            n4 = txtn4.Text
            ks4 = 0
        End If

        If ls1 < ls2 Then
            desbordamiento1 = lm + ls1
            desbordamiento2 = lm + ls2
        ElseIf ls2 < ls1 Then
            desbordamiento1 = lm + ls2
            desbordamiento2 = lm + ls1
        End If

        If lm + ls1 + ls3 <> lm + ls2 + ls4 Then
            MsgBox("Revisar geometría, un lado del canal es mas alto que el otro", MsgBoxStyle.Critical)
        End If
        If lm = 0 Then
            MsgBox("Falta ingresar datos de geometría o estos estan incompletos", MsgBoxStyle.Critical)
        End If
        If Tipocanal = 2 And lm >= D0 Then
            MsgBox("El nivel de desbordamiento no puede ser igual o mayor al diámetro", MsgBoxStyle.Critical)
        End If
        If ls1 = 0 And ls2 = 0 And ls3 = 0 And ls4 = 0 Then
            MsgBox("Se está determinando una sección simple, algunos cálculos aplicables solo a secciones compuestas podrían no realizarse", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub bresultados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bresultados.Click
        Form3.Show()
    End Sub

    Private Sub bhelpn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpn.Click
        Form12.Show()
    End Sub

    Private Sub bhelpalpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpalpha.Click
        Form13.Show()
    End Sub

    Private Sub bhelpks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelpks.Click
        Form14.Show()
    End Sub

End Class
