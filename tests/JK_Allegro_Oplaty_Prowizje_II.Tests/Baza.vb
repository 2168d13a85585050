Imports System.Configuration
Imports System.Data.Common
Imports System.Threading

''' <summary>The stand-in databases and the WebAPI stand-in, as each test needs them.</summary>
Module Baza

    Private WebApi As Thread

    ''' <summary>Runs one statement on "Sello" or "SubiektGT"; @p0, @p1 … take the values.</summary>
    Public Function Wykonaj(ByVal Nazwa As String, ByVal Sql As String, ByVal ParamArray Wartosci() As Object) As Object
        ' Called first so that ConnectionStrings reads the configuration Ustaw_Konfiguracje puts
        ' back; a name missing from it leaves Ustawienie as Nothing and the next line throws.
        Ustaw_Konfiguracje()
        Dim Ustawienie As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(Nazwa)
        Using Polaczenie As DbConnection = DbProviderFactories.GetFactory(Ustawienie.ProviderName).CreateConnection
            Polaczenie.ConnectionString = Ustawienie.ConnectionString
            Polaczenie.Open()
            Using Cmd As DbCommand = Polaczenie.CreateCommand
                Cmd.CommandText = Sql
                ' Values become parameters p0, p1 … in argument order, so the SQL must refer to
                ' the first as @p0; with no values no parameter is added.
                For i As Integer = 0 To Wartosci.Length - 1
                    Dim Parametr As DbParameter = Cmd.CreateParameter
                    Parametr.ParameterName = "p" & i
                    Parametr.Value = Wartosci(i)
                    Cmd.Parameters.Add(Parametr)
                Next
                ' Gives the first column of the first row, or Nothing when no row comes back,
                ' which is how Dodaj_Aukcje tells that a login has no registration yet.
                Return Cmd.ExecuteScalar
            End Using
        End Using
    End Function

    Public Sub Wyczysc_Sello()
        ' Auctions are deleted before registrations and items, and Subiekt GT products are cleared
        ' too, so every test starts from empty tables in both databases.
        Wykonaj("Sello", "DELETE FROM au__Auction; DELETE FROM reg__Registration; DELETE FROM it__Item")
        Wykonaj("SubiektGT", "DELETE FROM tw__towar")
    End Sub

    ''' <summary>An auction of the login's registration, in state 4, that ended the given number of days ago.</summary>
    Public Sub Dodaj_Aukcje(ByVal Numer As Long, ByVal Login As String, Optional ByVal Dni_Temu As Integer = 1, Optional ByVal Produkt As Integer = 0, Optional ByVal Prowizja As Decimal = 0, Optional ByVal Oplata As Decimal = 0)
        Dim Rejestracja As Object = Wykonaj("Sello", "SELECT reg_Id FROM reg__Registration WHERE reg_Username = @p0", Login)
        If Rejestracja Is Nothing Then
            ' The new id is the row count plus one, so after two logins the third gets 3;
            ' RETURNING hands it back as the scalar.
            Rejestracja = Wykonaj("Sello", "INSERT INTO reg__Registration VALUES ((SELECT count(*) + 1 FROM reg__Registration), @p0) RETURNING reg_Id", Login)
        End If
        ' @p4 is Prowizja and goes into au_Fee, while @p5 is Oplata and goes into au_Commission;
        ' so Dodaj_Aukcje(1001, "jan", 1, 1, 1.5D, 3.2D) stores au_Fee 1.5 and au_Commission 3.2,
        ' ending one day before now.
        Wykonaj("Sello", "INSERT INTO au__Auction (au_Number, au_RegId, au_ProductId, au_State, au_EndDate, au_Fee, au_Commission) VALUES (@p0, @p1, @p2, 4, localtimestamp - @p3 * interval '1 day', @p4, @p5)", Numer, Rejestracja, Produkt, Dni_Temu, Prowizja, Oplata)
    End Sub

    ''' <summary>A Subiekt GT product and its Sello item with the same external id.</summary>
    Public Sub Dodaj_Towar(ByVal Id As Integer, ByVal Rodzaj As Integer)
        ' Product 3 gets symbol "T3"; Rodzaj is the type that SumyTests varies.
        Wykonaj("SubiektGT", "INSERT INTO tw__towar (tw_Id, tw_Symbol, tw_Rodzaj) VALUES (@p0, @p1, @p2)", Id, "T" & Id, Rodzaj)
        ' @p0 fills both columns, so the item's id and its external id both equal the product's
        ' tw_Id.
        Wykonaj("Sello", "INSERT INTO it__Item VALUES (@p0, @p0)", Id)
    End Sub

    Public Function Pola_Towaru(ByVal Id As Integer) As String
        ' concat_ws skips NULLs, so a product whose three fields were never written gives "".
        Return Wykonaj("SubiektGT", "SELECT concat_ws('|', tw_Pole4, tw_Pole5, tw_Pole6) FROM tw__towar WHERE tw_Id = @p0", Id)
    End Function

    Public Function Pole_Aukcji(ByVal Numer As Long, ByVal Pole As String) As Decimal
        ' Pole goes into the SQL text as the column name, not as a parameter.
        Return Wykonaj("Sello", "SELECT " & Pole & " FROM au__Auction WHERE au_Number = @p0", Numer)
    End Function

    ''' <summary>Starts the WebAPI stand-in once, on the address in app.config, with the tests' data.</summary>
    Public Sub Uruchom_WebApi()
        If WebApi IsNot Nothing Then Exit Sub
        Ustaw_Konfiguracje()
        Dim Adres As String = pl.allegro.webapi.My.MySettings.Default.JK_Allegro_Oplaty_Prowizje_II_pl_allegro_webapi_AllegroWebApiService
        Dim Plik As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "webapi.xml")
        ' A background thread, so it does not keep the test process alive after the tests end.
        WebApi = New Thread(Sub() AllegroWebApi.Program.Main({Plik, Adres})) With {.IsBackground = True}
        WebApi.Start()
        Dim Uri As New Uri(Adres)
        ' Up to 50 tries 100 ms apart, about five seconds; the first TCP connection that opens
        ' ends the wait, and if none opens the loop just runs out without an error.
        For Proba As Integer = 1 To 50
            Try
                Using Tcp As New Net.Sockets.TcpClient(Uri.Host, Uri.Port)
                    Exit Sub
                End Using
            Catch ex As Net.Sockets.SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub

End Module
