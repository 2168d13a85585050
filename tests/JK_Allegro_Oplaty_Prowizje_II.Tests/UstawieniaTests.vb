''' <summary>
''' Checks that settings changed on an open window take effect at once and persist through
''' JK_Rejestry: the interval is saved and sets Timer1 in minutes, for example 5 giving 300000 ms,
''' and resets the countdown; the days value comes back on the next form; and the automatic-import
''' box starts and stops both timers with the matching status text.
''' </summary>
Public Class UstawieniaTests

    Public Sub New()
        Wyczysc_Rejestr()
    End Sub

    <Fact>
    Public Sub Interwal_Jest_Zapisany_I_Ustawia_Timer1_W_Minutach()
        Using Forma As Form1 = Otworz()
            Forma.__czas = 0
            Forma.NumericUpDown1.Value = 5
            Assert.Equal("5", JK_Rejestry.Rejestr_Odczytaj("Interwal"))
            Assert.Equal(5 * 60 * 1000, Forma.Timer1.Interval)
            Assert.Equal(5, Forma.__czas)
        End Using
    End Sub

    <Fact>
    Public Sub Liczba_Dni_Wraca_Przy_Nastepnym_Starcie()
        Using Forma As Form1 = Otworz()
            Forma.NumericUpDown2.Value = 14
        End Using
        Using Forma As Form1 = Otworz()
            Assert.Equal(14D, Forma.NumericUpDown2.Value)
        End Using
    End Sub

    <Fact>
    Public Sub Import_Automatyczny_Wlacza_I_Wstrzymuje_Oba_Timery()
        Using Forma As Form1 = Otworz()
            Forma.CheckBox1.Checked = True
            Assert.True(Forma.Timer1.Enabled And Forma.Timer2.Enabled)
            Assert.Equal("Status  - oczekiwanie na import ", Forma.TSL_Status.Text)
            Forma.CheckBox1.Checked = False
            Assert.False(Forma.Timer1.Enabled Or Forma.Timer2.Enabled)
            Assert.Equal("Status  - oczekiwanie na import wstrzymane", Forma.TSL_Status.Text)
        End Using
    End Sub

End Class
