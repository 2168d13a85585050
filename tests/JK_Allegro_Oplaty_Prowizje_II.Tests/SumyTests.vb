''' <summary>Sello fees and commission totalled per Subiekt GT product, and the automatic run after it.</summary>
Public Class SumyTests

    ''' <summary>
    ''' Products 1 and 2 are of type 1 and product 3 of type 2; jan's three auctions, all on product
    ''' 1, ended 1, 10 and 40 days ago.
    ''' </summary>
    Public Sub New()
        Wyczysc_Rejestr()
        Wyczysc_Sello()
        Dodaj_Towar(1, 1)
        Dodaj_Towar(2, 1)
        Dodaj_Towar(3, 2)
        Dodaj_Aukcje(1001, "jan", 1, 1, 1.5D, 3.2D)
        Dodaj_Aukcje(1002, "jan", 10, 1, 0.8D, 12.05D)
        Dodaj_Aukcje(1003, "jan", 40, 1, 100D, 100D)
    End Sub

    ''' <summary>
    ''' Settings are applied before Button1 is clicked; the caller owns the returned form and must
    ''' dispose it.
    ''' </summary>
    Private Function Uruchom(ByVal Ustaw As Action(Of Form1)) As Form1
        Dim Forma As Form1 = Otworz()
        Forma.demo = False
        Ustaw(Forma)
        Forma.Button1.PerformClick()
        Return Forma
    End Function

    <Fact>
    Public Sub Sumy_Netto_Z_Okna_Dni_Trafiaja_Do_Pol_Towaru()
        ' A 30-day window leaves out auction 1003, which ended 40 days ago.
        Uruchom(Sub(f) f.NumericUpDown3.Value = 30).Dispose()
        ' (1.50 + 0.80 + 3.20 + 12.05) / 1.23, (1.50 + 0.80) / 1.23, (3.20 + 12.05) / 1.23
        Assert.Equal("14.27|1.87|12.4", Pola_Towaru(1))
        ' Product 2 has no auctions and gets zeros; product 3, of type 2, is not written at all.
        Assert.Equal("0.00|0.00|0.00", Pola_Towaru(2))
        Assert.Equal("", Pola_Towaru(3))

        Uruchom(Sub(f) f.CheckBox_Fee.Checked = False).Dispose()
        ' With CheckBox_Fee cleared, the first field drops to the second field's 1.87 and the
        ' third field becomes 0.
        Assert.Equal("1.87|1.87|0", Pola_Towaru(1))
    End Sub

    <Fact>
    Public Sub Po_Imporcie_Bez_Automatu_Oba_Timery_Stoja()
        Using Forma As Form1 = Uruchom(Sub(f) f.CheckBox1.Checked = False)
            Assert.False(Forma.Timer1.Enabled Or Forma.Timer2.Enabled Or Forma.Label_kolejne.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Po_Imporcie_Z_Automatem_Odliczanie_Startuje_Od_Nowa()
        Using Forma As Form1 = Uruchom(Sub(f)
                                           f.NumericUpDown1.Value = 5
                                           f.CheckBox1.Checked = True
                                           ' The countdown is set to -3 beforehand so the check
                                           ' shows that the import resets it to NumericUpDown1's
                                           ' 5.
                                           f.__czas = -3
                                       End Sub)
            Assert.True(Forma.Timer1.Enabled And Forma.Timer2.Enabled)
            Assert.Equal(5, Forma.__czas)
        End Using
    End Sub

End Class
