''' <summary>
''' Keeps the program's numeric state in public module fields, so any form or routine reads and
''' writes the same values without passing arguments. Fields start at zero until assigned and keep
''' their values between calls, so any reader depends on earlier code having set them.
''' </summary>
Module Variables

    'formulario Secciones Transversales-----------------------------------------
    Public n0, n1, n2, n3, n4 As Double
    ''' <summary>
    ''' In VB.NET the As Double clause applies to every name in the comma list, so each of these is
    ''' a Double.
    ''' </summary>
    Public alpha0, alpha1, alpha2, alpha3, alpha4 As Double
    Public ks0, ks1, ks2, ks3, ks4 As Double
    Public L0, L1, L2, L3, L4 As Double
    Public k0, k1, k2, k3, k4 As Double
    Public n0a, n0b, n0c As Double
    Public n1a, n1b As Double
    Public n2a, n2b As Double
    Public n3a, n3b As Double
    Public n4a, n4b As Double
    Public A0a, A0b, A0c As Double
    Public A1a, A1b As Double
    Public A2a, A2b As Double
    Public A3a, A3b As Double
    Public A4a, A4b As Double
    Public P0a, P0b, P0c As Double
    Public P1a, P1b As Double
    Public P2a, P2b As Double
    Public P3a, P3b As Double
    Public P4a, P4b As Double
    Public beta0, beta1, beta2, beta3, beta4 As Double
    Public lm, ls1, ls2, ls3, ls4 As Double
    '--------------------------------------------------------------------------
    'formuariio Secciones Compuestas----------------------------------------
    Public Q As Double
    Public TipoN As Double
    Public So As Double
    Public Ne As Double
    Public yn As Double
    Public V As Double
    Public desbordamiento1, desbordamiento2 As Double
    Public Atotal, Ptotal, Rhtotal, Etotal, YMax As Double
    Public Ttotal As Double
    Public ZigmaA0, ZigmaA1, ZigmaA2, ZigmaA3, ZigmaA4 As Double
    Public FBFmMax As Double
    ''' <summary>
    ''' Each array has upper bound 10000, giving 10001 elements indexed 0 to 10000; a higher index
    ''' raises IndexOutOfRangeException.
    ''' </summary>
    Public Y(10000), Ee(10000), FB(10000), FBFm(10000), Cgrafica(10000) As Double
    Public Condicion, Tol, D0, Theta, Qn, C, Ka, Cmax As Double

    Public alphaN, QU, QU1, QL, Fm1, Fm2, Fm3, Am1, Am2, Am3, FactorAm3AT0 As Double


    Public Ay, By, Cy, FBB, FCC, Yccentral As Double
    Public Froude As Double
    ''' <summary>
    ''' Unlike the surrounding Double fields, these three are Integer and hold whole numbers only.
    ''' </summary>
    Public PuntosGrafica, Iteraciones, Divisiones As Integer
    Public yc1, yc2, yc3, yc4, yc5, yc6, yc7 As Double
    Public Yc, T1, T2, T3, T4, T0 As Double
    Public Tipocanal As Double

End Module
