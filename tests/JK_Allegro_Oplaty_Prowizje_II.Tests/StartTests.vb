''' <summary>
''' Checks the window's first start on a registry key holding only two logins: under the stub
''' licence the title ends in demo, defaults such as "Pole SGT suma" = tw_Pole4 and 60 days are
''' written, and only the first account's checkbox is enabled while the second stays disabled and
''' the third reads "brak konta".
''' </summary>
Public Class StartTests

    Public Sub New()
        Wyczysc_Rejestr()
    End Sub

    <Fact>
    Public Sub Okno_Startuje_W_Wersji_Demo_Z_Kontami_Wedlug_Licencji()
        JK_Rejestry.Rejestr_Zapisz("Login1 Allegro", "jan")
        JK_Rejestry.Rejestr_Zapisz("Login2 Allegro", "ola")
        Using Forma As Form1 = Otworz()
            Assert.EndsWith("  wersja demo", Forma.Text)
            Assert.Equal("tw_Pole4", JK_Rejestry.Rejestr_Odczytaj("Pole SGT suma"))
            Assert.Equal("jan", JK_Rejestry.Rejestr_Odczytaj("Login1 Allegro"))
            Assert.Equal(60D, Forma.NumericUpDown2.Value)
            Assert.Equal("jan", Forma.CheckBox_L1.Text)
            Assert.True(Forma.CheckBox_L1.Enabled)
            Assert.Equal("ola", Forma.CheckBox_L2.Text)
            Assert.False(Forma.CheckBox_L2.Enabled)
            Assert.Equal("brak konta", Forma.CheckBox_L3.Text)
            Assert.False(Forma.CheckBox_L3.Enabled)
        End Using
    End Sub

End Class
