Public Class Wave

    Public k As Double   'Wave number
    Public L As Double   'Wave length
    Public C As Double   'Wave Celerity
    Public Cg As Double  'Group Celerity'
    Public Hb As Double  'Breaker Height'
    Public kd As Double  'wavenumber*waterdepth
    Public d As Double   'Water depth
    Public H As Double   'Wave height
    Public T As Double   'Wave period


    Public Sub Breakwave(ByVal db As Double, ByVal L0 As Double, ByVal A As Double, ByVal alfa As Double)
        '==============================================================================
        'Subroutinen Breakwave beregner bølgehøjden for brudte bølger over fladt vand
        'var(db),vandybden ved brudket,(L0),dybvandsbølgelængden, (A),koeff. foreslås 0.83, (alfa),bundhældning i radianer
        '==============================================================================
        Dim pi As Double

        pi = 4 * Math.Atan(1)               'Pi-værdien
        ' alfa must not be negative, because Math.Pow of a negative tan to the power 4/3 gives
        ' NaN.
        Hb = A * (1 - Math.Exp(-1.5 * pi * db / L0 * (1 + 15 * Math.Pow(Math.Tan(alfa), 4.0 / 3.0)))) * L0

    End Sub

    ''' <summary>
    ''' The parameters d and T shadow the fields, so the fields d and T are not set here.
    ''' </summary>
    Public Sub Newton(ByVal d As Double, ByVal T As Double)
        '==============================================================================
        'Subroutinen Newton løser lineær dispersionsrelation for vanddybden d.
        'varaible: (d) er vanddybden i meter, (T) er bølgeperioden i sekunder,(k) bølgetal.
        '==============================================================================

        Dim b, root, e, eps, g, cth, i, max1, pi, px As Double

        max1 = 100                              'Største tilladelige værdi af ikke-dimensionel  dybde.
        pi = 4 * Math.Atan(1)                   'Pi-værdien
        ' Deep-water kd, 2*pi*d/L0 with L0 = 9.8*T²/(2*pi); d=10, T=10 gives L0≈156 and px≈0.40. d
        ' and T must be greater than zero.
        px = 2 * pi * d / (9.8 * T * T / (2 * pi))  'Ikke-dimensionel dybde, kd
        e = 10.0                                'Initialiserings værdi differens
        eps = 0.00001                           'Præcision
        root = 0.0                              'Rod


        ' Above 100, tanh(kd) is 1 to double precision, so kd equals px.
        If px > max1 Then
            'Dybt vand
            root = px
        Else
            If px < 1 Then
                'Lavt vand, tilnærmelsesformel anvendes for at finde et godt begyndelsesgæt 'til kd.
                b = Math.Sqrt(d)
                While Math.Abs(e) > eps
                    g = 0.5 * (Math.Exp(b) - Math.Exp(-b))                  ' sinh(x)
                    cth = 0.5 * (Math.Exp(b) + Math.Exp(-b)) / g            ' coth()
                    ' Newton step on f(x) = x - px*coth(x), the dispersion relation kd*tanh(kd) =
                    ' px. f'(x) = 1 + px*(coth² - 1).
                    root = b - (b - px * cth) / (1.0 + px * (cth * cth - 1)) ' x=x-f(x)/f'(x)
                    ' Relative change between steps. e starts at 10, so the loop always runs at
                    ' least once.
                    e = 1.0 - root / b                                      ' Differens
                    b = root                                                ' Sætter x_n=x_n+1.
                End While
            Else
                b = px
                While Math.Abs(e) > eps
                    g = 0.5 * (Math.Exp(b) - Math.Exp(-b))                  ' sinh(x)
                    cth = 0.5 * (Math.Exp(b) + Math.Exp(-b)) / g            ' coth()
                    root = b - (b - px * cth) / (1.0 + px * (cth * cth - 1)) ' x=x-f(x)/f'(x)
                    e = 1.0 - root / b                                      ' Differens
                    b = root                                                ' Sætter x_n=x_n+1.
                End While
            End If
        End If
        kd = root                               'Sætter nul-punktet
        L = 2 * pi * d / kd                     ' Bølgelængden
        C = 2 * pi * d / T / kd                 ' Bølge hastigheden
        i = Math.Sinh(2 * kd)                   'sinh(2kh)
        ' Ranges from C/2 in deep water to C in shallow water.
        Cg = C / 2 * (1.0 + (2.0 * kd / i))     ' Gruppehastigheden
        k = kd / d                              ' Bølgetallet
    End Sub

End Class
