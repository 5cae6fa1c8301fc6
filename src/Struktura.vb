''' <summary>
''' Holds the inputs of one busbar check. Distances a, a1s, l and ls are divided by 1000 wherever
''' they are used, so they enter every formula as millimetres.
''' </summary>
Public Class Struktura

    'Příprava proměnných třídy
    Public rozmery As String 'Rozměry
    Public Icw As Double  'Proud ve tvaru Icw [kA]
    Public S As Double      'Průřez [mm2]
    Public bm As Double    'Šířka v IPE [mm]  nebo bruttopřierez skříně
    Public cm As Double    'Výška v IPE [mm]
    Public a As Double    'Vzdálenost vodičů [mm]
    Public Tkr As Double   'Trvání zkratu [s]
    Public l As Double     'Délka úseku [mm]
    Public n As Double    'Počet vodících dílčích celků
    Public bs As Double   'Šířka plného vodiče [mm]
    Public cs As Double   'Výška plného vodiče [mm]
    Public a1s As Double   'Dist. nor. dílčího vodiče z ohybu [mm]
    Public ls As Double      'Vzdálenost od pevného bodu [mm]
    Public beta As Double
    Public fy As Double    'Fyzikální charakteristiky materiálu [Mpa]
    Public alfa As Double    'Redukční pomočka k výpočtu [-]


#Region "Metody třídy"

    Public Sub New(rozmery As String, Icw As Double, S As Double, bm As Double, cm As Double, a As Double, Tkr As Double, l As Double, n As Double, bs As Double, cs As Double, a1s As Double, ls As Double, beta As Double, fy As Double, alfa As Double)
        Me.rozmery = rozmery
        Me.Icw = Icw
        Me.S = S
        Me.bm = bm
        Me.cm = cm
        Me.a = a
        Me.Tkr = Tkr
        Me.l = l
        Me.n = n
        Me.bs = bs
        Me.cs = cs
        Me.a1s = a1s
        Me.ls = ls
        Me.beta = beta
        Me.fy = fy
        Me.alfa = alfa
    End Sub

    ''' <summary>
    ''' Returns the conductor temperature after the short circuit, starting from theta. Icw is taken
    ''' in kA and S in mm².
    ''' </summary>
    Public Function SpoctiOtepleni(theta As Double) As Double
        Dim o As Double               'Proudová hustota [A/m2]
        Dim TKoef As Double           'Teplotní koeficient [-]
        Dim exponent As Double        'Exponent [-]
        Dim kappa20 As Double         'Měrná vodivost při 20 °C [S/m]
        Dim c As Double               'Měrná tepelná kapacita [J/(kg*Celsius)]
        Dim rho As Double             'Hustota materiálu [kg/m3]



        'Proudová hustota [A/m2]
        o = Icw * 1000 / (S * 10 ^ -6)


        'Teplotní zatížení zkratem
        TKoef = 0.0039
        kappa20 = 56000000.0
        c = 390
        rho = 8900


        ' Example: Icw 50 kA on S 1000 mm² gives o = 5e7 A/m². With Tkr 1 s, the exponent is
        ' about 0.050.
        exponent = o ^ 2 * Tkr * (TKoef / (kappa20 * c * rho))

        ' With an exponent of 0 this returns theta unchanged. For the example above and theta 20 it
        ' gives about 33.2.
        Return (-1 + Math.Pow(2.71828, exponent) * (1 + TKoef * (theta - 20))) / TKoef + 20

    End Function


    ''' <summary>
    ''' Uses only the ratios a1sk/csk and bsk/csk, so the three values must share a unit. If a1sk is
    ''' 0 or equals csk, a logarithm divides by zero and the result is not finite.
    ''' </summary>
    Public Function Spoctik1s(ByVal a1sk As Double, ByVal bsk As Double, ByVal csk As Double) As Double
        Dim k1s As Double

        k1s = (a1sk / csk * (bsk / csk) / 6.0) * ((-(((a1sk / csk + 1) / (bsk / csk)) ^ 3) * Math.Log(((a1sk / csk + 1) ^ 2 + (bsk / csk) ^ 2) / ((a1sk / csk + 1) ^ 2))) +
                                                      (2 * (((a1sk / csk) / (bsk / csk)) ^ 3 * Math.Log(((a1sk / csk) ^ 2 + (bsk / csk) ^ 2) / ((a1sk / csk) ^ 2)))) -
                                                      ((a1sk / csk - 1) / (bsk / csk)) ^ 3 * Math.Log(((a1sk / csk - 1) ^ 2 + (bsk / csk) ^ 2) / ((a1sk / csk - 1) ^ 2)) +
                                                      3 * ((a1sk / csk / (bsk / csk) * Math.Log(((a1sk / csk + 1) ^ 2 + (bsk / csk) ^ 2) / (((a1sk / csk) ^ 2 + (bsk / csk) ^ 2)))) +
                                                      (1 / (bsk / csk) * Math.Log(((a1sk / csk + 1) ^ 2 + (bsk / csk) ^ 2) / ((a1sk / csk - 1) ^ 2 + (bsk / csk) ^ 2))) -
                                                      (a1sk / csk / (bsk / csk) * Math.Log(((a1sk / csk) ^ 2 + (bsk / csk) ^ 2) / (((a1sk / csk - 1) ^ 2) + (bsk / csk) ^ 2)))) +
                                                      6 * (((a1sk / csk + 1) / (bsk / csk)) ^ 2 * Math.Atan((bsk / csk) / (a1sk / csk + 1)) -
                                                      2 * ((a1sk / csk / (bsk / csk)) ^ 2 * Math.Atan((bsk / csk) / (a1sk / csk))) +
                                                      ((a1sk / csk - 1) / (bsk / csk)) ^ 2 * Math.Atan((bsk / csk) / (a1sk / csk - 1))) +
                                                      2 * (Math.Atan((a1sk / csk + 1) / (bsk / csk)) -
                                                      2 * Math.Atan(a1sk / csk / (bsk / csk)) +
                                                      Math.Atan((a1sk / csk - 1) / (bsk / csk))))

        Return k1s


    End Function


    Public Function SpoctiFm3() As Double
        Dim i2 As Double     'Efektivní hodnota zkratového proudu [A]
        Dim ip As Double        'Nárazový zkratový proud [A]
        Dim mi0 As Double       'Permeabilita vakua [H/m]
        Dim kappa As Double     'Nárazový součinitel [-]
        Dim RX As Double        'Poměr R/X [-]
        Dim k1s As Double
        Dim aef As Double       'Účinná vzdálenost hlavních vodičů [m]

        'Výpočet Fm3
        i2 = Icw * 1000
        ' RX is held at 0, so kappa is exactly 2.0 and ip = 2·√2·I. For Icw 50 kA that is about
        ' 141 421.
        RX = 0
        mi0 = 4 * Math.PI * 10 ^ -7
        kappa = (1.02 + 0.98 * (Math.E ^ (-3 * RX)))
        ip = kappa * (Math.Sqrt(2)) * i2
        k1s = Spoctik1s(a, bm, cm)
        aef = a / 1000 / k1s
        ' The result is linear in l and in k1s and quadratic in Icw, so doubling Icw quadruples
        ' the force.
        Return (mi0 / (2 * Math.PI)) * (Math.Sqrt(3) / 2) * ip ^ 2 * (l / 1000 / aef)
    End Function


    Public Function SpoctiFs() As Double
        Dim i2 As Double         'Efektivní hodnota zkratového proudu [A]
        Dim k1s As Double
        Dim aef As Double       'Účinná vzdálenost dílčích vodičů [m]
        Dim ip As Double        'Nárazový zkratový proud [A]
        Dim mi0 As Double       'Permeabilita vakua [H/m]
        Dim kappa As Double     'Nárazový součinitel [-]
        Dim RX As Double        'Poměr R/X [-]

        i2 = Icw * 1000

        RX = 0
        mi0 = 4 * Math.PI * 10 ^ -7


        'Výpočet Fs
        kappa = (1.02 + 0.98 * (Math.E ^ (-3 * RX)))
        ip = kappa * (Math.Sqrt(2)) * i2
        ' Width and height are passed in the opposite order from SpoctiFm3, so here the ratios are
        ' taken against bs.
        k1s = Spoctik1s(a1s, cs, bs)
        aef = a1s / 1000 / k1s
        ' The current is split equally over n sub-conductors. An n of 0 divides by zero.
        Return ((mi0 / (2 * Math.PI)) * ((ip / n) ^ 2) * (ls / 1000 / aef))

    End Function


    Public Function SpoctiWs() As Double
        Dim Ws As Double 'Modul odporu průřezu [m3]

        ' Only n equal to exactly 1 or 2 is handled. Any other value returns 0, and Spoctisigmasd
        ' divides by this result.
        Select Case n

            Case 1
                ' A single conductor has no sub-conductors to bend: the infinite modulus makes
                ' Spoctisigmasd give 0, and NaN where the sub-conductor force is not a number.
                Ws = Double.PositiveInfinity

            Case 2
                ' Example: bs 10 mm and cs 100 mm give 1.67e-5 m³.
                Ws = 1 / 6 * (bs / 1000) * ((cs) / 1000) ^ 2

        End Select
        Return Ws
    End Function


    Public Function SpoctiWm() As Double
        Dim Wm As Double 'Modul odporu průřezu [m3]

        Select Case n

            Case 1
                Wm = 1 / 6 * (bm / 1000) * ((cm) / 1000) ^ 2

            Case 2
                ' Two sub-conductors count as twice the modulus of one sub-conductor.
                Wm = (SpoctiWs()) * n

        End Select
        Return Wm
    End Function


    Public Function Spoctisigmamd() As Double
        Dim sigmam As Double 'Ohybové namáhání hlavních vodičů [MPa]
        sigmam = beta * SpoctiFm3() * (l / 1000) / (8 * SpoctiWm())
        Return sigmam
    End Function


    Public Function Spoctisigmasd() As Double
        Dim sigmas As Double 'Ohybové namáhání dílčích vodičů [MPa]
        ' The divisor here is 16, where the main-conductor stress uses 8.
        sigmas = beta * SpoctiFs() * (ls / 1000) / (16 * SpoctiWs())

        Return sigmas
    End Function

    Public Function Spoctisigmatotd() As Double
        Dim sigmat As Double
        sigmat = Spoctisigmasd() + Spoctisigmamd()
        Return sigmat
    End Function

    Public Function SpoctiFrd() As Double
        Dim Frd As Double
        ' Fm3 is recomputed on each call, because no results are kept between calls.
        Frd = alfa * SpoctiFm3()
        Return Frd
    End Function
#End Region
End Class
