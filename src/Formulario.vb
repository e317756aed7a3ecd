''' <summary>
''' Computes cross-section geometry for flow at depth y (area, wetted perimeter, hydraulic radius as
''' area over perimeter, and top width) for trapezoids, circles and a three-zone section named herr.
''' It also gives the rate at which perimeter grows with depth, and ni, a roughness term built from
''' hydraulic radius. The module keeps no state, so the functions can be called in any order.
''' </summary>
Module Formulario

    ''' <summary>
    ''' Bottom width b, with both sides sloping k horizontally per unit depth; the 2-suffixed
    ''' variants slope only one side, so they carry half the side terms.
    ''' </summary>
    Function Atrap(b, k, y) As Double
        Return (b + k * y) * y
    End Function


    Function Atrap2(b, k, y) As Double
        Return b * y + k * y ^ 2 / 2
    End Function

    Function Ptrap(b, k, y) As Double
        Return b + 2 * y * Math.Sqrt(1 + k ^ 2)
    End Function

    Function Ptrap2(b, k, y) As Double
        Return b + y * Math.Sqrt(1 + k ^ 2)
    End Function

    ''' <summary>
    ''' With b=2, k=1 and y=1, the area is 3 and the perimeter is about 4.83, so Rh is about 0.62
    ''' and Ttrap gives 4.
    ''' </summary>
    Function Rhtrap(b, k, y) As Double
        Return Atrap(b, k, y) / Ptrap(b, k, y)
    End Function
    Function Rhtrap2(b, k, y) As Double
        Return Atrap2(b, k, y) / Ptrap2(b, k, y)
    End Function

    Function Ttrap(b, k, y) As Double
        Return b + 2 * k * y
    End Function
    Function Ttrap2(b, k, y) As Double
        Return b + k * y
    End Function

    'Funções utilizadas para o calculo de Raio hidraulico no Indice Real' 
    Function Acirc(y, D) As Double
        ' Valid only for 0 ≤ y ≤ D, because Asin is given (2y−D)/D. At y=D/2 the area is πD²/8.
        Return ((2 * y - D) / 2) * Math.Sqrt(D * y - y ^ 2) + (D ^ 2 / 4) * Math.Asin((2 * y - D) / D) + (Math.PI * D ^ 2) / 8
    End Function
    Function Pcirc(y, D) As Double
        ' Gives πD at y=D and 0 at y=0, where Rhcirc becomes 0/0.
        Return D * (Math.Asin((2 * y - D) / D) + (Math.PI / 2))
    End Function
    Function Rhcirc(y, D) As Double
        Return Acirc(y, D) / Pcirc(y, D)
    End Function
    Function Tcirc(y, D) As Double
        Return 2 * (Math.Sqrt(y * (D - y)))
    End Function

    Function Aherr(y, D) As Double
        ' The formula is chosen by relative depth y/D; for example, 0.3 takes the middle branch
        ' with theta = Asin(0.2).
        If (y / D < 0.0886) Then
            theta = Math.Acos(1 - y / D)
            Return (D ^ 2) * (theta - 0.5 * Math.Sin(2 * theta))
        ElseIf (y / D >= 0.0886 And y / D < 0.5) Then
            theta = Math.Asin(0.5 - y / D)
            Return (D ^ 2) * (0.43662 - theta + Math.Sin(theta) * (1 - Math.Cos(theta)))
        Else
            theta = Math.Acos(2 * y / D - 1)
            Return (D ^ 2) * (0.82932 - theta / 4 + 0.125 * Math.Sin(2 * theta))
        End If
    End Function
    Function Pherr(y, D) As Double
        If (y / D < 0.0886) Then
            theta = Math.Acos(1 - y / D)
            Return 2 * theta * D
        ElseIf (y / D >= 0.0886 And y / D < 0.5) Then
            theta = Math.Asin(0.5 - y / D)
            Return D * (1.69623 - 2 * theta)
        Else
            theta = Math.Acos(2 * y / D - 1)
            Return D * (3.26703 - theta)
        End If
    End Function
    Function Rhherr(y, D) As Double
        Return Aherr(y, D) / Pherr(y, D)
    End Function
    Function Therr(y, D) As Double
        If (y / D < 0.0886) Then
            theta = Math.Acos(1 - y / D)
            Return 2 * D * Math.Sin(theta)
        ElseIf (y / D >= 0.0886 And y / D < 0.5) Then
            theta = Math.Asin(0.5 - y / D)
            Return D * (2 * Math.Cos(theta) - 1)
        Else
            theta = Math.Acos(2 * y / D - 1)
            Return D * Math.Sin(theta)
        End If
    End Function

    'Funções usadas para atribuir valor a variável ni'
    Function ni(Rh, alphaN, C, ks) As Double
        ' When C·Rh equals ks, the logarithm is zero and the division gives infinity.
        Return (Rh ^ (1 / 6)) / (Math.Sqrt(78.48) * alphaN * Math.Log10((C * Rh) / ks))
    End Function

    'Funções para o calculo do indice Froude'
    '@@ TRAPEZIO @@
    Function dpdytrap(k) As Double
        Return 2 * System.Math.Sqrt(1 + k ^ 2)
    End Function
    Function dpdytrap2(k) As Double
        Return System.Math.Sqrt(1 + k ^ 2)
    End Function
    '@@ CIRCULO @@
    Function dpdycirc(y, D) As Double
        ' The derivative of Pcirc with respect to y; it becomes infinite at y=0 and y=D.
        Return 1 / Math.Sqrt((y / D) * (1 - y / D))
    End Function
    '@@ Erro @@
    Function dpdyherr(y, D) As Double
        If (y / D < 0.0886) Then
            Return 2 / Math.Sqrt((y / D) * (2 - y / D))
        ElseIf (y / D >= 0.0886 And y / D < 0.5) Then
            Return 2 / Math.Sqrt(0.75 + (y / D) * (1 - y / D))
        Else
            Return 1 / Math.Sqrt((y / D) * (1 - y / D))
        End If
    End Function
End Module
