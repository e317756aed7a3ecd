''' <summary>
''' Computes up to seven critical depths when the form loads and shows them, with four decimals, in
''' text boxes. Tipocanal (0, 1 or 2) picks the main-section functions. yc1 comes from bisection of
''' A^3/T = beta0*Q^2/g between 0 and lm, run when Ka &gt; 1. yc2 to yc7 come from a fine upward
''' march above lm, run when Ka &lt; Cmax. Each pass fills a TABLE row with areas, radii, roughness,
''' conveyances, widths and derivative terms for the main section and four subsections, then tests a
''' compound residual. Each root found starts the next row's search 0.01 higher.
''' </summary>
Public Class Form11
    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every depth output is reset to 0 first, so a branch that does not run, or a row that
        ' reaches the top without a root, shows 0.0000 rather than a value left from an earlier
        ' load.
        yc1 = 0.0#
        yc2 = 0.0#
        yc3 = 0.0#
        yc4 = 0.0#
        yc5 = 0.0#
        yc6 = 0.0#
        yc7 = 0.0#
        ' Tol serves twice: as the residual bound in both searches, and, times 0.05, as the step
        ' of the upward march, 0.0001 * 0.05 = 0.000005 per pass.
        Tol = 0.0001
        Yccentral = 0.0#



        ' The bisection and the march are gated separately, by Ka > 1 here and Ka < Cmax below, so
        ' either, both or neither may run.
        If Ka > 1.0# Then

            Ay = 0.0#
            ' The bracket is the whole main section, 0 to lm; with lm = 2 the first midpoint is 1,
            ' and after one halving the next is 1.5 or 0.5.
            By = lm
            FCC = 1.0#
            If Tipocanal = 0.0# Then 'Trapezoidal Channel

                ' Bisection on [0, lm] for A^3/T = beta0*Q^2/g. It stops on the residual, so Tol
                ' bounds the residual rather than the depth, or once the interval has closed on 0,
                ' when 1 < Ka < beta0 puts the root above lm. FCC starts at 1 so at least one pass
                ' runs.
                Do While (Math.Abs(FCC) > Tol) And By > Ay
                    Cy = (Ay + By) / 2.0#

                    FBB = Atrap(L0, k0, By) ^ 3.0# / Ttrap(L0, k0, By) - beta0 * Q ^ 2.0# / 9.81
                    FCC = Atrap(L0, k0, Cy) ^ 3.0# / Ttrap(L0, k0, Cy) - beta0 * Q ^ 2.0# / 9.81

                    ' A sign change between midpoint and top puts the root in [Cy, By], so the
                    ' lower end rises; otherwise the top drops to Cy. Only one end moves per pass,
                    ' since the self-assignments leave the other unchanged.
                    If FCC * FBB < 0.0# Then
                        Ay = Cy
                        By = By
                    Else
                        Ay = Ay
                        By = Cy
                    End If
                Loop

            ElseIf Tipocanal = 1.0# Then 'Circular Channel

                ' Same bisection as the trapezoidal branch, with Acirc and Tcirc of depth and D0;
                ' the bracket, residual and stopping rules are unchanged.
                Do While (Math.Abs(FCC) > Tol) And By > Ay
                    Cy = (Ay + By) / 2.0#

                    FBB = Acirc(By, D0) ^ 3.0# / Tcirc(By, D0) - beta0 * Q ^ 2.0# / 9.81
                    FCC = Acirc(Cy, D0) ^ 3.0# / Tcirc(Cy, D0) - beta0 * Q ^ 2.0# / 9.81

                    If FCC * FBB < 0.0# Then
                        Ay = Cy
                        By = By
                    Else
                        Ay = Ay
                        By = Cy
                    End If
                Loop
            ElseIf Tipocanal = 2.0# Then 'Herradura
                ' Same bisection again, with Aherr and Therr.
                Do While (Math.Abs(FCC) > Tol) And By > Ay
                    Cy = (Ay + By) / 2.0#

                    FBB = Aherr(By, D0) ^ 3.0# / Therr(By, D0) - beta0 * Q ^ 2.0# / 9.81
                    FCC = Aherr(Cy, D0) ^ 3.0# / Therr(Cy, D0) - beta0 * Q ^ 2.0# / 9.81

                    If FCC * FBB < 0.0# Then
                        Ay = Cy
                        By = By
                    Else
                        Ay = Ay
                        By = Cy
                    End If
                Loop

            End If

            ' yc1 comes only from this bisection; when Ka <= 1, or the interval closed on 0, it
            ' is 0.
            Yccentral = Cy
            yc1 = Yccentral
        End If

        Dim i As Integer
        ' VB bounds give rows 0 to 7 and columns 0 to 44; row 0 is never filled because i is
        ' raised before use, and the array is new and all zero on each load.
        Dim TABLE(7, 44) As Double
        ' Keeps the previous residual of the current row, so a sign change between two successive
        ' passes can end the row.
        Dim CondicionAnterior As Double

        ' The march starts at lm, the top of the main section, so every root it finds lies above
        ' lm; Iteraciones is cleared once here, not per row.
        Yc = lm
        Iteraciones = 0
        i = 0

        ' When Ka >= Cmax the march is skipped and yc2 to yc7 stay 0.
        If Ka < Cmax Then
            ' i is tested before it is raised, so rows 1 to 7 can be searched; the loop also stops
            ' once a row has pushed Yc to or past lm + ls1 + ls3.
            Do While Yc < (lm + ls1 + ls3) And i <= 6

                i += 1


                ' Condicion = 1 makes the inner loop run at least once, and CondicionAnterior = 0
                ' keeps the first pass from ending the row by a sign change.
                Condicion = 1.0#
                CondicionAnterior = 0.0#
                Do While Math.Abs(Condicion) >= Tol

                    Iteraciones += 1
                    ' Each pass sets the trial depth 0.000005 above the last Yc, which is updated
                    ' after the residual; climbing 0.5 above lm takes 100,000 passes.
                    TABLE(i, 0) = Yc + 0.05 * Tol 'DEPTH

                    ' Main-section area below lm comes from the section's own function; above lm
                    ' it is the area at lm plus a vertical strip of width T0, D0 or Therr(lm, D0).
                    ' With T0 = 3 and depth lm + 0.2, the strip adds 0.6.
                    If Tipocanal = 0.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 1) = Atrap(L0, k0, TABLE(i, 0))

                        Else
                            TABLE(i, 1) = Atrap(L0, k0, lm) + T0 * (TABLE(i, 0) - lm)
                        End If
                    ElseIf Tipocanal = 1.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 1) = Acirc(TABLE(i, 0), D0)
                        Else
                            TABLE(i, 1) = Acirc(lm, D0) + D0 * (TABLE(i, 0) - lm)
                        End If
                    ElseIf Tipocanal = 2.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 1) = Aherr(TABLE(i, 0), D0)
                        Else
                            TABLE(i, 1) = Aherr(lm, D0) + Therr(lm, D0) * (TABLE(i, 0) - lm)
                        End If
                    End If


                    ' Subsections 1 and 2 start at lm and use Atrap2 of the height above lm up to
                    ' ls1 or ls2, then add a strip of width T1 or T2. Since every trial depth
                    ' exceeds lm, one branch always sets them.
                    If (lm + ls1) > TABLE(i, 0) And TABLE(i, 0) > lm Then
                        TABLE(i, 2) = Atrap2(L1, k1, TABLE(i, 0) - lm)
                    ElseIf TABLE(i, 0) >= (lm + ls1) Then
                        TABLE(i, 2) = Atrap2(L1, k1, ls1) + T1 * (TABLE(i, 0) - (lm + ls1))
                    End If

                    If (lm + ls2) > TABLE(i, 0) And TABLE(i, 0) > lm Then
                        TABLE(i, 3) = Atrap2(L2, k2, TABLE(i, 0) - lm)
                    ElseIf TABLE(i, 0) >= (lm + ls2) Then
                        TABLE(i, 3) = Atrap2(L2, k2, ls2) + T2 * (TABLE(i, 0) - (lm + ls2))
                    End If


                    ' Subsections 3 and 4 start at lm + ls1 and lm + ls2 and stay 0 below those
                    ' levels; depth only rises along a row, so no stale value remains.
                    If TABLE(i, 0) > (lm + ls1) Then
                        TABLE(i, 4) = Atrap2(L3, k3, TABLE(i, 0) - (lm + ls1))
                    End If
                    If TABLE(i, 0) > (lm + ls2) Then
                        TABLE(i, 5) = Atrap2(L4, k4, TABLE(i, 0) - (lm + ls2))
                    End If


                    ' Column 6, the total area, feeds the g*A/Q^2 term of the residual.
                    TABLE(i, 6) = TABLE(i, 1) + TABLE(i, 2) + TABLE(i, 3) + TABLE(i, 4) + TABLE(i, 5)
                    'AREA

                    If Tipocanal = 0.0# Then
                        If TABLE(i, 0) < lm Then
                            TABLE(i, 7) = Rhtrap(L0, k0, TABLE(i, 0))

                        Else
                            TABLE(i, 7) = TABLE(i, 1) / Ptrap(L0, k0, lm)
                        End If
                    ElseIf Tipocanal = 1.0# Then
                        If TABLE(i, 0) < lm Then
                            TABLE(i, 7) = Rhcirc(TABLE(i, 0), D0)
                        Else
                            TABLE(i, 7) = TABLE(i, 1) / Pcirc(lm, D0)
                        End If
                    ElseIf Tipocanal = 2.0# Then
                        If TABLE(i, 0) < lm Then
                            TABLE(i, 7) = Rhherr(TABLE(i, 0), D0)
                        Else
                            TABLE(i, 7) = TABLE(i, 1) / Pherr(lm, D0)
                        End If
                    End If



                    ' Subsection radii switch at the same heights as their areas; above its own
                    ' height a subsection divides by its perimeter at that height.
                    If (lm + ls1) > TABLE(i, 0) And TABLE(i, 0) > lm Then
                        TABLE(i, 8) = Rhtrap2(L1, k1, TABLE(i, 0) - lm)
                    ElseIf TABLE(i, 0) >= (lm + ls1) Then
                        TABLE(i, 8) = TABLE(i, 2) / Ptrap2(L1, k1, ls1)
                    End If

                    If (lm + ls2) > TABLE(i, 0) And TABLE(i, 0) > lm Then
                        TABLE(i, 9) = Rhtrap2(L2, k2, TABLE(i, 0) - lm)
                    ElseIf TABLE(i, 0) >= (lm + ls2) Then
                        TABLE(i, 9) = TABLE(i, 3) / Ptrap2(L2, k2, ls2)
                    End If


                    If TABLE(i, 0) > (lm + ls1) Then
                        TABLE(i, 10) = Rhtrap2(L3, k3, TABLE(i, 0) - (lm + ls1))
                    End If
                    If TABLE(i, 0) > (lm + ls2) Then
                        TABLE(i, 11) = Rhtrap2(L4, k4, TABLE(i, 0) - (lm + ls2))
                    End If

                    ' Column 12 divides the total area by the sum of Ai/Ri; the 0.00001 on each
                    ' subsection radius lets a dry subsection (Ai = Ri = 0) add 0 instead of
                    ' dividing by zero.
                    TABLE(i, 12) = TABLE(i, 6) / ((TABLE(i, 1) / TABLE(i, 7)) + (TABLE(i, 2) / (TABLE(i, 8) + 0.00001)) + (TABLE(i, 3) / (TABLE(i, 9) + 0.00001)) + (TABLE(i, 4) / (TABLE(i, 10) + 0.00001)) + (TABLE(i, 5) / (TABLE(i, 11) + 0.00001)))
                    'HMAV

                    If n0 > 0.0# Then
                        TABLE(i, 13) = n0
                    ElseIf ks0 > 0.0# Then
                        TABLE(i, 13) = ni(TABLE(i, 7), alphaN, C, ks0)
                    Else
                        TABLE(i, 13) = 0.0#
                    End If

                    If n1 > 0.0# Then
                        TABLE(i, 14) = n1
                    ElseIf ks1 > 0.0# Then
                        TABLE(i, 14) = ni(TABLE(i, 8), alphaN, C, ks1)
                    Else
                        TABLE(i, 14) = 0.0#
                    End If


                    If n2 > 0.0# Then
                        TABLE(i, 15) = n2
                    ElseIf ks2 > 0.0# Then
                        TABLE(i, 15) = ni(TABLE(i, 9), alphaN, C, ks2)
                    Else
                        TABLE(i, 15) = 0.0#
                    End If
                    If n3 > 0.0# Then
                        TABLE(i, 16) = n3
                    ElseIf ks3 > 0.0# Then
                        TABLE(i, 16) = ni(TABLE(i, 10), alphaN, C, ks3)
                    Else
                        TABLE(i, 16) = 0.0#
                    End If

                    If n4 > 0.0# Then
                        TABLE(i, 17) = n4
                    ElseIf ks4 > 0.0# Then
                        TABLE(i, 17) = ni(TABLE(i, 11), alphaN, C, ks4)
                    Else
                        TABLE(i, 17) = 0.0#
                    End If

                    'MANNING N VALUES

                    If TABLE(i, 13) > 0.0# Then
                        TABLE(i, 18) = TABLE(i, 7) ^ (2.0# / 3.0#) * TABLE(i, 1) / TABLE(i, 13)
                    Else
                        TABLE(i, 18) = 0.0#
                    End If

                    If TABLE(i, 14) > 0.0# Then
                        TABLE(i, 19) = TABLE(i, 8) ^ (2.0# / 3.0#) * TABLE(i, 2) / TABLE(i, 14)
                    Else
                        TABLE(i, 19) = 0.0#
                    End If

                    If TABLE(i, 15) > 0.0# Then
                        TABLE(i, 20) = TABLE(i, 9) ^ (2.0# / 3.0#) * TABLE(i, 3) / TABLE(i, 15)
                    Else
                        TABLE(i, 20) = 0.0#
                    End If

                    If TABLE(i, 16) > 0.0# Then
                        TABLE(i, 21) = TABLE(i, 10) ^ (2.0# / 3.0#) * TABLE(i, 4) / TABLE(i, 16)
                    Else
                        TABLE(i, 21) = 0.0#
                    End If

                    If TABLE(i, 17) > 0.0# Then
                        TABLE(i, 22) = TABLE(i, 11) ^ (2.0# / 3.0#) * TABLE(i, 5) / TABLE(i, 17)
                    Else
                        TABLE(i, 22) = 0.0#
                    End If

                    ' Column 23 divides the PI terms and the residual with no guard, so at least
                    ' one subsection needs a positive n and area.
                    TABLE(i, 23) = TABLE(i, 18) + TABLE(i, 19) + TABLE(i, 20) + TABLE(i, 21) + TABLE(i, 22)
                    'CONV

                    If Tipocanal = 0.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 24) = Ttrap(L0, k0, TABLE(i, 0))
                        Else
                            TABLE(i, 24) = T0
                        End If
                    ElseIf Tipocanal = 1.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 24) = Tcirc(TABLE(i, 0), D0)
                        Else
                            TABLE(i, 24) = D0
                        End If
                    ElseIf Tipocanal = 2.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 24) = Therr(TABLE(i, 0), D0)
                        Else
                            TABLE(i, 24) = Therr(lm, D0)
                        End If
                    End If

                    ' Subsection widths switch at the same heights as their areas: Ttrap2 of the
                    ' height inside, the constant T1 or T2 above it, and 0 for subsections 3 and 4
                    ' until their level.
                    If (lm + ls1) > TABLE(i, 0) And TABLE(i, 0) > lm Then
                        TABLE(i, 25) = Ttrap2(L1, k1, TABLE(i, 0) - lm)
                    ElseIf TABLE(i, 0) >= (lm + ls1) Then
                        TABLE(i, 25) = T1
                    End If

                    If (lm + ls2) > TABLE(i, 0) And TABLE(i, 0) > lm Then
                        TABLE(i, 26) = Ttrap2(L2, k2, TABLE(i, 0) - lm)
                    ElseIf TABLE(i, 0) >= (lm + ls2) Then
                        TABLE(i, 26) = T2
                    End If
                    If TABLE(i, 0) > (lm + ls1) Then
                        TABLE(i, 27) = Ttrap2(L3, k3, TABLE(i, 0) - (lm + ls1))
                    End If
                    If TABLE(i, 0) > (lm + ls2) Then
                        TABLE(i, 28) = Ttrap2(L4, k4, TABLE(i, 0) - (lm + ls2))
                    End If


                    ' Columns 29 to 33 multiply 1/6 minus a term in n / R^(1/6) by T - R * dP/dy.
                    ' The trapezoidal main section uses dpdytrap(k0) at every depth; circular and
                    ' Herradura evaluate the derivative at the depth below lm and at lm above it.
                    If Tipocanal = 0.0# Then
                        TABLE(i, 29) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 13) / (TABLE(i, 7) ^ (1.0# / 6.0#)))) * (TABLE(i, 24) - TABLE(i, 7) * dpdytrap(k0))
                    ElseIf Tipocanal = 1.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 29) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 13) / (TABLE(i, 7) ^ (1.0# / 6.0#)))) * (TABLE(i, 24) - TABLE(i, 7) * dpdycirc(TABLE(i, 0), D0))
                        Else
                            TABLE(i, 29) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 13) / (TABLE(i, 7) ^ (1.0# / 6.0#)))) * (TABLE(i, 24) - TABLE(i, 7) * dpdycirc(lm, D0))
                        End If

                    ElseIf Tipocanal = 2.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 29) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 13) / (TABLE(i, 7) ^ (1.0# / 6.0#)))) * (TABLE(i, 24) - TABLE(i, 7) * dpdyherr(TABLE(i, 0), D0))
                        Else
                            TABLE(i, 29) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 13) / (TABLE(i, 7) ^ (1.0# / 6.0#)))) * (TABLE(i, 24) - TABLE(i, 7) * dpdyherr(lm, D0))
                        End If
                    End If

                    ' A subsection with no area gets 0 here and in the next group, which also
                    ' avoids dividing by a zero radius raised to 1/6.
                    If TABLE(i, 2) > 0.0# Then
                        TABLE(i, 30) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 14) / (TABLE(i, 8) ^ (1.0# / 6.0#)))) * (TABLE(i, 25) - TABLE(i, 8) * dpdytrap2(k1))
                    Else
                        TABLE(i, 30) = 0.0#
                    End If

                    If TABLE(i, 3) > 0.0# Then
                        TABLE(i, 31) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 15) / (TABLE(i, 9) ^ (1.0# / 6.0#)))) * (TABLE(i, 26) - TABLE(i, 9) * dpdytrap2(k2))
                    Else
                        TABLE(i, 31) = 0.0#
                    End If
                    If TABLE(i, 4) > 0.0# Then
                        TABLE(i, 32) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 16) / (TABLE(i, 10) ^ (1.0# / 6.0#)))) * (TABLE(i, 27) - TABLE(i, 10) * dpdytrap2(k3))
                    Else
                        TABLE(i, 32) = 0.0#
                    End If
                    If TABLE(i, 5) > 0.0# Then
                        TABLE(i, 33) = (1.0# / 6.0# - (0.434294 * alphaN * Math.Sqrt(78.48) * TABLE(i, 17) / (TABLE(i, 11) ^ (1.0# / 6.0#)))) * (TABLE(i, 28) - TABLE(i, 11) * dpdytrap2(k4))
                    Else
                        TABLE(i, 33) = 0.0#
                    End If
                    'DPDY

                    If Tipocanal = 0.0# Then
                        TABLE(i, 34) = ((1.0# / 3.0#) * (TABLE(i, 18) / TABLE(i, 1))) * (5.0# * TABLE(i, 24) - 2.0# * TABLE(i, 7) * dpdytrap(k0) - 3.0# * TABLE(i, 29))
                    ElseIf Tipocanal = 1.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 34) = ((1.0# / 3.0#) * (TABLE(i, 18) / TABLE(i, 1))) * (5.0# * TABLE(i, 24) - 2.0# * TABLE(i, 7) * dpdycirc(TABLE(i, 0), D0) - 3.0# * TABLE(i, 29))
                        Else
                            TABLE(i, 34) = ((1.0# / 3.0#) * (TABLE(i, 18) / TABLE(i, 1))) * (5.0# * TABLE(i, 24) - 2.0# * TABLE(i, 7) * dpdycirc(lm, D0) - 3.0# * TABLE(i, 29))
                        End If
                    ElseIf Tipocanal = 2.0# Then
                        If TABLE(i, 0) <= lm Then
                            TABLE(i, 34) = ((1.0# / 3.0#) * (TABLE(i, 18) / TABLE(i, 1))) * (5.0# * TABLE(i, 24) - 2.0# * TABLE(i, 7) * dpdyherr(TABLE(i, 0), D0) - 3.0# * TABLE(i, 29))
                        Else
                            TABLE(i, 34) = ((1.0# / 3.0#) * (TABLE(i, 18) / TABLE(i, 1))) * (5.0# * TABLE(i, 24) - 2.0# * TABLE(i, 7) * dpdyherr(lm, D0) - 3.0# * TABLE(i, 29))
                        End If
                    End If

                    If TABLE(i, 2) > 0.0# Then
                        TABLE(i, 35) = ((1.0# / 3.0#) * (TABLE(i, 19) / TABLE(i, 2))) * (5.0# * TABLE(i, 25) - 2.0# * TABLE(i, 8) * dpdytrap2(k1) - 3.0# * TABLE(i, 30))
                    Else
                        TABLE(i, 35) = 0.0#
                    End If
                    If TABLE(i, 3) > 0.0# Then
                        TABLE(i, 36) = ((1.0# / 3.0#) * (TABLE(i, 20) / TABLE(i, 3))) * (5.0# * TABLE(i, 26) - 2.0# * TABLE(i, 9) * dpdytrap2(k2) - 3.0# * TABLE(i, 31))
                    Else
                        TABLE(i, 36) = 0.0#
                    End If
                    If TABLE(i, 4) > 0.0# Then
                        TABLE(i, 37) = ((1.0# / 3.0#) * (TABLE(i, 21) / TABLE(i, 4))) * (5.0# * TABLE(i, 27) - 2.0# * TABLE(i, 10) * dpdytrap2(k3) - 3.0# * TABLE(i, 32))
                    Else
                        TABLE(i, 37) = 0.0#
                    End If
                    If TABLE(i, 5) > 0.0# Then
                        TABLE(i, 38) = ((1.0# / 3.0#) * (TABLE(i, 22) / TABLE(i, 5))) * (5.0# * TABLE(i, 28) - 2.0# * TABLE(i, 11) * dpdytrap2(k4) - 3.0# * TABLE(i, 33))
                    Else
                        TABLE(i, 38) = 0.0#
                    End If
                    'TURB CORREC

                    TABLE(i, 39) = TABLE(i, 34) + TABLE(i, 35) + TABLE(i, 36) + TABLE(i, 37) + TABLE(i, 38)
                    'TURB CORREC TOTAL

                    TABLE(i, 40) = (TABLE(i, 34) / TABLE(i, 23)) - (TABLE(i, 18) * TABLE(i, 39) / (TABLE(i, 23) ^ 2.0#))

                    ' Columns 40 to 44 take the quotient-rule form Ki'/K - Ki*K'/K^2 with columns
                    ' 34 to 38 as Ki' and 39 as K'. Because the Ki add up to K and the Ki' add up
                    ' to K', these five terms sum to 0.
                    TABLE(i, 41) = (TABLE(i, 35) / TABLE(i, 23)) - (TABLE(i, 19) * TABLE(i, 39) / (TABLE(i, 23) ^ 2.0#))
                    TABLE(i, 42) = (TABLE(i, 36) / TABLE(i, 23)) - (TABLE(i, 20) * TABLE(i, 39) / (TABLE(i, 23) ^ 2.0#))
                    TABLE(i, 43) = (TABLE(i, 37) / TABLE(i, 23)) - (TABLE(i, 21) * TABLE(i, 39) / (TABLE(i, 23) ^ 2.0#))
                    TABLE(i, 44) = (TABLE(i, 38) / TABLE(i, 23)) - (TABLE(i, 22) * TABLE(i, 39) / (TABLE(i, 23) ^ 2.0#))
                    'PI

                    If TABLE(i, 0) < (lm + ls1 + ls3) Then

                        ' Residual of the compound critical-depth criterion at the trial depth.
                        ' The row stops at the first depth where its magnitude falls below Tol,
                        ' or where it changes sign because one step jumped over that band.
                        ' Each 0.00001 added to K * Ai keeps a dry subsection (Ai = 0, Ki = 0)
                        ' from dividing by zero, so its terms come out as zero.
                        Condicion = ((9.81 * TABLE(i, 6)) / (Q ^ 2.0#)) - _
                        (((((TABLE(i, 18) * (beta0 ^ 0.5)) / (TABLE(i, 23) * TABLE(i, 1) + 0.00001)) ^ 2.0#) * TABLE(i, 24)) + _
                        ((((TABLE(i, 19) * (beta1 ^ 0.5)) / (TABLE(i, 23) * TABLE(i, 2) + 0.00001)) ^ 2.0#) * TABLE(i, 25)) + _
                        ((((TABLE(i, 20) * (beta2 ^ 0.5)) / (TABLE(i, 23) * TABLE(i, 3) + 0.00001)) ^ 2.0#) * TABLE(i, 26)) + _
                        ((((TABLE(i, 21) * (beta3 ^ 0.5)) / (TABLE(i, 23) * TABLE(i, 4) + 0.00001)) ^ 2.0#) * TABLE(i, 27)) + _
                        ((((TABLE(i, 22) * (beta4 ^ 0.5)) / (TABLE(i, 23) * TABLE(i, 5) + 0.00001)) ^ 2.0#) * TABLE(i, 28)) - _
                        (2.0# * ((((TABLE(i, 18) * beta0) / (TABLE(i, 23) * TABLE(i, 1) + 0.00001)) * TABLE(i, 40)) + (((TABLE(i, 19) * beta1) / (TABLE(i, 23) * TABLE(i, 2) + 0.00001)) * TABLE(i, 41)) + (((TABLE(i, 20) * beta2) / (TABLE(i, 23) * TABLE(i, 3) + 0.00001)) * TABLE(i, 42)) + (((TABLE(i, 21) * beta3) / (TABLE(i, 23) * TABLE(i, 4) + 0.00001)) * TABLE(i, 43)) + (((TABLE(i, 22) * beta4) / (TABLE(i, 23) * TABLE(i, 5) + 0.00001)) * TABLE(i, 44)))))
                        'SPECIFIC

                        Yc = TABLE(i, 0)
                        ' Exit Do leaves only the inner loop. Yc already holds the depth just past
                        ' the crossing, so the stored root lies at most one 0.000005 step above
                        ' the true crossing.
                        If Condicion * CondicionAnterior < 0.0# Then Exit Do
                        ' Saved only after the check, so each comparison is between two successive
                        ' passes of the same row.
                        CondicionAnterior = Condicion

                    Else

                        ' Once the trial depth reaches the top, lm + ls1 + ls3, the search ends
                        ' without a root. Condicion = 0 closes the inner loop, the row stores
                        ' nothing, and the clamped Yc plus 0.01 fails the outer test.
                        Condicion = 0.0#
                        Yc = lm + ls1 + ls3

                    End If

                Loop
                'MAIN DO
                If Yc >= (lm + ls1 + ls3) Then
                    ' The row reached the top without a root, so its depth stays 0.
                ElseIf i = 1 Then
                    ' Rows 1 to 6 map in order to yc2 through yc7; any other row changes no
                    ' output.
                    yc2 = Yc
                ElseIf i = 2 Then
                    yc3 = Yc
                ElseIf i = 3 Then
                    yc4 = Yc
                ElseIf i = 4 Then
                    yc5 = Yc
                ElseIf i = 5 Then
                    yc6 = Yc
                ElseIf i = 6 Then
                    yc7 = Yc
                End If
                ' The next row starts 0.01 above this root, plus its first 0.000005 step, so it
                ' looks for a further root instead of finding the same one; a root at 2.3000 sends
                ' the next row on from 2.31.
                Yc = Yc + 0.01
            Loop
            'CRITICAL DEPTH

        End If




        ' Four decimals are shown, coarser than the march step; rows that found nothing show
        ' 0.0000.
        txtyc1.Text = Format(yc1, "0.0000")
        txtyc2.Text = Format(yc2, "0.0000")
        txtyc3.Text = Format(yc3, "0.0000")
        txtyc4.Text = Format(yc4, "0.0000")
        txtyc5.Text = Format(yc5, "0.0000")
        txtyc6.Text = Format(yc6, "0.0000")
        txtyc7.Text = Format(yc7, "0.0000")
        ' Iteraciones counts inner passes over all rows, not roots found.
        txtIteraciones.Text = Iteraciones

    End Sub
End Class
