''' <summary>
''' Builds a table, one row per water depth, for a channel made of a main section plus four further
''' subsections, and derives from it a per-depth criterion, its maximum (Cmax) and a ratio Ka.
''' Form9_Load puts default C and alphaN values in their boxes according to Tipocanal.
''' bsimular2_Click reads the boxes and fills the local array Seccion1 one column at a time. Each
''' column block reads only columns filled before it, so the blocks must keep their order. The
''' finished array is copied into Table1 and into the arrays Y and Cgrafica. Tipocanal, the geometry
''' (lm, ls1–ls3, L0–L4, k0–k4, T0–T2, D0), the roughness inputs, beta0–beta4 and desbordamiento1/2
''' are not declared in this class, and neither are the shape functions it calls; the remaining
''' buttons only open other forms.
''' </summary>
Public Class Form9
    ''' <summary>
    ''' Fills C and alphaN for the shape in Tipocanal: 0 and 1 each get their own pair, and every
    ''' other value, 2 included, takes the last pair. The Double values are turned into text with
    ''' the current culture, the same culture bsimular2_Click uses to read them back, so the round
    ''' trip keeps the value.
    ''' </summary>
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' Redoes the whole calculation on each click. Rows 1..Divisiones of Seccion1 hold one depth
    ''' each, and columns 0..45 follow the header order set below. Row 0 is allocated but never
    ''' filled or shown. A subsection cell that a depth does not reach is never written, so it keeps
    ''' the array default 0, and later blocks rely on those zeros to drop that subsection.
    ''' </summary>
    Private Sub bsimular2_Click(sender As Object, e As EventArgs) Handles bsimular2.Click
        ' Each field is converted from its text using the current culture. An empty or
        ' non-numeric flow reads as 0, which the check at the end reports; any other value that
        ' cannot be converted fails here, before the table is cleared.
        Double.TryParse(txtQ.Text, Q)
        ' C, alphaN and Divisiones go through implicit conversion from text. If Divisiones is 0,
        ' every loop below is empty and the grid ends with no rows.
        C = txtC.Text
        alphaN = txtalphaN.Text
        Divisiones = txtDivisiones.Text
        ' Only Ka and Cmax are reset here. Am1, Am2, Am3 and FactorAm3AT0 are not declared in this
        ' method, so they keep values from an earlier click until a row overwrites them.
        Ka = 0
        Cmax = 0
        ' VB array bounds are inclusive, so this gives Divisiones + 1 rows and 46 columns (0..45),
        ' which matches ColumnCount.
        Dim Seccion1(Divisiones, 45) As Double
        Table1.ColumnCount = 46
        ' Old rows are removed before any calculation, and new rows are added only at the end. An
        ' exception thrown in between therefore leaves the grid empty.
        Table1.Rows.Clear()
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                       Nombre Columnas
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(0).HeaderText = "y (m)"
        ' Depths are evenly spaced from (lm + ls1 + ls3)/Divisiones up to the full height, with no
        ' zero-depth row. Example: lm = 0.9, ls1 = 0.5, ls3 = 0.6 and Divisiones = 10 give 0.2,
        ' 0.4, …, 2.0.
        For a As Integer = 1 To Divisiones
            Seccion1(a, 0) = (a * (1 / Divisiones) * (lm + ls1 + ls3))
        Next
        ' An interior depth is moved onto lm, lm + ls1 or lm + ls2 when its two neighbours
        ' straddle that level. The exact comparisons further down, such as the Am1 lookup, need
        ' such a row. With the depths above and lm = 0.9: at a = 4 the neighbours are 0.6 < 0.9 <
        ' 1.0, so row 4 becomes 0.9; at a = 5 the lower neighbour is now 0.9, which is not below
        ' 0.9, so row 5 stays 1.0. The first and last rows are never moved.
        For a As Integer = 2 To Divisiones - 1
            If Seccion1(a - 1, 0) < lm And Seccion1(a + 1, 0) > lm Then
                Seccion1(a, 0) = lm
            End If
            If Seccion1(a - 1, 0) < ls1 + lm And Seccion1(a + 1, 0) > ls1 + lm Then
                Seccion1(a, 0) = ls1 + lm
            End If
            If Seccion1(a - 1, 0) < ls2 + lm And Seccion1(a + 1, 0) > ls2 + lm Then
                Seccion1(a, 0) = ls2 + lm
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                             Areas
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(1).HeaderText = "Area0 (m2)"
        ' Main-section area. Up to lm it is the shape's own area at depth y. Above lm it is the
        ' area at lm plus a rectangle: T0, D0 or Therr(lm, D0) times the depth over lm. A
        ' Tipocanal outside 0–2 leaves column 1 at 0.
        If Tipocanal = 0 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 1) = Atrap(L0, k0, Seccion1(a, 0))
                Else
                    Seccion1(a, 1) = Atrap(L0, k0, lm) + T0 * (Seccion1(a, 0) - lm)
                End If
            Next
        ElseIf Tipocanal = 1 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 1) = Acirc(Seccion1(a, 0), D0)
                Else
                    Seccion1(a, 1) = Acirc(lm, D0) + D0 * (Seccion1(a, 0) - lm)
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 1) = Aherr(Seccion1(a, 0), D0)
                Else
                    Seccion1(a, 1) = Aherr(lm, D0) + Therr(lm, D0) * (Seccion1(a, 0) - lm)
                End If
            Next
        End If
        Table1.Columns(2).HeaderText = "Area1 (m2)"
        ' Subsection 1 fills only above lm. Between lm and lm + ls1 its area is Atrap2 at the
        ' depth measured from lm. From lm + ls1 up, it is the area at ls1 plus T1 times the depth
        ' over lm + ls1. Example with lm = 0.9, ls1 = 0.5: y = 1.2 gives Atrap2(L1, k1, 0.3), and
        ' y = 2.0 gives Atrap2(L1, k1, 0.5) + T1·0.6.
        For a As Integer = 1 To Divisiones 'Taludes
            If lm + ls1 > Seccion1(a, 0) And Seccion1(a, 0) > lm Then
                Seccion1(a, 2) = Atrap2(L1, k1, Seccion1(a, 0) - lm)
            ElseIf Seccion1(a, 0) >= lm + ls1 Then
                Seccion1(a, 2) = Atrap2(L1, k1, ls1) + T1 * (Seccion1(a, 0) - (lm + ls1))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(3).HeaderText = "Area2 (m2)"
        ' Subsection 2 follows the same rule, bounded by ls2 and widened by T2 above lm + ls2.
        For a As Integer = 1 To Divisiones 'Taludes
            If lm + ls2 > Seccion1(a, 0) And Seccion1(a, 0) > lm Then
                Seccion1(a, 3) = Atrap2(L2, k2, Seccion1(a, 0) - lm)
            ElseIf Seccion1(a, 0) >= lm + ls2 Then
                Seccion1(a, 3) = Atrap2(L2, k2, ls2) + T2 * (Seccion1(a, 0) - (lm + ls2))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(4).HeaderText = "Area3 (m2)"
        ' Subsections 3 and 4 start only above lm + ls1 and lm + ls2 respectively. Atrap2 is
        ' applied to the depth above that level, with no widening term.
        For a As Integer = 1 To Divisiones 'Planicie
            If Seccion1(a, 0) > lm + ls1 Then
                Seccion1(a, 4) = Atrap2(L3, k3, Seccion1(a, 0) - (lm + ls1))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(5).HeaderText = "Area4 (m2)"
        For a As Integer = 1 To Divisiones 'Planicie
            If Seccion1(a, 0) > lm + ls2 Then
                Seccion1(a, 5) = Atrap2(L4, k4, Seccion1(a, 0) - (lm + ls2))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(6).HeaderText = "ÁreaTotal (m2)"
        ' The total area is the plain sum of the five areas; subsections a depth has not reached
        ' add their 0.
        For a As Integer = 1 To Divisiones
            Seccion1(a, 6) = Seccion1(a, 1) + Seccion1(a, 2) + Seccion1(a, 3) + Seccion1(a, 4) + Seccion1(a, 5)
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                           RADIOS HIDRAULICOS
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Rh0
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(7).HeaderText = "Rh0 (m)"
        ' Rh0 switches at < lm, while the area switched at <= lm. Below lm it is the shape's own
        ' hydraulic radius. From lm up it is column 1 divided by the wetted perimeter at lm, so
        ' the perimeter stops growing and Rh0 rises with the added area.
        If Tipocanal = 0 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) < lm Then
                    Seccion1(a, 7) = Rhtrap(L0, k0, Seccion1(a, 0))
                Else
                    Seccion1(a, 7) = Seccion1(a, 1) / Ptrap(L0, k0, lm)
                End If
            Next
        ElseIf Tipocanal = 1 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) < lm Then
                    Seccion1(a, 7) = Rhcirc(Seccion1(a, 0), D0)
                Else
                    Seccion1(a, 7) = Seccion1(a, 1) / Pcirc(lm, D0)
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) < lm Then
                    Seccion1(a, 7) = Rhherr(Seccion1(a, 0), D0)
                Else
                    Seccion1(a, 7) = Seccion1(a, 1) / Pherr(lm, D0)
                End If
            Next
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Rh1
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(8).HeaderText = "Rh1 (m)"
        ' Rh1 uses the same bands as Area1. Inside the band it is Rhtrap2 of the depth over lm;
        ' above the band it is Area1 over the perimeter at ls1. At or below lm it stays 0.
        For a As Integer = 1 To Divisiones
            If lm + ls1 > Seccion1(a, 0) And Seccion1(a, 0) > lm Then
                Seccion1(a, 8) = Rhtrap2(L1, k1, Seccion1(a, 0) - lm)
            ElseIf Seccion1(a, 0) >= lm + ls1 Then
                Seccion1(a, 8) = Seccion1(a, 2) / Ptrap2(L1, k1, ls1)
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Rh2
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(9).HeaderText = "Rh2 (m)"
        ' Rh2 mirrors Rh1 with ls2, L2, k2 and Area2.
        For a As Integer = 1 To Divisiones
            If lm + ls2 > Seccion1(a, 0) And Seccion1(a, 0) > lm Then
                Seccion1(a, 9) = Rhtrap2(L2, k2, Seccion1(a, 0) - lm)
            ElseIf Seccion1(a, 0) >= lm + ls2 Then
                Seccion1(a, 9) = Seccion1(a, 3) / Ptrap2(L2, k2, ls2)
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Rh3
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(10).HeaderText = "Rh3 (m)"
        ' Rh3 and Rh4 stay 0 until their level is passed, then use Rhtrap2 of the depth above it.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 0) > lm + ls1 Then
                Seccion1(a, 10) = Rhtrap2(L3, k3, Seccion1(a, 0) - (lm + ls1))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Rh4
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(11).HeaderText = "Rh4 (m)"
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 0) > lm + ls2 Then
                Seccion1(a, 11) = Rhtrap2(L4, k4, Seccion1(a, 0) - (lm + ls2))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' RhTotal
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(12).HeaderText = "RhTotal (m)"

        ' Rebuilds the total perimeter as the sum of A_i/Rh_i and divides the total area by it.
        ' The 0.00001 keeps subsections 1–4 finite when their area and Rh are both 0 (0/0.00001 =
        ' 0); column 7 is used as it is. Example: A0 = 2, Rh0 = 0.5 and all others 0 give 2/4 =
        ' 0.5.
        For a As Integer = 1 To Divisiones
            Seccion1(a, 12) = Seccion1(a, 6) / (Seccion1(a, 1) / Seccion1(a, 7) + Seccion1(a, 2) / (Seccion1(a, 8) + 0.00001) + Seccion1(a, 3) / (Seccion1(a, 9) + 0.00001) + Seccion1(a, 4) / (Seccion1(a, 10) + 0.00001) + Seccion1(a, 5) / (Seccion1(a, 11) + 0.00001))
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                           coeficiente de rugosidad de manning
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' n0
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(13).HeaderText = "n0"
        ' Roughness per subsection. A positive fixed n is used first. Otherwise a positive ks
        ' makes ni compute n from that subsection's Rh, alphaN and C. With neither, n is 0, which
        ' the K blocks read as a subsection with no conveyance.
        For a As Integer = 1 To Divisiones
            If n0 > 0 Then
                Seccion1(a, 13) = n0
            ElseIf ks0 > 0 Then
                Seccion1(a, 13) = ni(Seccion1(a, 7), alphaN, C, ks0)
            Else
                Seccion1(a, 13) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' n1
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(14).HeaderText = "n1"
        ' n1 to n4 are chosen the same way, each from its own n and ks and its own Rh column.
        For a As Integer = 1 To Divisiones
            If n1 > 0 Then
                Seccion1(a, 14) = n1
            ElseIf ks1 > 0 Then
                Seccion1(a, 14) = ni(Seccion1(a, 8), alphaN, C, ks1)
            Else
                Seccion1(a, 14) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' n2
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(15).HeaderText = "n2"
        For a As Integer = 1 To Divisiones
            If n2 > 0 Then
                Seccion1(a, 15) = n2
            ElseIf ks2 > 0 Then
                Seccion1(a, 15) = ni(Seccion1(a, 9), alphaN, C, ks2)
            Else
                Seccion1(a, 15) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' n3
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(16).HeaderText = "n3"
        For a As Integer = 1 To Divisiones
            If n3 > 0 Then
                Seccion1(a, 16) = n3
            ElseIf ks3 > 0 Then
                Seccion1(a, 16) = ni(Seccion1(a, 10), alphaN, C, ks3)
            Else
                Seccion1(a, 16) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' n4
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(17).HeaderText = "n4"
        For a As Integer = 1 To Divisiones
            If n4 > 0 Then
                Seccion1(a, 17) = n4
            ElseIf ks4 > 0 Then
                Seccion1(a, 17) = ni(Seccion1(a, 11), alphaN, C, ks4)
            Else
                Seccion1(a, 17) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                           Coeficiente K
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' K0
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(18).HeaderText = "K0"
        ' Manning conveyance K = Rh^(2/3)·A/n; n = 0 gives K = 0 instead of a division. Example:
        ' Rh = 0.5, A = 2, n = 0.025 give 0.630·2/0.025 ≈ 50.4.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 13) > 0 Then
                Seccion1(a, 18) = (Seccion1(a, 7)) ^ (2 / 3) * Seccion1(a, 1) / Seccion1(a, 13)
            Else
                Seccion1(a, 18) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' K1
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(19).HeaderText = "K1"
        ' K1 to K4 follow the same rule. A subsection that has not been reached has A = 0 and
        ' therefore K = 0 whatever its n.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 14) > 0 Then
                Seccion1(a, 19) = (Seccion1(a, 8)) ^ (2 / 3) * Seccion1(a, 2) / Seccion1(a, 14)
            Else
                Seccion1(a, 19) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' K2
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(20).HeaderText = "K2"
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 15) > 0 Then
                Seccion1(a, 20) = (Seccion1(a, 9)) ^ (2 / 3) * Seccion1(a, 3) / Seccion1(a, 15)
            Else
                Seccion1(a, 20) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' K3
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(21).HeaderText = "K3"
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 16) > 0 Then
                Seccion1(a, 21) = (Seccion1(a, 10)) ^ (2 / 3) * Seccion1(a, 4) / Seccion1(a, 16)
            Else
                Seccion1(a, 21) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' K4
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(22).HeaderText = "K4"
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 17) > 0 Then
                Seccion1(a, 22) = (Seccion1(a, 11)) ^ (2 / 3) * Seccion1(a, 5) / Seccion1(a, 17)
            Else
                Seccion1(a, 22) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' ∑ K
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(23).HeaderText = "∑ K"
        ' ∑K is the conveyance of the whole section and the denominator of every share computed in
        ' columns 40–45.
        For a As Integer = 1 To Divisiones
            Seccion1(a, 23) = Seccion1(a, 18) + Seccion1(a, 19) + Seccion1(a, 20) + Seccion1(a, 21) + Seccion1(a, 22)
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                           ANCHO No. T0, T1, T2, T3, T4 .........Tn
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(24).HeaderText = "T0 (m)"
        ' Main-section top width. Up to lm it is the shape's top width at y; above lm it is the
        ' fixed width (T0, D0 or Therr(lm, D0)), the same one used for the rectangle in Area0.
        If Tipocanal = 0 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 24) = Ttrap(L0, k0, Seccion1(a, 0))
                Else
                    Seccion1(a, 24) = T0
                End If
            Next
        ElseIf Tipocanal = 1 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 24) = Tcirc(Seccion1(a, 0), D0)
                Else
                    Seccion1(a, 24) = D0
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 24) = Therr(Seccion1(a, 0), D0)
                Else
                    Seccion1(a, 24) = Therr(lm, D0)
                End If
            Next
        End If
        Table1.Columns(25).HeaderText = "T1 (m)"
        ' T1 and T2 follow their area bands: Ttrap2 inside the band and the fixed T1 or T2 above
        ' it. Below lm they stay 0.
        For a As Integer = 1 To Divisiones 'Taludes
            If lm + ls1 > Seccion1(a, 0) And Seccion1(a, 0) > lm Then
                Seccion1(a, 25) = Ttrap2(L1, k1, Seccion1(a, 0) - lm)
            ElseIf Seccion1(a, 0) >= lm + ls1 Then
                Seccion1(a, 25) = T1
            End If
        Next
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(26).HeaderText = "T2 (m)"
        For a As Integer = 1 To Divisiones 'Taludes
            If lm + ls2 > Seccion1(a, 0) And Seccion1(a, 0) > lm Then
                Seccion1(a, 26) = Ttrap2(L2, k2, Seccion1(a, 0) - lm)
            ElseIf Seccion1(a, 0) >= lm + ls2 Then
                Seccion1(a, 26) = T2
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(27).HeaderText = "T3 (m)"
        ' T3 and T4 grow with the depth above their levels, matching Area3 and Area4.
        For a As Integer = 1 To Divisiones 'Taludes
            If Seccion1(a, 0) > lm + ls1 Then
                Seccion1(a, 27) = Ttrap2(L3, k3, Seccion1(a, 0) - (lm + ls1))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(28).HeaderText = "T4 (m)"
        For a As Integer = 1 To Divisiones 'Taludes
            If Seccion1(a, 0) > lm + ls2 Then
                Seccion1(a, 28) = Ttrap2(L4, k4, Seccion1(a, 0) - (lm + ls2))
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                       dn/dy
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(29).HeaderText = ("A0/n0 dn0/dy")
        ' Column 29 holds (A0/n0)·dn0/dy. It is a bracket that depends on alphaN and n0/Rh0^(1/6),
        ' times T0 − Rh0·dP/dy. For Tipocanal 0, dpdytrap takes only k0, so it is not split at lm.
        ' The other shapes take dP/dy at the row's depth below lm and at lm above it.
        If Tipocanal = 0 Then
            For a As Integer = 1 To Divisiones
                Seccion1(a, 29) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 13) / (Seccion1(a, 7)) ^ (1 / 6)) * (Seccion1(a, 24) - Seccion1(a, 7) * dpdytrap(k0))
            Next
        ElseIf Tipocanal = 1 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 29) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 13) / (Seccion1(a, 7)) ^ (1 / 6)) * (Seccion1(a, 24) - Seccion1(a, 7) * dpdycirc(Seccion1(a, 0), D0))
                Else
                    Seccion1(a, 29) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 13) / (Seccion1(a, 7)) ^ (1 / 6)) * (Seccion1(a, 24) - Seccion1(a, 7) * dpdycirc(lm, D0))
                End If
            Next
        ElseIf Tipocanal = 2 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 29) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 13) / (Seccion1(a, 7)) ^ (1 / 6)) * (Seccion1(a, 24) - Seccion1(a, 7) * dpdyherr(Seccion1(a, 0), D0))
                Else
                    Seccion1(a, 29) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 13) / (Seccion1(a, 7)) ^ (1 / 6)) * (Seccion1(a, 24) - Seccion1(a, 7) * dpdyherr(lm, D0))
                End If
            Next
        End If
        Table1.Columns(30).HeaderText = ("A1/n1 dn1/dy")
        ' Subsections 1–4 use dpdytrap2 with their own k. Each is computed only where that
        ' subsection has area; elsewhere the value is 0, which also keeps a zero Rh out of the
        ' Rh^(1/6) divisor.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 2) > 0 Then
                Seccion1(a, 30) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 14) / (Seccion1(a, 8)) ^ (1 / 6)) * (Seccion1(a, 25) - Seccion1(a, 8) * dpdytrap2(k1))
            Else
                Seccion1(a, 30) = 0
            End If
        Next
        Table1.Columns(31).HeaderText = ("A2/n2 dn2/dy")
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 3) > 0 Then
                Seccion1(a, 31) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 15) / (Seccion1(a, 9)) ^ (1 / 6)) * (Seccion1(a, 26) - Seccion1(a, 9) * dpdytrap2(k2))
            Else
                Seccion1(a, 31) = 0
            End If
        Next
        Table1.Columns(32).HeaderText = ("A3/n3 dn3/dy")
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 4) > 0 Then
                Seccion1(a, 32) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 16) / (Seccion1(a, 10)) ^ (1 / 6)) * (Seccion1(a, 27) - Seccion1(a, 10) * dpdytrap2(k3))
            Else
                Seccion1(a, 32) = 0
            End If
        Next
        Table1.Columns(33).HeaderText = ("A4/n4 dn4/dy")
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 5) > 0 Then
                Seccion1(a, 33) = (1 / 6 - 0.434294 * alphaN * Math.Sqrt(78.48) * Seccion1(a, 17) / (Seccion1(a, 11)) ^ (1 / 6)) * (Seccion1(a, 28) - Seccion1(a, 11) * dpdytrap2(k4))
            Else
                Seccion1(a, 33) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                                  Derivada de K
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                                  dK0/dy
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(34).HeaderText = "dK0/dy"
        ' dK/dy follows from differentiating K = A·Rh^(2/3)/n with Rh = A/P and dA/dy = T, which
        ' gives (1/3)(K/A)(5T − 2·Rh·dP/dy − 3·column 29). It needs columns 1, 7, 18, 24 and 29
        ' already filled, and the same dP/dy choice at lm as column 29.
        If Tipocanal = 0 Then
            For a As Integer = 1 To Divisiones
                Seccion1(a, 34) = (1 / 3) * (Seccion1(a, 18) / Seccion1(a, 1)) * (5 * Seccion1(a, 24) - 2 * Seccion1(a, 7) * dpdytrap(k0) - 3 * Seccion1(a, 29))
            Next
        ElseIf Tipocanal = 1 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 34) = (1 / 3) * (Seccion1(a, 18) / Seccion1(a, 1)) * (5 * Seccion1(a, 24) - 2 * Seccion1(a, 7) * dpdycirc(Seccion1(a, 0), D0) - 3 * Seccion1(a, 29))
                Else
                    Seccion1(a, 34) = (1 / 3) * (Seccion1(a, 18) / Seccion1(a, 1)) * (5 * Seccion1(a, 24) - 2 * Seccion1(a, 7) * dpdycirc(lm, D0) - 3 * Seccion1(a, 29))

                End If
            Next
        ElseIf Tipocanal = 2 Then
            For a As Integer = 1 To Divisiones
                If Seccion1(a, 0) <= lm Then
                    Seccion1(a, 34) = (1 / 3) * (Seccion1(a, 18) / Seccion1(a, 1)) * (5 * Seccion1(a, 24) - 2 * Seccion1(a, 7) * dpdyherr(Seccion1(a, 0), D0) - 3 * Seccion1(a, 29))
                Else
                    Seccion1(a, 34) = (1 / 3) * (Seccion1(a, 18) / Seccion1(a, 1)) * (5 * Seccion1(a, 24) - 2 * Seccion1(a, 7) * dpdyherr(lm, D0) - 3 * Seccion1(a, 29))
                End If
            Next
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                                  dK1/dy
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(35).HeaderText = "dK1/dy"
        ' Subsection 1 uses the same formula, guarded by A1 > 0 because of the K/A factor. An
        ' empty subsection gives 0.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 2) > 0 Then
                Seccion1(a, 35) = (1 / 3) * (Seccion1(a, 19) / Seccion1(a, 2)) * (5 * Seccion1(a, 25) - 2 * Seccion1(a, 8) * dpdytrap2(k1) - 3 * Seccion1(a, 30))
            Else
                Seccion1(a, 35) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                                  dK2/dy
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(36).HeaderText = "dK2/dy"
        ' Same as dK1/dy for subsection 2, guarded by A2 > 0.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 3) > 0 Then
                Seccion1(a, 36) = (1 / 3) * (Seccion1(a, 20) / Seccion1(a, 3)) * (5 * Seccion1(a, 26) - 2 * Seccion1(a, 9) * dpdytrap2(k2) - 3 * Seccion1(a, 31))
            Else
                Seccion1(a, 36) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                                  dK3/dy
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(37).HeaderText = "dK3/dy"
        ' Same for subsection 3, guarded by A3 > 0.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 4) > 0 Then
                Seccion1(a, 37) = (1 / 3) * (Seccion1(a, 21) / Seccion1(a, 4)) * (5 * Seccion1(a, 27) - 2 * Seccion1(a, 10) * dpdytrap2(k3) - 3 * Seccion1(a, 32))
            Else
                Seccion1(a, 37) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                                  dK4/dy
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(38).HeaderText = "dK4/dy"
        ' Same for subsection 4, guarded by A4 > 0.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 5) > 0 Then
                Seccion1(a, 38) = (1 / 3) * (Seccion1(a, 22) / Seccion1(a, 5)) * (5 * Seccion1(a, 28) - 2 * Seccion1(a, 11) * dpdytrap2(k4) - 3 * Seccion1(a, 33))
            Else
                Seccion1(a, 38) = 0
            End If
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                                 d∑K/dy
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(39).HeaderText = "d∑K/dy"
        ' The derivative of ∑K is the sum of the five dK/dy columns, and it feeds each share
        ' derivative below.
        For a As Integer = 1 To Divisiones
            Seccion1(a, 39) = Seccion1(a, 34) + Seccion1(a, 35) + Seccion1(a, 36) + Seccion1(a, 37) + Seccion1(a, 38)
        Next
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                    Coeficiente de Coriolis
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                       d/dy(K0/∑K)
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(40).HeaderText = "d/dy(K0/∑K)"
        ' Quotient rule: d(K0/∑K)/dy = K0'/∑K − K0·∑K'/∑K². If ∑K is 0, for example when every n
        ' is 0, Double division yields NaN or infinity here instead of throwing, and that value
        ' flows into column 45.
        For a As Integer = 1 To Divisiones
            Seccion1(a, 40) = Seccion1(a, 34) / Seccion1(a, 23) - Seccion1(a, 18) * Seccion1(a, 39) / (Seccion1(a, 23)) ^ 2
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                       d/dy(K1/∑K)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(41).HeaderText = "d/dy(K1/∑K)"
        ' The same derivative for each remaining share. Because the five shares add up to 1,
        ' columns 40–44 add up to zero, apart from rounding.
        For a As Integer = 1 To Divisiones
            Seccion1(a, 41) = Seccion1(a, 35) / Seccion1(a, 23) - Seccion1(a, 19) * Seccion1(a, 39) / (Seccion1(a, 23)) ^ 2
        Next
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                       d/dy(K2/∑K)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(42).HeaderText = "d/dy(K2/∑K)"
        For a As Integer = 1 To Divisiones
            Seccion1(a, 42) = Seccion1(a, 36) / Seccion1(a, 23) - Seccion1(a, 20) * Seccion1(a, 39) / (Seccion1(a, 23)) ^ 2
        Next
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                       d/dy(K3/∑K)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(43).HeaderText = "d/dy(K3/∑K)"
        For a As Integer = 1 To Divisiones
            Seccion1(a, 43) = Seccion1(a, 37) / Seccion1(a, 23) - Seccion1(a, 21) * Seccion1(a, 39) / (Seccion1(a, 23)) ^ 2
        Next
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                       d/dy(K4/∑K)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(44).HeaderText = "d/dy(K4/∑K)"
        For a As Integer = 1 To Divisiones
            Seccion1(a, 44) = Seccion1(a, 38) / Seccion1(a, 23) - Seccion1(a, 22) * Seccion1(a, 39) / (Seccion1(a, 23)) ^ 2
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''
        For a As Integer = 1 To Divisiones
            ' Finds total areas at the reference levels by exact equality with the (possibly
            ' moved) depths. Am1 comes from lm. When ls1 ≠ ls2, Am2 comes from desbordamiento1 and
            ' Am3 from desbordamiento2. When ls1 = ls2, Am2 comes from lm + ls1, but only if ls3 ≠
            ' 0. A level that no row equals exactly leaves its variable unchanged.
            If Seccion1(a, 0) = lm Then
                Am1 = Seccion1(a, 6)
            End If
            If ls1 <> ls2 Then
                If Seccion1(a, 0) = desbordamiento1 Then
                    Am2 = Seccion1(a, 6)
                ElseIf Seccion1(a, 0) = desbordamiento2 Then
                    Am3 = Seccion1(a, 6)
                End If
            ElseIf Seccion1(a, 0) = lm + ls1 And ls3 <> 0 Then
                Am2 = Seccion1(a, 6)
            End If
        Next
        ' Ka = 9.81·Am1³/(Q²·T0). Example: Am1 = 2, Q = 1, T0 = 4 give 9.81·8/4 = 19.62, shown as
        ' 19.6200. With Q = 0 this runs before the message at the end and yields infinity or NaN.
        Ka = 9.81 * (Am1 ^ 3) / (Q ^ 2 * T0)
        txtKa.Text = Format(Ka, "0.0000")
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                            Criterio
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Table1.Columns(45).HeaderText = "C"
        ' Each row takes a reference area by depth band. When ls1 ≠ ls2: Am1 up to
        ' desbordamiento1, Am2 up to desbordamiento2, Am3 beyond. When ls1 = ls2: Am1 up to lm +
        ' ls1, and Am2 above it, where the width adds the Ttrap2 top widths of subsections 1 and 2
        ' at full depth. The cubed area is divided by this row's total area times that width.
        For a As Integer = 1 To Divisiones
            If ls1 <> ls2 Then
                If Seccion1(a, 0) <= desbordamiento1 Then

                    FactorAm3AT0 = Am1 ^ 3 / (Seccion1(a, 6) * T0)
                ElseIf Seccion1(a, 0) > desbordamiento1 And Seccion1(a, 0) <= desbordamiento2 Then
                    FactorAm3AT0 = (Am2 ^ 3) / (Seccion1(a, 6) * T0)
                ElseIf Seccion1(a, 0) > desbordamiento2 Then
                    FactorAm3AT0 = (Am3 ^ 3) / (Seccion1(a, 6) * T0)
                End If
            Else
                If Seccion1(a, 0) <= (lm + ls1) Then
                    FactorAm3AT0 = Am1 ^ 3 / (Seccion1(a, 6) * T0)
                ElseIf Seccion1(a, 0) > (lm + ls1) Then
                    FactorAm3AT0 = (Am2 ^ 3) / (Seccion1(a, 6) * (T0 + Ttrap2(L1, k1, ls1) + Ttrap2(L2, k2, ls2)))
                End If
            End If
            ' Depths below lm get 0. From lm up, the value is the factor times the sum of
            ' βi·(Ki/(∑K·Ai))²·Ti, minus 2 times the sum of βi·Ki/(∑K·Ai)·d/dy(Ki/∑K). Squaring
            ' βi^0.5 gives back βi, but a negative βi gives NaN from the root. The 0.00001 turns
            ' an empty subsection's 0/0 into 0.
            If Seccion1(a, 0) < lm Then
                Seccion1(a, 45) = 0
            Else
                Seccion1(a, 45) = FactorAm3AT0 * (((Seccion1(a, 18) * beta0 ^ 0.5) / (Seccion1(a, 23) * Seccion1(a, 1) + 0.00001)) ^ 2 * Seccion1(a, 24) + ((Seccion1(a, 19) * beta1 ^ 0.5) / (Seccion1(a, 23) * Seccion1(a, 2) + 0.00001)) ^ 2 * Seccion1(a, 25) + ((Seccion1(a, 20) * beta2 ^ 0.5) / (Seccion1(a, 23) * Seccion1(a, 3) + 0.00001)) ^ 2 * Seccion1(a, 26) + ((Seccion1(a, 21) * beta3 ^ 0.5) / (Seccion1(a, 23) * Seccion1(a, 4) + 0.00001)) ^ 2 * Seccion1(a, 27) + ((Seccion1(a, 22) * beta4 ^ 0.5) / (Seccion1(a, 23) * Seccion1(a, 5) + 0.00001)) ^ 2 * Seccion1(a, 28) - 2 * (Seccion1(a, 18) * beta0 / (Seccion1(a, 23) * Seccion1(a, 1) + 0.00001) * Seccion1(a, 40) + Seccion1(a, 19) * beta1 / (Seccion1(a, 23) * Seccion1(a, 2) + 0.00001) * Seccion1(a, 41) + Seccion1(a, 20) * beta2 / (Seccion1(a, 23) * Seccion1(a, 3) + 0.00001) * Seccion1(a, 42) + Seccion1(a, 21) * beta3 / (Seccion1(a, 23) * Seccion1(a, 4) + 0.00001) * Seccion1(a, 43) + Seccion1(a, 22) * beta4 / (Seccion1(a, 23) * Seccion1(a, 5) + 0.00001) * Seccion1(a, 44)))
            End If

            ' Cmax looks only at depths up to lm + ls1 and starts from 0. If every such value is
            ' at or below 0, Cmax stays 0.
            If Seccion1(a, 45) > Cmax And Seccion1(a, 0) <= lm + ls1 Then
                Cmax = Seccion1(a, 45)
            End If
        Next
        txtCmax.Text = Format(Cmax, "0.0000")
        ' Copies the 46 columns of each row into the grid in header order, starting at row 1 of
        ' Seccion1.
        For a As Integer = 1 To Divisiones
            Table1.Rows.Add(Seccion1(a, 0), Seccion1(a, 1), Seccion1(a, 2), Seccion1(a, 3), Seccion1(a, 4), Seccion1(a, 5), Seccion1(a, 6), Seccion1(a, 7), Seccion1(a, 8), Seccion1(a, 9), Seccion1(a, 10), Seccion1(a, 11), Seccion1(a, 12), Seccion1(a, 13), Seccion1(a, 14), Seccion1(a, 15), Seccion1(a, 16), Seccion1(a, 17), Seccion1(a, 18), Seccion1(a, 19), Seccion1(a, 20), Seccion1(a, 21), Seccion1(a, 22), Seccion1(a, 23), Seccion1(a, 24), Seccion1(a, 25), Seccion1(a, 26), Seccion1(a, 27), Seccion1(a, 28), Seccion1(a, 29), Seccion1(a, 30), Seccion1(a, 31), Seccion1(a, 32), Seccion1(a, 33), Seccion1(a, 34), Seccion1(a, 35), Seccion1(a, 36), Seccion1(a, 37), Seccion1(a, 38), Seccion1(a, 39), Seccion1(a, 40), Seccion1(a, 41), Seccion1(a, 42), Seccion1(a, 43), Seccion1(a, 44), Seccion1(a, 45))
        Next
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '                            Seccion C-9 grafica
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        PuntosGrafica = 0
        ' Y and Cgrafica are filled at index a, not at PuntosGrafica. The data therefore sit at the
        ' indices of the depths at or above lm, a contiguous run ending at Divisiones, and
        ' PuntosGrafica counts them. Entries below that run are not cleared, and both arrays need
        ' at least Divisiones + 1 entries. Format rounds the values to three decimals.
        For a As Integer = 1 To Divisiones
            If Seccion1(a, 0) >= lm Then
                Y(a) = Format(Seccion1(a, 0), "0.000")
                Cgrafica(a) = Format(Seccion1(a, 45), "0.000")
                PuntosGrafica = PuntosGrafica + 1
            End If
        Next
        ' The zero-flow check runs after the grid, Ka and Cmax have already been written, so the
        ' message comes with the results and does not stop them.
        If Q = 0 Then
            MsgBox("Introduce un valor de Gasto", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Opens the default Form10 instance. Nothing here checks that a calculation has run first, and
    ''' calling Show on an instance that is already open does not create a second window.
    ''' </summary>
    Private Sub bgraficar2_Click(sender As Object, e As EventArgs) Handles bgraficar2.Click
        Form10.Show()
    End Sub

    ''' <summary>
    ''' Opens the default Form11 instance, the same way as the button above.
    ''' </summary>
    Private Sub bencontraryc2_Click(sender As Object, e As EventArgs) Handles bencontraryc2.Click
        Form11.Show()
    End Sub

    ''' <summary>
    ''' Opens the default Form14 instance, the same way as the buttons above.
    ''' </summary>
    Private Sub bhelpCyαN_Click(sender As Object, e As EventArgs) Handles bhelpCyαN.Click
        Form14.Show()
    End Sub
End Class
