''' <summary>"Importuj teraz" behind the licence check: fees from the WebAPI stand-in into au__Auction.</summary>
Public Class ImportTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new instance, so registry, tables and account 1's login and password are
    ''' reset before every test.
    ''' </summary>
    Public Sub New()
        Wyczysc_Rejestr()
        Wyczysc_Sello()
        Uruchom_WebApi()
        JK_Rejestry.Rejestr_Zapisz("Login1 Allegro", "jan")
        JK_Rejestry.Rejestr_Zapisz("Hasło1 Allegro", "tajne1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The licence number is a shared module field that one test raises to 2, so it is put back
        ' to 0 after each test.
        Module_Form_Autor._Licencja_WersjaNr = 0
    End Sub

    ''' <summary>
    ''' Status text after one click of Button1 with demo switched off; an empty string means the
    ''' import reported no error.
    ''' </summary>
    Private Function Importuj() As String
        Using Forma As Form1 = Otworz()
            Forma.demo = False
            Forma.Button1.PerformClick()
            Dim Opis As String = Forma.Form_Status.Controls("RTB_Opis").Text
            Forma.Form_Status.Dispose()
            Return Opis
        End Using
    End Function

    <Fact>
    Public Sub Oplaty_Dwoch_Aukcji_Trafiaja_Do_Sello_Bez_Minusa_Z_Kropka()
        Dodaj_Aukcje(1001, "jan")
        Dodaj_Aukcje(1002, "jan")
        Assert.Equal("", Importuj())
        Assert.Equal(1.5D, Pole_Aukcji(1001, "au_Fee"))
        Assert.Equal(3.2D, Pole_Aukcji(1001, "au_Commission"))
        Assert.Equal(0.8D, Pole_Aukcji(1002, "au_Fee"))
        Assert.Equal(12.05D, Pole_Aukcji(1002, "au_Commission"))
    End Sub

    <Fact>
    Public Sub Zle_Haslo_Zglasza_Blad_Logowania_I_Nic_Nie_Zapisuje()
        JK_Rejestry.Rejestr_Zapisz("Hasło1 Allegro", "zle")
        Dodaj_Aukcje(1001, "jan")
        Assert.Contains("Błąd logowania konta: jan", Importuj())
        ' A sum of zero shows that neither field was written.
        Assert.Equal(0D, Pole_Aukcji(1001, "au_Fee") + Pole_Aukcji(1001, "au_Commission"))
    End Sub

    <Fact>
    Public Sub Nieznana_Aukcja_Zglasza_Blad_A_Pozostale_Sa_Zapisane()
        Dodaj_Aukcje(1001, "jan")
        ' Auction 1003 ended two days ago; its error must not stop 1001 from being saved.
        Dodaj_Aukcje(1003, "jan", 2)
        Assert.Contains("Błąd pobierania danych o aukcji: 1003", Importuj())
        Assert.Equal(1.5D, Pole_Aukcji(1001, "au_Fee"))
    End Sub

    <Fact>
    Public Sub Drugie_Konto_Tylko_Od_Licencji_2_I_Tylko_Pod_Wlasnym_Loginem()
        JK_Rejestry.Rejestr_Zapisz("Login2 Allegro", "ola")
        JK_Rejestry.Rejestr_Zapisz("Hasło2 Allegro", "tajne2")
        Dodaj_Aukcje(2001, "ola")
        ' Under licence 0 the second account is not used, so its auction stays untouched even with
        ' the right password.
        Importuj()
        Assert.Equal(0D, Pole_Aukcji(2001, "au_Fee"))

        Module_Form_Autor._Licencja_WersjaNr = 2
        JK_Rejestry.Rejestr_Zapisz("Hasło2 Allegro", "zle")
        ' From licence 2 the second account is logged into, and an error names its own login.
        Assert.Contains("Błąd logowania konta: ola", Importuj())
        Assert.Equal(0D, Pole_Aukcji(2001, "au_Fee"))

        JK_Rejestry.Rejestr_Zapisz("Hasło2 Allegro", "tajne2")
        Importuj()
        Assert.Equal(2D, Pole_Aukcji(2001, "au_Fee"))
        Assert.Equal(4.1D, Pole_Aukcji(2001, "au_Commission"))
    End Sub

End Class
