Public Class StrukturaTests

    <Fact>
    Public Sub Pravidla_vypoctu()
        Dim struktura As New Struktura("A", 50, 1000, 20, 100, 150, 1, 500, 2, 10, 100, 20, 200, 1, 200, 1)

        ' 50 kA na 1000 mm² po 1 s z 20 °C
        Assert.Equal(33.2, struktura.SpoctiOtepleni(20), 1)
        ' bs 10 mm, cs 100 mm: 1/6 · 0.01 · 0.1² m³; dva dílčí vodiče mají dvojnásobek
        Assert.Equal(0.0000167, struktura.SpoctiWs(), 7)
        Assert.Equal(2 * struktura.SpoctiWs(), struktura.SpoctiWm())

        Dim Fm3 As Double = struktura.SpoctiFm3()
        struktura.Icw = 100
        Assert.Equal(4.0, struktura.SpoctiFm3() / Fm3, 9)

        ' Při nulovém trvání zkratu je exponent 0 a teplota se nemění
        struktura.Tkr = 0
        Assert.Equal(75.0, struktura.SpoctiOtepleni(75), 9)

        ' Jediný vodič (n = 1) nemá dílčí vodiče: jejich namáhání je 0 a celkové je namáhání hlavních
        struktura.n = 1
        Assert.Equal(0.0, struktura.Spoctisigmasd())
        Assert.Equal(struktura.Spoctisigmamd(), struktura.Spoctisigmatotd())
    End Sub
End Class
