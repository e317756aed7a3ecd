''' <summary>
''' Searches, when the form loads, for up to seven depths at which a compound channel's Froude
''' number equals 1. The channel is a main section, whose shape is picked by Tipocanal (0, 1 or 2),
''' plus up to four side subsections that only start to fill above lm, lm+ls1 or lm+ls2. For each
''' trial depth one row of tabla is filled with areas, hydraulic radii, roughness, conveyances, top
''' widths and derivative terms, and a compound Froude number is built from them. The inner loop
''' climbs until that number reaches 1 within Tol or crosses 1. The outer loop then restarts 0.01 m
''' higher for the next root, and the depths found go to the text boxes.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The seven result slots are cleared first, so a row whose search ends without a root is
        ' shown as 0.0000.
        yc1 = 0.0#
        yc2 = 0.0#
        yc3 = 0.0#
        yc4 = 0.0#
        yc5 = 0.0#
        yc6 = 0.0#
        yc7 = 0.0#
        Dim i As Integer
        Dim FroudeAnterior As Double
        Dim tabla(8, 38) As Double 'matriz
        Yc = lm / 10
        ' Tol serves twice: it is the band around Froude = 1 that ends the inner search, and one
        ' tenth of it is the step between trial depths.
        Tol = 0.0001
        Iteraciones = 0
        i = 0


        ' Calcula las incógnitas para cada tirante, con pasos de 0.01 m, partiendo desde Yc=lm/10
        ' y terminando hasta el tirante en la unión del tramo con erosión y la curva
        ' ya que esta última tiene área de flujo constante.

        Do While Yc < lm + ls1 + ls3 And i <= 7
            ' Row i of tabla is reused for every trial depth of the i-th search, so only the last
            ' trial's values remain in it.
            i = i + 1
            Froude = 2.0#
            FroudeAnterior = 0.0#

            Do While Math.Abs(Froude - 1.0#) >= Tol
                Iteraciones = Iteraciones + 1
                ' Each pass moves the trial depth 0.1*Tol = 0.00001 m above the last one (0.5
                ' becomes 0.50001), so the search marches upward until |Froude - 1| < Tol, or until
                ' Froude crosses 1 between two steps, and Iteraciones counts every step.
                tabla(i, 0) = Yc + 0.1 * Tol 'calcula el tirante crítico
                'ahora calcula las incognitas
                If Tipocanal = 0 Then
                    ' Up to lm the main section uses its own shape function; above lm the extra
                    ' depth is added as a strip of constant width T0. For example, depth lm + 0.2
                    ' adds 0.2*T0 to the area at lm.
                    If tabla(i, 0) <= lm Then
                        tabla(i, 1) = Atrap(L0, k0, tabla(i, 0)) 'area del tramo1, h<=hm
                    Else
                        tabla(i, 1) = Atrap(L0, k0, lm) + T0 * (tabla(i, 0) - lm) 'area del tramo1, h>=hm
                    End If
                ElseIf Tipocanal = 1 Then
                    If tabla(i, 0) <= lm Then
                        tabla(i, 1) = Acirc(tabla(i, 0), D0)
                    Else
                        tabla(i, 1) = Acirc(lm, D0) + D0 * (tabla(i, 0) - lm)
                    End If
                ElseIf Tipocanal = 2 Then
                    If tabla(i, 0) <= lm Then
                        tabla(i, 1) = Aherr(tabla(i, 0), D0)
                    Else
                        tabla(i, 1) = Aherr(lm, D0) + Therr(lm, D0) * (tabla(i, 0) - lm)
                    End If
                End If

                ' The second subsection is dry up to lm and keeps whatever the column held before.
                ' Between lm and lm+ls1 it is filled to depth minus lm; above lm+ls1 it adds a
                ' strip of width T1. With lm = 0.5 and ls1 = 0.3, depth 0.6 gives
                ' Atrap2(L1,k1,0.1), and depth 0.9 gives Atrap2(L1,k1,0.3) + 0.1*T1.
                If lm + ls1 > tabla(i, 0) And tabla(i, 0) > lm Then
                    tabla(i, 2) = Atrap2(L1, k1, tabla(i, 0) - lm) 'area del tramo2, h<=hs1
                ElseIf tabla(i, 0) >= lm + ls1 Then
                    tabla(i, 2) = Atrap2(L1, k1, ls1) + T1 * (tabla(i, 0) - (lm + ls1)) 'area del tramo2, h>=hs1
                End If

                If lm + ls2 > tabla(i, 0) And tabla(i, 0) > lm Then
                    tabla(i, 3) = Atrap2(L2, k2, tabla(i, 0) - lm) 'area del tramo3, h<=hs2
                ElseIf tabla(i, 0) >= lm + ls2 Then
                    tabla(i, 3) = Atrap2(L2, k2, ls2) + T2 * (tabla(i, 0) - (lm + ls2)) 'area del tramo3, h>=hs2
                End If

                'area del tramo4, h>=hs1
                If tabla(i, 0) > lm + ls1 Then
                    ' The fourth subsection only exists above lm+ls1 and is filled by the depth in
                    ' excess of that level, so it sits on top of the second one.
                    tabla(i, 4) = Atrap2(L3, k3, tabla(i, 0) - (lm + ls1))
                End If

                'area del tramo5, h>=hs2
                If tabla(i, 0) > lm + ls2 Then
                    tabla(i, 5) = Atrap2(L4, k4, tabla(i, 0) - (lm + ls2))
                End If

                ' Column 6 is the plain sum of the five subsection areas; a subsection that is
                ' still dry contributes its zero.
                tabla(i, 6) = tabla(i, 1) + tabla(i, 2) + tabla(i, 3) + tabla(i, 4) + tabla(i, 5) 'area hidráulica total

                'radio hidráulico
                If Tipocanal = 0 Then
                    If tabla(i, 0) < lm Then
                        tabla(i, 7) = Rhtrap(L0, k0, tabla(i, 0)) 'tramo 1, h<=hm
                    Else
                        ' At or above lm the main-section perimeter is frozen at its value at lm,
                        ' so area added above lm raises the radius without adding wetted boundary;
                        ' the trapezoidal and other branches follow the same rule.
                        tabla(i, 7) = tabla(i, 1) / Ptrap(L0, k0, lm) 'tramo 1, h>=hm
                    End If
                ElseIf Tipocanal = 1 Then
                    If tabla(i, 0) < lm Then
                        tabla(i, 7) = Rhcirc(tabla(i, 0), D0)
                    Else
                        tabla(i, 7) = tabla(i, 1) / Pcirc(lm, D0)
                    End If
                ElseIf Tipocanal = 2 Then
                    If tabla(i, 0) < lm Then
                        tabla(i, 7) = Rhherr(tabla(i, 0), D0)
                    Else
                        tabla(i, 7) = tabla(i, 1) / Pherr(lm, D0)
                    End If
                End If

                ' Radii of the side subsections follow the same depth bands as their areas, with
                ' the perimeter frozen at the top of each band.
                If lm + ls1 > tabla(i, 0) And tabla(i, 0) > lm Then
                    tabla(i, 8) = Rhtrap2(L1, k1, tabla(i, 0) - lm) 'tramo 2, h<=hs1
                ElseIf tabla(i, 0) >= lm + ls1 Then
                    tabla(i, 8) = tabla(i, 2) / Ptrap2(L1, k1, ls1) 'tramo 2, h>=hs1
                End If

                If lm + ls2 > tabla(i, 0) And tabla(i, 0) > lm Then
                    tabla(i, 9) = Rhtrap2(L2, k2, tabla(i, 0) - lm) 'tramo 3, h<=hs2
                ElseIf tabla(i, 0) >= lm + ls2 Then
                    tabla(i, 9) = tabla(i, 3) / Ptrap2(L2, k2, ls2) 'tramo 3, h>=hs2
                End If

                'tramo4, h>=hs1
                If tabla(i, 0) > lm + ls1 Then
                    tabla(i, 10) = Rhtrap2(L3, k3, tabla(i, 0) - (lm + ls1))
                End If

                'tramo5, h>=hs2
                If tabla(i, 0) > lm + ls2 Then
                    tabla(i, 11) = Rhtrap2(L4, k4, tabla(i, 0) - (lm + ls2))
                End If

                'radio hidráulico ponderado
                tabla(i, 12) = tabla(i, 6) / (tabla(i, 1) / tabla(i, 7) + tabla(i, 2) / (tabla(i, 8) + 0.00001) + tabla(i, 3) / (tabla(i, 9) + 0.00001) + tabla(i, 4) / (tabla(i, 10) + 0.00001) + tabla(i, 5) / (tabla(i, 11) + 0.00001))

                'coeficiente de Manning
                If n0 > 0 Then
                    tabla(i, 13) = n0
                ElseIf ks0 > 0 Then
                    tabla(i, 13) = ni(tabla(i, 7), alphaN, C, ks0)
                Else
                    tabla(i, 13) = 0.0#
                End If

                If n1 > 0 Then
                    tabla(i, 14) = n1
                ElseIf ks1 > 0 Then
                    tabla(i, 14) = ni(tabla(i, 8), alphaN, C, ks1)
                Else
                    tabla(i, 14) = 0.0#
                End If

                If n2 > 0 Then
                    tabla(i, 15) = n2
                ElseIf ks2 > 0 Then
                    tabla(i, 15) = ni(tabla(i, 9), alphaN, C, ks2)
                Else
                    tabla(i, 15) = 0.0#
                End If

                If n3 > 0 Then
                    tabla(i, 16) = n3
                ElseIf ks3 > 0 Then
                    tabla(i, 16) = ni(tabla(i, 10), alphaN, C, ks3)
                Else
                    tabla(i, 16) = 0.0#
                End If

                If n4 > 0 Then
                    tabla(i, 17) = n4
                ElseIf ks4 > 0 Then
                    tabla(i, 17) = ni(tabla(i, 11), alphaN, C, ks4)
                Else
                    tabla(i, 17) = 0.0#
                End If

                'Factor de conducción
                If tabla(i, 13) > 0 Then
                    tabla(i, 18) = (tabla(i, 7) ^ (2 / 3) * tabla(i, 1)) / tabla(i, 13)
                Else
                    tabla(i, 18) = 0.0#
                End If

                If tabla(i, 14) > 0 Then
                    tabla(i, 19) = (tabla(i, 8) ^ (2 / 3) * tabla(i, 2)) / tabla(i, 14)
                Else
                    tabla(i, 19) = 0.0#
                End If

                If tabla(i, 15) > 0 Then
                    tabla(i, 20) = (tabla(i, 9) ^ (2 / 3) * tabla(i, 3)) / tabla(i, 15)
                Else
                    tabla(i, 20) = 0.0#
                End If

                If tabla(i, 16) > 0 Then
                    tabla(i, 21) = (tabla(i, 10) ^ (2 / 3) * tabla(i, 4)) / tabla(i, 16)
                Else
                    tabla(i, 21) = 0.0#
                End If

                If tabla(i, 17) > 0 Then
                    tabla(i, 22) = (tabla(i, 11) ^ (2 / 3) * tabla(i, 5)) / tabla(i, 17)
                Else
                    tabla(i, 22) = 0.0#
                End If

                tabla(i, 23) = tabla(i, 18) + tabla(i, 19) + tabla(i, 20) + tabla(i, 21) + tabla(i, 22) 'Factor de conducción total

                ' Unlike the side subsections, the main term has no area guard, so it relies on
                ' tabla(i,1) being positive at every trial depth.
                ZigmaA0 = alpha0 * (tabla(i, 18) ^ 3) / (tabla(i, 1) ^ 2)

                ' Dry side subsections are given 0 so a zero area never becomes a divisor.
                If tabla(i, 2) > 0 Then
                    ZigmaA1 = alpha1 * (tabla(i, 19) ^ 3) / (tabla(i, 2) ^ 2)
                Else
                    ZigmaA1 = 0.0#
                End If

                If tabla(i, 3) > 0 Then
                    ZigmaA2 = alpha2 * (tabla(i, 20) ^ 3) / (tabla(i, 3) ^ 2)
                Else
                    ZigmaA2 = 0.0#
                End If

                If tabla(i, 4) > 0 Then
                    ZigmaA3 = alpha3 * (tabla(i, 21) ^ 3) / (tabla(i, 4) ^ 2)
                Else
                    ZigmaA3 = 0.0#
                End If

                If tabla(i, 5) > 0 Then
                    ZigmaA4 = alpha4 * (tabla(i, 22) ^ 3) / (tabla(i, 5) ^ 2)
                Else
                    ZigmaA4 = 0.0#
                End If

                ' Column 24 sums alpha*K^3/A^2 over the subsections, where K is the conveyance in
                ' columns 18 to 22.
                tabla(i, 24) = ZigmaA0 + ZigmaA1 + ZigmaA2 + ZigmaA3 + ZigmaA4 'sumatoria de alphas por Ai3/Ai2
                ' Column 25 is A^2 times column 24 divided by total K cubed. With only the main
                ' subsection active it reduces exactly to alpha0, since A^2*(alpha0*K^3/A^2)/K^3 =
                ' alpha0.
                tabla(i, 25) = (tabla(i, 6) ^ 2) * tabla(i, 24) / (tabla(i, 23) ^ 3) 'sensibilidad al caudal
                ' Column 26 is the depth plus coefficient*Q^2/(2*9.81*A^2). For depth 1,
                ' coefficient 1.1, Q = 10 and A = 5, the added head is 110/490.5 = 0.224, giving
                ' 1.224.
                tabla(i, 26) = tabla(i, 0) + (tabla(i, 25) * Q ^ 2) / ((tabla(i, 6) ^ 2) * 2.0# * 9.81) 'energía

                'Ancho de superficie libre
                If Tipocanal = 0 Then
                    ' Top widths follow the same bands as the areas; above lm the main width stays
                    ' at the value used for the added strip (T0, D0 or Therr at lm).
                    If tabla(i, 0) <= lm Then
                        tabla(i, 27) = Ttrap(L0, k0, tabla(i, 0)) 'tramo 1, h<=hm
                    Else
                        tabla(i, 27) = T0 'tramo 1, h>=hm
                    End If
                ElseIf Tipocanal = 1 Then
                    If tabla(i, 0) <= lm Then
                        tabla(i, 27) = Tcirc(tabla(i, 0), D0)
                    Else
                        tabla(i, 27) = D0
                    End If
                ElseIf Tipocanal = 2 Then
                    If tabla(i, 0) <= lm Then
                        tabla(i, 27) = Therr(tabla(i, 0), D0)
                    Else
                        tabla(i, 27) = Therr(lm, D0)
                    End If
                End If

                If lm + ls1 > tabla(i, 0) And tabla(i, 0) > lm Then
                    tabla(i, 28) = Ttrap2(L1, k1, tabla(i, 0) - lm) 'tramo 2, h<=hs1
                ElseIf tabla(i, 0) >= lm + ls1 Then
                    tabla(i, 28) = T1 'tramo 2, h>=hs1
                End If

                If lm + ls2 > tabla(i, 0) And tabla(i, 0) > lm Then
                    tabla(i, 29) = Ttrap2(L2, k2, tabla(i, 0) - lm) 'tramo 3, h<=hs2
                ElseIf tabla(i, 0) >= lm + ls2 Then
                    tabla(i, 29) = T2 'tramo 3, h>=hs2
                End If

                'tramo 4, h>=hs1
                If tabla(i, 0) > lm + ls1 Then
                    tabla(i, 30) = Ttrap2(L3, k3, tabla(i, 0) - (lm + ls1))
                End If

                'tramo 5, h>=hs2
                If tabla(i, 0) > lm + ls2 Then
                    tabla(i, 31) = Ttrap2(L4, k4, tabla(i, 0) - (lm + ls2))
                End If

                'dpdygauckler strickler
                If Tipocanal = 0 Then
                    ' In the Tipocanal 0 branch dpdytrap depends only on k0, so it needs no depth
                    ' band; branches 1 and 2 evaluate their derivative at the depth, capped at lm.
                    tabla(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 13) / tabla(i, 7) ^ (1 / 6)) * (tabla(i, 27) - tabla(i, 7) * dpdytrap(k0))
                ElseIf Tipocanal = 1 Then
                    If tabla(i, 0) <= lm Then
                        tabla(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 13) / tabla(i, 7) ^ (1 / 6)) * (tabla(i, 27) - tabla(i, 7) * dpdycirc(tabla(i, 0), D0))
                    Else
                        tabla(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 13) / tabla(i, 7) ^ (1 / 6)) * (tabla(i, 27) - tabla(i, 7) * dpdycirc(lm, D0))
                    End If
                ElseIf Tipocanal = 2 Then
                    If tabla(i, 0) <= lm Then
                        tabla(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 13) / tabla(i, 7) ^ (1 / 6)) * (tabla(i, 27) - tabla(i, 7) * dpdyherr(tabla(i, 0), D0))
                    Else
                        tabla(i, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 13) / tabla(i, 7) ^ (1 / 6)) * (tabla(i, 27) - tabla(i, 7) * dpdyherr(lm, D0))
                    End If
                End If

                ' Derivative terms of side subsections are evaluated only while their area is
                ' positive, since a dry subsection's zero radius would otherwise be raised to 1/6
                ' and used as a divisor.
                If tabla(i, 2) > 0 Then
                    tabla(i, 33) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 14) / tabla(i, 8) ^ (1 / 6)) * (tabla(i, 28) - tabla(i, 8) * dpdytrap2(k1))
                Else
                    tabla(i, 33) = 0.0#
                End If

                If tabla(i, 3) > 0 Then
                    tabla(i, 34) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 15) / tabla(i, 9) ^ (1 / 6)) * (tabla(i, 29) - tabla(i, 9) * dpdytrap2(k2))
                Else
                    tabla(i, 34) = 0.0#
                End If


                If tabla(i, 4) > 0 Then
                    tabla(i, 35) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 16) / tabla(i, 10) ^ (1 / 6)) * (tabla(i, 30) - tabla(i, 10) * dpdytrap2(k3))
                Else
                    tabla(i, 35) = 0.0#
                End If

                If tabla(i, 5) > 0 Then
                    tabla(i, 36) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * tabla(i, 17) / tabla(i, 11) ^ (1 / 6)) * (tabla(i, 31) - tabla(i, 11) * dpdytrap2(k4))
                Else
                    tabla(i, 36) = 0.0#
                End If

                'Derivada de ZigmaA
                If Tipocanal = 0 Then
                    ZigmaA0 = alpha0 * (tabla(i, 18) / tabla(i, 1)) ^ 3 * (3 * tabla(i, 27) - 2 * tabla(i, 7) * dpdytrap(k0) - 3 * tabla(i, 32))
                ElseIf Tipocanal = 1 Then
                    If tabla(i, 0) <= lm Then
                        ZigmaA0 = alpha0 * (tabla(i, 18) / tabla(i, 1)) ^ 3 * (3 * tabla(i, 27) - 2 * tabla(i, 7) * dpdycirc(tabla(i, 0), D0) - 3 * tabla(i, 32))
                    Else
                        ZigmaA0 = alpha0 * (tabla(i, 18) / tabla(i, 1)) ^ 3 * (3 * tabla(i, 27) - 2 * tabla(i, 7) * dpdycirc(lm, D0) - 3 * tabla(i, 32))
                    End If
                ElseIf Tipocanal = 2 Then
                    If tabla(i, 0) <= lm Then
                        ZigmaA0 = alpha0 * (tabla(i, 18) / tabla(i, 1)) ^ 3 * (3 * tabla(i, 27) - 2 * tabla(i, 7) * dpdyherr(tabla(i, 0), D0) - 3 * tabla(i, 32))
                    Else
                        ZigmaA0 = alpha0 * (tabla(i, 18) / tabla(i, 1)) ^ 3 * (3 * tabla(i, 27) - 2 * tabla(i, 7) * dpdyherr(lm, D0) - 3 * tabla(i, 32))
                    End If
                End If

                If tabla(i, 2) > 0 Then
                    ZigmaA1 = alpha1 * (tabla(i, 19) / tabla(i, 2)) ^ 3 * (3 * tabla(i, 28) - 2 * tabla(i, 8) * dpdytrap2(k1) - 3 * tabla(i, 33))
                Else
                    ZigmaA1 = 0.0#
                End If

                If tabla(i, 3) > 0 Then
                    ZigmaA2 = alpha2 * (tabla(i, 20) / tabla(i, 3)) ^ 3 * (3 * tabla(i, 29) - 2 * tabla(i, 9) * dpdytrap2(k2) - 3 * tabla(i, 34))
                Else
                    ZigmaA2 = 0.0#
                End If

                If tabla(i, 4) > 0 Then
                    ZigmaA3 = alpha3 * (tabla(i, 21) / tabla(i, 4)) ^ 3 * (3 * tabla(i, 30) - 2 * tabla(i, 10) * dpdytrap2(k3) - 3 * tabla(i, 35))
                Else
                    ZigmaA3 = 0.0#
                End If

                If tabla(i, 5) > 0 Then
                    ZigmaA4 = alpha4 * (tabla(i, 22) / tabla(i, 5)) ^ 3 * (3 * tabla(i, 31) - 2 * tabla(i, 11) * dpdytrap2(k4) - 3 * tabla(i, 36))
                Else
                    ZigmaA4 = 0.0#
                End If

                tabla(i, 37) = ZigmaA0 + ZigmaA1 + ZigmaA2 + ZigmaA3 + ZigmaA4

                ' A second derivative sum follows that differs from the previous one in its 5
                ' coefficient on the top width and its first power of K/A; it is stored in column
                ' 38.
                If Tipocanal = 0 Then
                    ZigmaA0 = (tabla(i, 18) / tabla(i, 1)) * (5 * tabla(i, 27) - 2 * tabla(i, 7) * dpdytrap(k0) - 3 * tabla(i, 32))
                ElseIf Tipocanal = 1 Then
                    If tabla(i, 0) <= lm Then
                        ZigmaA0 = (tabla(i, 18) / tabla(i, 1)) * (5 * tabla(i, 27) - 2 * tabla(i, 7) * dpdycirc(tabla(i, 0), D0) - 3 * tabla(i, 32))
                    Else
                        ZigmaA0 = (tabla(i, 18) / tabla(i, 1)) * (5 * tabla(i, 27) - 2 * tabla(i, 7) * dpdycirc(lm, D0) - 3 * tabla(i, 32))
                    End If
                ElseIf Tipocanal = 2 Then
                    If tabla(i, 0) <= lm Then
                        ZigmaA0 = (tabla(i, 18) / tabla(i, 1)) * (5 * tabla(i, 27) - 2 * tabla(i, 7) * dpdyherr(tabla(i, 0), D0) - 3 * tabla(i, 32))
                    Else
                        ZigmaA0 = (tabla(i, 18) / tabla(i, 1)) * (5 * tabla(i, 27) - 2 * tabla(i, 7) * dpdyherr(lm, D0) - 3 * tabla(i, 32))
                    End If
                End If

                If tabla(i, 2) > 0 Then
                    ZigmaA1 = (tabla(i, 19) / tabla(i, 2)) * (5 * tabla(i, 28) - 2 * tabla(i, 8) * dpdytrap2(k1) - 3 * tabla(i, 33))
                Else
                    ZigmaA1 = 0.0#
                End If

                If tabla(i, 3) > 0 Then
                    ZigmaA2 = (tabla(i, 20) / tabla(i, 3)) * (5 * tabla(i, 29) - 2 * tabla(i, 9) * dpdytrap2(k2) - 3 * tabla(i, 34))
                Else
                    ZigmaA2 = 0.0#
                End If

                If tabla(i, 4) > 0 Then
                    ZigmaA3 = (tabla(i, 21) / tabla(i, 4)) * (5 * tabla(i, 30) - 2 * tabla(i, 10) * dpdytrap2(k3) - 3 * tabla(i, 35))
                Else
                    ZigmaA3 = 0.0#
                End If

                If tabla(i, 5) > 0 Then
                    ZigmaA4 = (tabla(i, 22) / tabla(i, 5)) * (5 * tabla(i, 31) - 2 * tabla(i, 11) * dpdytrap2(k4) - 3 * tabla(i, 36))
                Else
                    ZigmaA4 = 0.0#
                End If

                tabla(i, 38) = ZigmaA0 + ZigmaA1 + ZigmaA2 + ZigmaA3 + ZigmaA4

                'Ecuación pag. 6-20
                If tabla(i, 0) < lm + ls1 + ls3 Then
                    ' The compound Froude number uses Q^2 over 19.62 (2*9.81) times total
                    ' conveyance cubed, multiplied by column 24 times column 38 over total K,
                    ' minus column 37. Yc is advanced to the trial depth here, which is what moves
                    ' the next trial 0.00001 higher.
                    Froude = Math.Sqrt((Q ^ 2 / (19.62 * tabla(i, 23) ^ 3)) * (tabla(i, 24) * tabla(i, 38) / tabla(i, 23) - tabla(i, 37)))
                    Yc = tabla(i, 0)
                    ' A sign change of Froude - 1 between consecutive trials means the root lies
                    ' between them, so the search stops with Yc at most one step past it.
                    If (Froude - 1.0#) * FroudeAnterior < 0.0# Then Exit Do
                    FroudeAnterior = Froude - 1.0#
                Else
                    ' At or above lm+ls1+ls3 the search stops by forcing Froude to 1, and Yc is
                    ' clamped to that depth; the row has no root and stores nothing.
                    Froude = 1.0#
                    ' Clamping Yc to the limit also makes the outer While condition fail, so no
                    ' further rows are searched.
                    Yc = lm + ls1 + ls3
                End If

            Loop
            'GuardaResultados
            If Yc >= lm + ls1 + ls3 Then
                ' The row reached the top without a root, so its depth stays 0.
            ElseIf i = 1 Then
                ' Row i fills slot yci, so slots stay in the order the roots were found, from the
                ' lowest depth upward.
                yc1 = Yc
            ElseIf i = 2 Then
                yc2 = Yc
            ElseIf i = 3 Then
                yc3 = Yc
            ElseIf i = 4 Then
                yc4 = Yc
            ElseIf i = 5 Then
                yc5 = Yc
            ElseIf i = 6 Then
                yc6 = Yc
            ElseIf i = 7 Then
                yc7 = Yc
            End If
            ' Jumping 0.01 m past the root keeps the next search from finding the same crossing
            ' again.
            Yc = Yc + 0.01
        Loop

        'Presentacion de tirantes críticos
        txtyc1.Text = Format(yc1, "0.0000")
        txtyc2.Text = Format(yc2, "0.0000")
        txtyc3.Text = Format(yc3, "0.0000")
        txtyc4.Text = Format(yc4, "0.0000")
        txtyc5.Text = Format(yc5, "0.0000")
        txtyc6.Text = Format(yc6, "0.0000")
        txtyc7.Text = Format(yc7, "0.0000")
        ' Iteraciones accumulates trial depths across all rows, so the number shown is the total
        ' work of the whole search, not of one root.
        txtIteraciones.Text = Iteraciones


    End Sub
End Class
