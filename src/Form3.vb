''' <summary>
''' Builds, for a grid of depths, a table of areas, Rh, n, K and derived coefficients for a region 0
''' up to depth lm and four regions above it, then derives the values QU and QL from that table.
''' Loading sets default C and alphaN from Tipocanal. The simulate button reads the boxes and fills
''' the array Resultados one column at a time, with each column built from earlier ones. It then
''' writes the array into Table1 and keeps a filtered copy in Y, Ee, FB and FBFm. The geometry,
''' roughness and alpha values, Tipocanal and the breakpoints desbordamiento1 and desbordamiento2
''' are shared values that this form reads but never sets, and the remaining buttons only open other
''' forms.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Picks the starting C and alphaN from Tipocanal: 0 gives 12.64 and 2, 1 gives 13.5 and 2.03,
    ''' and any other value falls through to 12.2 and 2. The numbers are turned into text
    ''' implicitly, and the simulate button reads the boxes back, so anything the user types
    ''' replaces these defaults.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Tipocanal = 0 Then
            txtC.Text = 12.64
            txtalphaN.Text = 2
        ElseIf Tipocanal = 1 Then
            txtC.Text = 13.5
            txtalphaN.Text = 2.03
        Else
            txtC.Text = 12.2
            txtalphaN.Text = 2
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole computation in one pass. Each block fills one column of Resultados for every
    ''' row before the next block starts, because later columns read earlier columns of the same
    ''' row: K needs area, Rh and n, α needs ∑K and σ2, and FB needs σ1, σ2 and σ3. Moving a block
    ''' ahead of its inputs would read zeros from the freshly allocated array. Rows run from 1 to
    ''' Divisiones; row 0 is allocated but never used.
    ''' </summary>
    Private Sub bsimular_Click(sender As Object, e As EventArgs) Handles bsimular.Click
        ' An empty or non-numeric flow reads as 0, which the check at the end reports. The other
        ' boxes are converted implicitly, and non-numeric text there throws here, before the table
        ' is touched.
        Double.TryParse(txtQ.Text, Q)
        C = txtC.Text
        alphaN = txtalphaN.Text
        ' Reset on every click, because the maximum search below only raises this value and would
        ' otherwise keep a peak from an earlier run.
        FBFmMax = 0
        Divisiones = txtDivisiones.Text
        ' Visual Basic bounds are inclusive, so this gives rows 0..Divisiones and columns 0..40,
        ' which is 41 columns to match ColumnCount. A new array starts at zero, and the region
        ' columns rely on that for depths where a region contributes nothing.
        Dim Resultados(Divisiones, 40) As Double
        Table1.ColumnCount = 41
        Table1.Rows.Clear()
        Table1.Columns.Item(0).HeaderText = "y (m)"
        ' Depths are evenly spaced from (lm+ls1+ls3)/Divisiones up to lm+ls1+ls3. Example: lm=1,
        ' ls1=0.5, ls3=0.5 and Divisiones=10 give 0.2, 0.4, … 2.0.
        For i = 1 To Divisiones
            Resultados(i, 0) = i * (1.0 / Divisiones) * (lm + ls1 + ls3)
        Next
        ' Moves a grid point onto each of lm, lm+ls1 and lm+ls2 when that breakpoint lies strictly
        ' between the point's two neighbours, so the exact equality tests in the FB/Fm block can
        ' find those depths. Example with step 0.2 and lm=0.5: at i=2 the neighbours 0.2 and 0.6
        ' bracket 0.5, so 0.4 becomes 0.5. At i=3 the left neighbour is now 0.5, which is not
        ' below 0.5, so the breakpoint is not taken twice. The first and last points never move.
        For i = 2 To Divisiones - 1
            If Resultados(i - 1, 0) < lm And Resultados(i + 1, 0) > lm Then
                Resultados(i, 0) = lm
            End If
            If Resultados(i - 1, 0) < ls1 + lm And Resultados(i + 1, 0) > ls1 + lm Then
                Resultados(i, 0) = ls1 + lm
            End If
            If Resultados(i - 1, 0) < ls2 + lm And Resultados(i + 1, 0) > ls2 + lm Then
                Resultados(i, 0) = ls2 + lm
            End If
        Next
        Table1.Columns.Item(1).HeaderText = "Area0 (m2)"
        ' Region 0 area depends on Tipocanal. Up to lm it is the shape function of the depth;
        ' above lm, the area at lm is extended by a constant T0, D0 or Therr(lm, D0) times the
        ' extra depth. Example with Tipocanal 1, D0=2, lm=1.5 and y=2: Acirc(1.5,2) + 2×0.5. A
        ' Tipocanal outside 0 to 2 leaves this column at zero.
        If Tipocanal = 0 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 1) = Atrap(L0, k0, Resultados(i, 0))
                Else
                    Resultados(i, 1) = Atrap(L0, k0, lm) + T0 * (Resultados(i, 0) - lm)
                End If
            Next
        ElseIf Tipocanal = 1 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 1) = Acirc(Resultados(i, 0), D0)
                Else
                    Resultados(i, 1) = Acirc(lm, D0) + D0 * (Resultados(i, 0) - lm)
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 1) = Aherr(Resultados(i, 0), D0)
                Else
                    Resultados(i, 1) = Aherr(lm, D0) + Therr(lm, D0) * (Resultados(i, 0) - lm)
                End If
            Next
        End If
        Table1.Columns.Item(2).HeaderText = "Area1 (m2)"
        ' Region 1 is zero up to lm. It grows by Atrap2 on the depth above lm until lm+ls1, then
        ' adds T1 per metre beyond that. Region 2 repeats the same pattern with ls2, L2, k2 and
        ' T2.
        For i = 1 To Divisiones
            If lm + ls1 > Resultados(i, 0) And Resultados(i, 0) > lm Then
                Resultados(i, 2) = Atrap2(L1, k1, Resultados(i, 0) - lm)
            ElseIf Resultados(i, 0) >= lm + ls1 Then
                Resultados(i, 2) = Atrap2(L1, k1, ls1) + T1 * (Resultados(i, 0) - (lm + ls1))
            End If
        Next
        Table1.Columns.Item(3).HeaderText = "Area2 (m2)"
        For i = 1 To Divisiones
            If lm + ls2 > Resultados(i, 0) And Resultados(i, 0) > lm Then
                Resultados(i, 3) = Atrap2(L2, k2, Resultados(i, 0) - lm)
            ElseIf Resultados(i, 0) >= lm + ls2 Then
                Resultados(i, 3) = Atrap2(L2, k2, ls2) + T2 * (Resultados(i, 0) - (lm + ls2))
            End If
        Next
        Table1.Columns.Item(4).HeaderText = "Area3 (m2)"
        ' Regions 3 and 4 start only where regions 1 and 2 end, so their depth is measured from
        ' lm+ls1 and lm+ls2 respectively.
        For i = 1 To Divisiones
            If Resultados(i, 0) > lm + ls1 Then
                Resultados(i, 4) = Atrap2(L3, k3, Resultados(i, 0) - (lm + ls1))
            End If
        Next
        Table1.Columns.Item(5).HeaderText = "Area4 (m2)"
        For i = 1 To Divisiones
            If Resultados(i, 0) > lm + ls2 Then
                Resultados(i, 5) = Atrap2(L4, k4, Resultados(i, 0) - (lm + ls2))
            End If
        Next
        Table1.Columns.Item(6).HeaderText = "ÁreaTotal (m2)"
        For i = 1 To Divisiones
            Resultados(i, 6) = Resultados(i, 1) + Resultados(i, 2) + Resultados(i, 3) + Resultados(i, 4) + Resultados(i, 5)
        Next
        Table1.Columns.Item(7).HeaderText = "Rh0 (m)"
        ' Rh0 uses the shape function only strictly below lm. At and above lm it divides the
        ' region-0 area by the divisor taken at lm, so extra depth above lm raises the area but
        ' not that divisor.
        If Tipocanal = 0 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) < lm Then
                    Resultados(i, 7) = Rhtrap(L0, k0, Resultados(i, 0))
                Else
                    Resultados(i, 7) = Resultados(i, 1) / Ptrap(L0, k0, lm)
                End If
            Next
        ElseIf Tipocanal = 1 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) < lm Then
                    Resultados(i, 7) = Rhcirc(Resultados(i, 0), D0)
                Else
                    Resultados(i, 7) = Resultados(i, 1) / Pcirc(lm, D0)
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) < lm Then
                    Resultados(i, 7) = Rhherr(Resultados(i, 0), D0)
                Else
                    Resultados(i, 7) = Resultados(i, 1) / Pherr(lm, D0)
                End If
            Next
        End If
        Table1.Columns.Item(8).HeaderText = "Rh1 (m)"
        ' Follows the Rh0 pattern for regions 1 and 2, with the divisor frozen at ls1 or ls2 once
        ' the region is full; depths at or below lm stay zero.
        For i = 1 To Divisiones
            If lm + ls1 > Resultados(i, 0) And Resultados(i, 0) > lm Then
                Resultados(i, 8) = Rhtrap2(L1, k1, Resultados(i, 0) - lm)
            ElseIf Resultados(i, 0) >= lm + ls1 Then
                Resultados(i, 8) = Resultados(i, 2) / Ptrap2(L1, k1, ls1)
            End If
        Next
        Table1.Columns.Item(9).HeaderText = "Rh2 (m)"
        For i = 1 To Divisiones
            If lm + ls2 > Resultados(i, 0) And Resultados(i, 0) > lm Then
                Resultados(i, 9) = Rhtrap2(L2, k2, Resultados(i, 0) - lm)
            ElseIf Resultados(i, 0) >= lm + ls2 Then
                Resultados(i, 9) = Resultados(i, 3) / Ptrap2(L2, k2, ls2)
            End If
        Next
        Table1.Columns.Item(10).HeaderText = "Rh3 (m)"
        For i = 1 To Divisiones
            If Resultados(i, 0) > lm + ls1 Then
                Resultados(i, 10) = Rhtrap2(L3, k3, Resultados(i, 0) - (lm + ls1))
            End If
        Next
        Table1.Columns.Item(11).HeaderText = "Rh4 (m)"
        For i = 1 To Divisiones
            If Resultados(i, 0) > lm + ls2 Then
                Resultados(i, 11) = Rhtrap2(L4, k4, Resultados(i, 0) - (lm + ls2))
            End If
        Next
        Table1.Columns.Item(12).HeaderText = "RhTotal (m)"
        ' Each A/Rh term recovers that region's divisor, so RhTotal is the total area over the
        ' summed divisors. The 0.00001 added to the Rh of regions 1 to 4 keeps a dry region's term
        ' finite: an area of 0 over 0.00001 adds nothing instead of giving 0/0.
        For i = 1 To Divisiones
            Resultados(i, 12) = Resultados(i, 6) / (Resultados(i, 1) / Resultados(i, 7) + Resultados(i, 2) / (Resultados(i, 8) + 0.00001) + Resultados(i, 3) / (Resultados(i, 9) + 0.00001) + Resultados(i, 4) / (Resultados(i, 10) + 0.00001) + Resultados(i, 5) / (Resultados(i, 11) + 0.00001))
        Next
        Table1.Columns.Item(13).HeaderText = "n0"
        ' A region's n is the fixed n0 when that is positive. Otherwise it is ni of the region's
        ' Rh with alphaN, C and ks0 when ks0 is positive, and 0 in all other cases. A zero n makes
        ' that region's K zero below. Columns 14 to 17 follow the same rule with n1..n4 and
        ' ks1..ks4.
        For i = 1 To Divisiones
            If n0 > 0 Then
                Resultados(i, 13) = n0
            ElseIf ks0 > 0 Then
                Resultados(i, 13) = ni(Resultados(i, 7), alphaN, C, ks0)
            Else
                Resultados(i, 13) = 0
            End If
        Next
        Table1.Columns.Item(14).HeaderText = "n1"
        For i = 1 To Divisiones
            If n1 > 0 Then
                Resultados(i, 14) = n1
            ElseIf ks1 > 0 Then
                Resultados(i, 14) = ni(Resultados(i, 8), alphaN, C, ks1)
            Else
                Resultados(i, 14) = 0
            End If
        Next
        Table1.Columns.Item(15).HeaderText = "n2"
        For i = 1 To Divisiones
            If n2 > 0 Then
                Resultados(i, 15) = n2
            ElseIf ks2 > 0 Then
                Resultados(i, 15) = ni(Resultados(i, 9), alphaN, C, ks2)
            Else
                Resultados(i, 15) = 0
            End If
        Next
        Table1.Columns.Item(16).HeaderText = "n3"
        For i = 1 To Divisiones
            If n3 > 0 Then
                Resultados(i, 16) = n3
            ElseIf ks3 > 0 Then
                Resultados(i, 16) = ni(Resultados(i, 10), alphaN, C, ks3)
            Else
                Resultados(i, 16) = 0
            End If
        Next
        Table1.Columns.Item(17).HeaderText = "n4"
        For i = 1 To Divisiones
            If n4 > 0 Then
                Resultados(i, 17) = n4
            ElseIf ks4 > 0 Then
                Resultados(i, 17) = ni(Resultados(i, 11), alphaN, C, ks4)
            Else
                Resultados(i, 17) = 0
            End If
        Next
        Table1.Columns.Item(18).HeaderText = "K0"
        ' K = Rh^(2/3)·A/n, set to zero when n is zero so there is no division by it. Example:
        ' Rh=1, A=4 and n=0.02 give 200.
        For i = 1 To Divisiones
            If Resultados(i, 13) > 0 Then
                Resultados(i, 18) = Resultados(i, 7) ^ (2 / 3) * Resultados(i, 1) / Resultados(i, 13)
            Else
                Resultados(i, 18) = 0
            End If
        Next
        Table1.Columns.Item(19).HeaderText = "K1"
        For i = 1 To Divisiones
            If Resultados(i, 14) > 0 Then
                Resultados(i, 19) = Resultados(i, 8) ^ (2 / 3) * Resultados(i, 2) / Resultados(i, 14)
            Else
                Resultados(i, 19) = 0
            End If
        Next
        Table1.Columns.Item(20).HeaderText = "K2"
        For i = 1 To Divisiones
            If Resultados(i, 15) > 0 Then
                Resultados(i, 20) = Resultados(i, 9) ^ (2 / 3) * Resultados(i, 3) / Resultados(i, 15)
            Else
                Resultados(i, 20) = 0
            End If
        Next
        Table1.Columns.Item(21).HeaderText = "K3"
        For i = 1 To Divisiones
            If Resultados(i, 16) > 0 Then
                Resultados(i, 21) = Resultados(i, 10) ^ (2 / 3) * Resultados(i, 4) / Resultados(i, 16)
            Else
                Resultados(i, 21) = 0
            End If
        Next
        Table1.Columns.Item(22).HeaderText = "K4"
        For i = 1 To Divisiones
            If Resultados(i, 17) > 0 Then
                Resultados(i, 22) = Resultados(i, 11) ^ (2 / 3) * Resultados(i, 5) / Resultados(i, 17)
            Else
                Resultados(i, 22) = 0
            End If
        Next
        Table1.Columns.Item(23).HeaderText = "∑ K"
        For i = 1 To Divisiones
            Resultados(i, 23) = Resultados(i, 18) + Resultados(i, 19) + Resultados(i, 20) + Resultados(i, 21) + Resultados(i, 22)
        Next
        Table1.Columns.Item(24).HeaderText = "σ2"
        ' σ2 sums alpha·K³/A² over the regions. Regions 1 to 4 with zero area add zero, while
        ' region 0 is always included. ZigmaA0..ZigmaA4 are shared scratch values that σ1 and σ3
        ' reuse, so each one is recomputed per row before it is summed.
        For i = 1 To Divisiones
            ZigmaA0 = alpha0 * Resultados(i, 18) ^ 3 / Resultados(i, 1) ^ 2
            If Resultados(i, 2) > 0 Then
                ZigmaA1 = alpha1 * Resultados(i, 19) ^ 3 / Resultados(i, 2) ^ 2
            Else
                ZigmaA1 = 0
            End If
            If Resultados(i, 3) > 0 Then
                ZigmaA2 = alpha2 * Resultados(i, 20) ^ 3 / Resultados(i, 3) ^ 2
            Else
                ZigmaA2 = 0
            End If
            If Resultados(i, 4) > 0 Then
                ZigmaA3 = alpha3 * Resultados(i, 21) ^ 3 / Resultados(i, 4) ^ 2
            Else
                ZigmaA3 = 0
            End If
            If Resultados(i, 5) > 0 Then
                ZigmaA4 = alpha4 * Resultados(i, 22) ^ 3 / Resultados(i, 5) ^ 2
            Else
                ZigmaA4 = 0
            End If
            Resultados(i, 24) = ZigmaA0 + ZigmaA1 + ZigmaA2 + ZigmaA3 + ZigmaA4
        Next
        Table1.Columns.Item(25).HeaderText = "α"
        ' α = A²·σ2/(∑K)³. With only region 0 wet this reduces to alpha0, because
        ' A0²·alpha0·K0³/A0² divided by K0³ leaves alpha0.
        For i = 1 To Divisiones
            Resultados(i, 25) = Resultados(i, 6) ^ 2 * Resultados(i, 24) / Resultados(i, 23) ^ 3
        Next
        Table1.Columns.Item(26).HeaderText = "E (m)"
        ' E adds α·Q²/(2·9.81·A²) to the depth. Example: y=1, α=1, Q=10 and A=5 give 100/490.5 ≈
        ' 0.204, so E ≈ 1.204. A zero Q makes E equal to the depth.
        For i = 1 To Divisiones
            Resultados(i, 26) = Resultados(i, 0) + Resultados(i, 25) * Q ^ 2 / (Resultados(i, 6) ^ 2 * 2 * 9.81)
        Next
        Table1.Columns.Item(27).HeaderText = "T0 (m)"
        ' Region 0 T comes from the shape function up to lm. Above lm it uses the same constant
        ' (T0, D0 or Therr at lm) that extends the area column, so the area growth and T agree.
        If Tipocanal = 0 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 27) = Ttrap(L0, k0, Resultados(i, 0))
                Else
                    Resultados(i, 27) = T0
                End If
            Next
        ElseIf Tipocanal = 1 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 27) = Tcirc(Resultados(i, 0), D0)
                Else
                    Resultados(i, 27) = D0
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 27) = Therr(Resultados(i, 0), D0)
                Else
                    Resultados(i, 27) = Therr(lm, D0)
                End If
            Next
        End If
        Table1.Columns.Item(28).HeaderText = "T1 (m)"
        ' T1 and T2 follow the area rules of their regions: Ttrap2 while the region is filling,
        ' the fixed T1 or T2 once it is full, and zero at or below lm. T3 and T4 apply Ttrap2 to
        ' the depth above lm+ls1 or lm+ls2.
        For i = 1 To Divisiones
            If lm + ls1 > Resultados(i, 0) And Resultados(i, 0) > lm Then
                Resultados(i, 28) = Ttrap2(L1, k1, Resultados(i, 0) - lm)
            ElseIf Resultados(i, 0) >= lm + ls1 Then
                Resultados(i, 28) = T1
            End If
        Next
        Table1.Columns.Item(29).HeaderText = "T2 (m)"
        For i = 1 To Divisiones
            If lm + ls2 > Resultados(i, 0) And Resultados(i, 0) > lm Then
                Resultados(i, 29) = Ttrap2(L2, k2, Resultados(i, 0) - lm)
            ElseIf Resultados(i, 0) >= lm + ls2 Then
                Resultados(i, 29) = T2
            End If
        Next
        Table1.Columns.Item(30).HeaderText = "T3 (m)"
        For i = 1 To Divisiones
            If Resultados(i, 0) > lm + ls1 Then
                Resultados(i, 30) = Ttrap2(L3, k3, Resultados(i, 0) - (lm + ls1))
            End If
        Next
        Table1.Columns.Item(31).HeaderText = "T4 (m)"
        For i = 1 To Divisiones
            If Resultados(i, 0) > lm + ls2 Then
                Resultados(i, 31) = Ttrap2(L4, k4, Resultados(i, 0) - (lm + ls2))
            End If
        Next
        Table1.Columns.Item(32).HeaderText = "A0/n0 dn0/dy"
        ' Column 32 combines n0, Rh0, T0 and a dpdy term. For Tipocanal 0, dpdytrap depends only
        ' on k0, so one formula serves every depth. For Tipocanal 1 and 2 the depth passed to
        ' dpdycirc or dpdyherr is capped at lm, matching the constant T above lm.
        If Tipocanal = 0 Then
            For i = 1 To Divisiones
                Resultados(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 13) / Resultados(i, 7) ^ (1 / 6)) * (Resultados(i, 27) - Resultados(i, 7) * dpdytrap(k0))
            Next
        ElseIf Tipocanal = 1 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 13) / Resultados(i, 7) ^ (1 / 6)) * (Resultados(i, 27) - Resultados(i, 7) * dpdycirc(Resultados(i, 0), D0))
                Else
                    Resultados(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 13) / Resultados(i, 7) ^ (1 / 6)) * (Resultados(i, 27) - Resultados(i, 7) * dpdycirc(lm, D0))
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For i = 1 To Divisiones
                If Resultados(i, 0) <= lm Then
                    Resultados(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 13) / Resultados(i, 7) ^ (1 / 6)) * (Resultados(i, 27) - Resultados(i, 7) * dpdyherr(Resultados(i, 0), D0))
                Else
                    Resultados(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 13) / Resultados(i, 7) ^ (1 / 6)) * (Resultados(i, 27) - Resultados(i, 7) * dpdyherr(lm, D0))
                End If
            Next
        End If
        Table1.Columns.Item(33).HeaderText = "A1/n1 dn1/dy"
        ' Regions 1 to 4 get zero while their area is zero, which also avoids dividing by Rh^(1/6)
        ' when Rh is zero.
        For i = 1 To Divisiones
            If Resultados(i, 2) > 0 Then
                Resultados(i, 33) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 14) / Resultados(i, 8) ^ (1 / 6)) * (Resultados(i, 28) - Resultados(i, 8) * dpdytrap2(k1))
            Else
                Resultados(i, 33) = 0
            End If
        Next
        Table1.Columns.Item(34).HeaderText = "A2/n2 dn2/dy"
        For i = 1 To Divisiones
            If Resultados(i, 3) > 0 Then
                Resultados(i, 34) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 15) / Resultados(i, 9) ^ (1 / 6)) * (Resultados(i, 29) - Resultados(i, 9) * dpdytrap2(k2))
            Else
                Resultados(i, 34) = 0
            End If
        Next
        Table1.Columns.Item(35).HeaderText = "A3/n3 dn3/dy"
        For i = 1 To Divisiones
            If Resultados(i, 4) > 0 Then
                Resultados(i, 35) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 16) / Resultados(i, 10) ^ (1 / 6)) * (Resultados(i, 30) - Resultados(i, 10) * dpdytrap2(k3))
            Else
                Resultados(i, 35) = 0
            End If
        Next
        Table1.Columns.Item(36).HeaderText = "A4/n4 dn4/dy"
        For i = 1 To Divisiones
            If Resultados(i, 5) > 0 Then
                Resultados(i, 36) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Resultados(i, 17) / Resultados(i, 11) ^ (1 / 6)) * (Resultados(i, 31) - Resultados(i, 11) * dpdytrap2(k4))
            Else
                Resultados(i, 36) = 0
            End If
        Next
        Table1.Columns.Item(37).HeaderText = "σ1"
        ' For each region, σ1 is alpha·(K/A)³·(3T − 2·Rh·dpdy − 3·c), where c is that region's
        ' value from columns 32 to 36. Region 0 picks its dpdy by the same Tipocanal and lm rules
        ' as column 32, and dry regions 1 to 4 add zero.
        For i = 1 To Divisiones
            If Tipocanal = 0 Then
                ZigmaA0 = alpha0 * (Resultados(i, 18) / Resultados(i, 1)) ^ 3 * (3 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdytrap(k0) - 3 * Resultados(i, 32))
            ElseIf Tipocanal = 1 Then
                If Resultados(i, 0) <= lm Then
                    ZigmaA0 = alpha0 * (Resultados(i, 18) / Resultados(i, 1)) ^ 3 * (3 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdycirc(Resultados(i, 0), D0) - 3 * Resultados(i, 32))
                Else
                    ZigmaA0 = alpha0 * (Resultados(i, 18) / Resultados(i, 1)) ^ 3 * (3 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdycirc(lm, D0) - 3 * Resultados(i, 32))
                End If
            ElseIf Tipocanal = 2 Then
                If Resultados(i, 0) <= lm Then
                    ZigmaA0 = alpha0 * (Resultados(i, 18) / Resultados(i, 1)) ^ 3 * (3 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdyherr(Resultados(i, 0), D0) - 3 * Resultados(i, 32))
                Else
                    ZigmaA0 = alpha0 * (Resultados(i, 18) / Resultados(i, 1)) ^ 3 * (3 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdyherr(lm, D0) - 3 * Resultados(i, 32))
                End If
            End If
            If Resultados(i, 2) > 0 Then
                ZigmaA1 = alpha1 * (Resultados(i, 19) / Resultados(i, 2)) ^ 3 * (3 * Resultados(i, 28) - 2 * Resultados(i, 8) * dpdytrap2(k1) - 3 * Resultados(i, 33))
            Else
                ZigmaA1 = 0
            End If
            If Resultados(i, 3) > 0 Then
                ZigmaA2 = alpha2 * (Resultados(i, 20) / Resultados(i, 3)) ^ 3 * (3 * Resultados(i, 29) - 2 * Resultados(i, 9) * dpdytrap2(k2) - 3 * Resultados(i, 34))
            Else
                ZigmaA2 = 0
            End If
            If Resultados(i, 4) > 0 Then
                ZigmaA3 = alpha3 * (Resultados(i, 21) / Resultados(i, 4)) ^ 3 * (3 * Resultados(i, 30) - 2 * Resultados(i, 10) * dpdytrap2(k3) - 3 * Resultados(i, 35))
            Else
                ZigmaA3 = 0
            End If
            If Resultados(i, 5) > 0 Then
                ZigmaA4 = alpha4 * (Resultados(i, 22) / Resultados(i, 5)) ^ 3 * (3 * Resultados(i, 31) - 2 * Resultados(i, 11) * dpdytrap2(k4) - 3 * Resultados(i, 36))
            Else
                ZigmaA4 = 0
            End If
            Resultados(i, 37) = ZigmaA0 + ZigmaA1 + ZigmaA2 + ZigmaA3 + ZigmaA4
        Next
        Table1.Columns.Item(38).HeaderText = "σ3"
        ' σ3 uses the same pieces as σ1, but without alpha, with K/A to the first power and with
        ' 5T in place of 3T.
        For i = 1 To Divisiones
            If Tipocanal = 0 Then
                ZigmaA0 = (Resultados(i, 18) / Resultados(i, 1)) * (5 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdytrap(k0) - 3 * Resultados(i, 32))
            ElseIf Tipocanal = 1 Then
                If Resultados(i, 0) <= lm Then
                    ZigmaA0 = (Resultados(i, 18) / Resultados(i, 1)) * (5 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdycirc(Resultados(i, 0), D0) - 3 * Resultados(i, 32))
                Else
                    ZigmaA0 = (Resultados(i, 18) / Resultados(i, 1)) * (5 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdycirc(lm, D0) - 3 * Resultados(i, 32))
                End If
            ElseIf Tipocanal = 2 Then
                If Resultados(i, 0) <= lm Then
                    ZigmaA0 = (Resultados(i, 18) / Resultados(i, 1)) * (5 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdyherr(Resultados(i, 0), D0) - 3 * Resultados(i, 32))
                Else
                    ZigmaA0 = (Resultados(i, 18) / Resultados(i, 1)) * (5 * Resultados(i, 27) - 2 * Resultados(i, 7) * dpdyherr(lm, D0) - 3 * Resultados(i, 32))
                End If
            End If
            If Resultados(i, 2) > 0 Then
                ZigmaA1 = (Resultados(i, 19) / Resultados(i, 2)) * (5 * Resultados(i, 28) - 2 * Resultados(i, 8) * dpdytrap2(k1) - 3 * Resultados(i, 33))
            Else
                ZigmaA1 = 0
            End If
            If Resultados(i, 3) > 0 Then
                ZigmaA2 = (Resultados(i, 20) / Resultados(i, 3)) * (5 * Resultados(i, 29) - 2 * Resultados(i, 9) * dpdytrap2(k2) - 3 * Resultados(i, 34))
            Else
                ZigmaA2 = 0
            End If
            If Resultados(i, 4) > 0 Then
                ZigmaA3 = (Resultados(i, 21) / Resultados(i, 4)) * (5 * Resultados(i, 30) - 2 * Resultados(i, 10) * dpdytrap2(k3) - 3 * Resultados(i, 35))
            Else
                ZigmaA3 = 0
            End If
            If Resultados(i, 5) > 0 Then
                ZigmaA4 = (Resultados(i, 22) / Resultados(i, 5)) * (5 * Resultados(i, 31) - 2 * Resultados(i, 11) * dpdytrap2(k4) - 3 * Resultados(i, 36))
            Else
                ZigmaA4 = 0
            End If
            Resultados(i, 38) = ZigmaA0 + ZigmaA1 + ZigmaA2 + ZigmaA3 + ZigmaA4
        Next
        Table1.Columns.Item(39).HeaderText = "FB"
        ' FB = √(Q²/(19.62·(∑K)³)·(σ2·σ3/∑K − σ1)), where 19.62 is twice the 9.81 used elsewhere.
        ' A negative bracket makes Math.Sqrt return NaN instead of throwing, so such rows still
        ' reach the table.
        For i = 1 To Divisiones
            Resultados(i, 39) = Math.Sqrt((Q ^ 2 / (19.62 * Resultados(i, 23) ^ 3) * (Resultados(i, 24) * Resultados(i, 38) / Resultados(i, 23) - Resultados(i, 37))))
        Next
        Table1.Columns.Item(40).HeaderText = "FB/Fm"
        ' Finds Fm and QU at the breakpoint depths. Fm = √(α·Q²·Ttotal/(9.81·A³)) equals Q/QU,
        ' with QU = √(9.81·A³/(α·Ttotal)). The tests use exact equality, so they match only depths
        ' that lie exactly on the grid, which the snapping step arranges for lm, lm+ls1 and
        ' lm+ls2. Fm1..Fm3, QU and QU1 are assigned only on matching rows and otherwise keep their
        ' earlier values.
        For i = 1 To Divisiones
            Ttotal = Resultados(i, 27) + Resultados(i, 28) + Resultados(i, 29) + Resultados(i, 30) + Resultados(i, 31)
            If Resultados(i, 0) = lm Then
                Fm1 = Math.Sqrt(((Resultados(i, 25) * Q ^ 2 * Ttotal) / (9.81 * Resultados(i, 6) ^ 3)))
                QU = Math.Sqrt((9.81 * Resultados(i, 6) ^ 3) / (Resultados(i, 25) * Ttotal))
                ' QU1 keeps the value at lm. QU can be overwritten on a later matching row, so
                ' after the loop it holds the last match: desbordamiento2 when ls1≠ls2, lm+ls1
                ' when ls1=ls2 and ls3≠0, otherwise lm.
                QU1 = QU
            End If
            If ls1 <> ls2 Then
                If Resultados(i, 0) = desbordamiento1 Then
                    Fm2 = Math.Sqrt(((Resultados(i, 25) * Q ^ 2 * Ttotal) / (9.81 * Resultados(i, 6) ^ 3)))
                ElseIf Resultados(i, 0) = desbordamiento2 Then
                    Fm3 = Math.Sqrt(((Resultados(i, 25) * Q ^ 2 * Ttotal) / (9.81 * Resultados(i, 6) ^ 3)))
                    QU = Math.Sqrt((9.81 * Resultados(i, 6) ^ 3) / (Resultados(i, 25) * Ttotal))
                End If
            ElseIf Resultados(i, 0) = lm + ls1 And ls3 <> 0 Then
                Fm2 = Math.Sqrt(((Resultados(i, 25) * Q ^ 2 * Ttotal) / (9.81 * Resultados(i, 6) ^ 3)))
                QU = Math.Sqrt((9.81 * Resultados(i, 6) ^ 3) / (Resultados(i, 25) * Ttotal))
            End If
        Next
        For i = 1 To Divisiones
            ' Divides each FB by the Fm of the band its depth falls in. When ls1≠ls2, Fm1 applies
            ' up to desbordamiento1, Fm2 up to desbordamiento2 and Fm3 above that; otherwise Fm1
            ' applies up to lm+ls1 and Fm2 above. Example with ls1=ls2, lm=1 and ls1=0.5: y=1.4
            ' uses Fm1 and y=1.6 uses Fm2.
            If ls1 <> ls2 Then
                If Resultados(i, 0) <= desbordamiento1 Then
                    Resultados(i, 40) = Resultados(i, 39) / Fm1
                ElseIf Resultados(i, 0) > desbordamiento1 And Resultados(i, 0) <= desbordamiento2 Then
                    Resultados(i, 40) = Resultados(i, 39) / Fm2
                ElseIf Resultados(i, 0) > desbordamiento2 Then
                    Resultados(i, 40) = Resultados(i, 39) / Fm3
                End If
            Else
                If Resultados(i, 0) <= lm + ls1 Then
                    Resultados(i, 40) = Resultados(i, 39) / Fm1
                ElseIf Resultados(i, 0) > (lm + ls1) Then
                    Resultados(i, 40) = Resultados(i, 39) / Fm2
                End If
            End If
            ' Only depths strictly above lm count toward the maximum, and a NaN ratio never passes
            ' the > test.
            If Resultados(i, 0) > lm And Resultados(i, 40) > FBFmMax Then
                FBFmMax = Resultados(i, 40)
            End If
        Next
        ' Rows are added in depth order, one per grid point, and only after every column has been
        ' computed.
        For i = 1 To Divisiones
            Table1.Rows.Add(Resultados(i, 0), Resultados(i, 1), Resultados(i, 2), Resultados(i, 3), Resultados(i, 4), Resultados(i, 5), Resultados(i, 6), Resultados(i, 7), Resultados(i, 8), Resultados(i, 9), Resultados(i, 10), Resultados(i, 11), Resultados(i, 12), Resultados(i, 13), Resultados(i, 14), Resultados(i, 15), Resultados(i, 16), Resultados(i, 17), Resultados(i, 18), Resultados(i, 19), Resultados(i, 20), Resultados(i, 21), Resultados(i, 22), Resultados(i, 23), Resultados(i, 24), Resultados(i, 25), Resultados(i, 26), Resultados(i, 27), Resultados(i, 28), Resultados(i, 29), Resultados(i, 30), Resultados(i, 31), Resultados(i, 32), Resultados(i, 33), Resultados(i, 34), Resultados(i, 35), Resultados(i, 36), Resultados(i, 37), Resultados(i, 38), Resultados(i, 39), Resultados(i, 40))
        Next
        ' QL is QU1, the value at lm, divided by the largest FB/Fm found above lm.
        QL = QU1 / FBFmMax
        ' Both values are shown with four decimals. The QU shown is the last one assigned in the
        ' breakpoint loop, which need not equal QU1.
        txtQU.Text = Format(QU, "0.0000")
        txtQL.Text = Format(QL, "0.0000")
        ' Reset so that each click counts only its own kept rows.
        PuntosGrafica = 0
        ' Values are stored at row index i, not at a packed position. Rows with FB of 2 or more,
        ' or NaN, leave the earlier contents at that index. PuntosGrafica is a count of kept rows,
        ' not the last filled index.
        For i = 1 To Divisiones
            If Resultados(i, 39) < 2 Then
                ' Stored rounded to three decimals, because Format produces text.
                Y(i) = Format(Resultados(i, 0), "0.000")
                Ee(i) = Format(Resultados(i, 26), "0.000")
                FB(i) = Format(Resultados(i, 39), "0.000")
                FBFm(i) = Format(Resultados(i, 40), "0.000")
                PuntosGrafica = PuntosGrafica + 1
            End If
        Next
        ' The check comes after the full run, so a zero flow still fills the table and both text
        ' boxes before the message appears.
        If Q = 0 Then
            MsgBox("Introduce un valor de Gasto", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub bencontraryc_Click(sender As Object, e As EventArgs) Handles bencontraryc.Click
        ' Opens the default instance of Form4; this handler passes it no values.
        Form4.Show()
    End Sub
    Private Sub bgraficar_Click(sender As Object, e As EventArgs) Handles bgraficar.Click
        ' Opens Form5 without running the simulation first.
        Form5.Show()
    End Sub

    Private Sub bhelpCyαN_Click(sender As Object, e As EventArgs) Handles bhelpCyαN.Click
        ' Opens Form14; no values are passed to it.
        Form14.Show()
    End Sub

End Class
