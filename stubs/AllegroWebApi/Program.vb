' Stand-in for the Allegro WebAPI, which is gone and can't be had: a small SOAP server (rpc/encoded,
' as the generated proxy sends and reads it) that answers doQuerySysStatus, doLogin and
' doMyBillingItem from a data file.
'   mono AllegroWebApi.exe DATA.xml http://127.0.0.1:8089/service.php
Imports System.Net

Public Module Program

    Private Dane As XElement
    Private ReadOnly Sesje As New Dictionary(Of String, String)

    Public Sub Main(ByVal args() As String)
        Dane = XElement.Load(args(0))
        Dim Serwer As New HttpListener
        Serwer.Prefixes.Add(New Uri(args(1)).GetLeftPart(UriPartial.Authority) & "/")
        Serwer.Start()
        Console.WriteLine("Allegro WebAPI stand-in: " & args(1))
        Do
            Obsluz(Serwer.GetContext)
        Loop
    End Sub

    Private Sub Obsluz(ByVal Kontekst As HttpListenerContext)
        Dim Odpowiedz As XElement
        Kontekst.Response.StatusCode = 200
        Try
            Dim Wywolanie As XElement = XElement.Load(Kontekst.Request.InputStream).Elements.First(Function(e) e.Name.LocalName = "Body").Elements.First
            Dim Czesc = Function(Nazwa As String) Wywolanie.Elements.First(Function(e) e.Name.LocalName = Nazwa).Value
            Select Case Wywolanie.Name.LocalName
                Case "doQuerySysStatus"
                    Odpowiedz = Wynik("doQuerySysStatusResponse", Czesc_Tekst("info", "Allegro WebAPI stand-in"), Czesc_Long("ver-key", Dane.@wersja))
                Case "doLogin"
                    ' This stub checks only login, password and local-version against the data
                    ' file; the real service also took a webapi-key and country code and checked
                    ' them, but these are not read here.
                    Odpowiedz = Zaloguj(Czesc("user-login"), Czesc("user-password"), Czesc("local-version"))
                Case "doMyBillingItem"
                    Odpowiedz = Oplaty(Czesc("session-handle"), Czesc("item-id"))
                Case Else
                    Throw New InvalidOperationException("Nieznana operacja " & Wywolanie.Name.LocalName)
            End Select
        Catch ex As Exception
            ' Every failure here becomes a SOAP-ENV:Server fault carrying only the exception
            ' message. The real service put its own ERR_ error codes in faultcode, so a client
            ' that branches on faultcode sees only the generic code from this stub.
            Kontekst.Response.StatusCode = 500
            Odpowiedz = <SOAP-ENV:Fault xmlns:SOAP-ENV="http://schemas.xmlsoap.org/soap/envelope/">
                            <faultcode>SOAP-ENV:Server</faultcode>
                            <faultstring><%= ex.Message %></faultstring>
                        </SOAP-ENV:Fault>
        End Try
        Dim Koperta = <SOAP-ENV:Envelope xmlns:SOAP-ENV="http://schemas.xmlsoap.org/soap/envelope/" xmlns:ns1="urn:AllegroWebApi" xmlns:xsd="http://www.w3.org/2001/XMLSchema" xmlns:xsi="http://www.w3.org/2001/XMLSchema-instance" xmlns:SOAP-ENC="http://schemas.xmlsoap.org/soap/encoding/" SOAP-ENV:encodingStyle="http://schemas.xmlsoap.org/soap/encoding/">
                          <SOAP-ENV:Body><%= Odpowiedz %></SOAP-ENV:Body>
                      </SOAP-ENV:Envelope>
        Dim Bajty() As Byte = Text.Encoding.UTF8.GetBytes(Koperta.ToString(SaveOptions.DisableFormatting))
        Kontekst.Response.ContentType = "text/xml; charset=utf-8"
        Kontekst.Response.OutputStream.Write(Bajty, 0, Bajty.Length)
        Kontekst.Response.Close()
    End Sub

    Private Function Zaloguj(ByVal Login As String, ByVal Haslo As String, ByVal Wersja As String) As XElement
        Dim Konto As XElement = Dane.<konto>.FirstOrDefault(Function(k) k.@login = Login AndAlso k.@haslo = Haslo)
        If Konto Is Nothing Then Throw New UnauthorizedAccessException("Niepoprawny login lub hasło.")
        If Wersja <> Dane.@wersja Then Throw New InvalidOperationException("Niepoprawna wersja (local-version).")
        Dim Sesja As String = Guid.NewGuid.ToString("N")
        SyncLock Sesje
            Sesje(Sesja) = Login
        End SyncLock
        Return Wynik("doLoginResponse", Czesc_Tekst("session-handle-part", Sesja), Czesc_Long("user-id", Konto.@id), Czesc_Long("server-time", DateTimeOffset.UtcNow.ToUnixTimeSeconds))
    End Function

    Private Function Oplaty(ByVal Sesja As String, ByVal Numer As String) As XElement
        Dim Login As String = Nothing
        SyncLock Sesje
            If Not Sesje.TryGetValue(Sesja, Login) Then Throw New UnauthorizedAccessException("Nieprawidłowa sesja.")
        End SyncLock
        Dim Aukcja As XElement = Dane.<aukcja>.FirstOrDefault(Function(a) a.@numer = Numer AndAlso a.@login = Login)
        If Aukcja Is Nothing Then Throw New ArgumentException("Brak aukcji " & Numer & " na koncie " & Login & ".")
        Return Wynik("doMyBillingItemResponse", Tablica("entry-fees", Aukcja.<entry-fee>), Tablica("ending-fees", Aukcja.<ending-fee>))
    End Function

    Private Function Wynik(ByVal Nazwa As String, ByVal ParamArray Czesci() As XElement) As XElement
        Return New XElement(XName.Get(Nazwa, "urn:AllegroWebApi"), Czesci)
    End Function

    Private Function Czesc_Tekst(ByVal Nazwa As String, ByVal Wartosc As String) As XElement
        Return Czesc_Typ(Nazwa, "xsd:string", Wartosc)
    End Function

    Private Function Czesc_Long(ByVal Nazwa As String, ByVal Wartosc As Object) As XElement
        Return Czesc_Typ(Nazwa, "xsd:long", Wartosc)
    End Function

    Private Function Czesc_Typ(ByVal Nazwa As String, ByVal Typ As String, ByVal Wartosc As Object) As XElement
        Return New XElement(Nazwa, New XAttribute(XName.Get("type", "http://www.w3.org/2001/XMLSchema-instance"), Typ), Wartosc)
    End Function

    ''' <summary>An ItemBilling array: bi-name and bi-value (the amount as the service writes it, e.g. "-1,50").</summary>
    Private Function Tablica(ByVal Nazwa As String, ByVal Pozycje As IEnumerable(Of XElement)) As XElement
        Return <<%= Nazwa %> xmlns:SOAP-ENC="http://schemas.xmlsoap.org/soap/encoding/" xmlns:xsi="http://www.w3.org/2001/XMLSchema-instance" SOAP-ENC:arrayType=<%= "ns1:ItemBilling[" & Pozycje.Count & "]" %> xsi:type="SOAP-ENC:Array">
                   <%= From p In Pozycje Select Czesc_Typ("item", "ns1:ItemBilling", {Czesc_Tekst("bi-name", p.@name), Czesc_Tekst("bi-value", p.@value)}) %>
               </>
    End Function

End Module
