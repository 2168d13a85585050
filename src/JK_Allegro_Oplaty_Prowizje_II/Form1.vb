' Runs a periodic import of auction billing data from the Allegro WebAPI into a local database,
' then rolls the totals up into the goods table. Each run is started by Timer1 or Button1. It logs
' into up to four stored accounts in turn with Zaloguj_Allegro, and for each session obtained,
' Pobierz_Dane writes per-auction fee values into au__Auction. It then sums those values per
' product over a chosen number of days and writes net amounts into three configurable tw__towar
' columns. Settings come from registry entries through JK_Rejestry, the login and fetch methods
' share the sessionHandle field, and Timer2 drives a countdown label between runs.
Imports JK_Allegro_Oplaty_Prowizje_II.pl.allegro.webapi
Imports System.Text.RegularExpressions
Imports JK_Biblioteka_1
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.Web.Services.Description
Imports System.Xml.Serialization
Imports System.Collections
Namespace Global.JK_Allegro_Oplaty_Prowizje_II
Public Class Form1
    Inherits Form_Pusta

    ''' <summary>
    ''' Countdown shown by Timer2 until the next run. Timer1_Tick, CheckBox1_CheckedChanged and
    ''' NumericUpDown1_ValueChanged reset it to NumericUpDown1's value.
    ''' </summary>
    Public __czas As Int64
    ''' <summary>
    ''' Rechecked at the start of each run. While it stays True, a run does no import and switches
    ''' automatic runs off.
    ''' </summary>
    Public demo As Boolean = True
    ''' <summary>
    ''' True only while Form1_Load assigns the NumericUpDown values. This keeps their ValueChanged
    ''' handlers from writing those same values back to the registry.
    ''' </summary>
    Public _load As Boolean = True
    ''' <summary>
    ''' Replaced by a new instance whenever an error is to be reported and the current one is not
    ''' visible, so a closed window is reopened rather than reused.
    ''' </summary>
    Public Form_Status As New Form_Status
    Private webapiKey As String = "YOUR_WEBAPI_KEY"
    ''' <summary>
    ''' Set by Zaloguj_Allegro and read by Pobierz_Dane for the account logged in just before. It is
    ''' set to Nothing when a login throws.
    ''' </summary>
    Private sessionHandle As String
    Private service As New pl.allegro.webapi.AllegroWebApiService
    Private accountStructTable() As pl.allegro.webapi.MyAccountStruct2

    ''' <summary>
    ''' Loads settings from the registry into the controls, sets the timer interval, and decides
    ''' which of the four account checkboxes can be used.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        AddHandler Button1.MouseEnter, AddressOf JK_Biblioteka_1.JK_Funkcje_Graficzne.JK_MouseEnter
        AddHandler Button1.MouseLeave, AddressOf JK_Biblioteka_1.JK_Funkcje_Graficzne.JK_MouseLeave

        Timer2.Enabled = True
        TSL_Status.Visible = True
        JK_Status_Bar.Visible = True
        TSMI_Opcje.Visible = False
        demo = Module_JK_Update.JK_Czy_Demo()
        Me.Text = "Allegro -> Sello Opłaty i Prowizje II [" & Module_Form_Autor._Licencja_Wersja & " ver." & My.Application.Info.Version.ToString & "]" & IIf(demo, "  wersja demo", "")

        ' Gives the interval a default of 1 on first start, so the read two lines below has a
        ' value.
        If Not JK_Rejestry.Rejestr_Czy_jest("Interwal") Then JK_Rejestry.Rejestr_Zapisz("Interwal", 1)
        NumericUpDown2.Value = JK_Rejestry.Rejestr_Odczytaj("Ile pobierać ostatnich dni (max.60)")
        NumericUpDown1.Value = JK_Rejestry.Rejestr_Odczytaj("Interwal")

        ' NumericUpDown1's value is multiplied by 60 000 ms. For example, a value of 1 gives 60
        ' 000 ms between Timer1 ticks.
        Timer1.Interval = NumericUpDown1.Value * 1000 * 60
        __czas = NumericUpDown1.Value
        Timer1.Enabled = True
        _load = False

        ' Setting True and then False fires CheckedChanged twice. The net effect is that both
        ' timers are disabled, the countdown label is hidden and the status shows the paused text,
        ' overriding the Enabled = True above.
        CheckBox1.Checked = True : CheckBox1.Checked = False

        ' An account label shows "brak konta" when its stored login is empty or still the
        ' placeholder text. The tests below compare against that text.
        CheckBox_L1.Text = IIf(JK_Rejestry.Rejestr_Odczytaj("Login1 Allegro").ToString.Trim = "tu wpisz swój login" Or JK_Rejestry.Rejestr_Odczytaj("Login1 Allegro").ToString.Trim = "", "brak konta", JK_Rejestry.Rejestr_Odczytaj("Login1 Allegro").ToString.Trim)
        CheckBox_L2.Text = IIf(JK_Rejestry.Rejestr_Odczytaj("Login2 Allegro").ToString.Trim = "tu wpisz swój login" Or JK_Rejestry.Rejestr_Odczytaj("Login2 Allegro").ToString.Trim = "", "brak konta", JK_Rejestry.Rejestr_Odczytaj("Login2 Allegro").ToString.Trim)
        CheckBox_L3.Text = IIf(JK_Rejestry.Rejestr_Odczytaj("Login3 Allegro").ToString.Trim = "tu wpisz swój login" Or JK_Rejestry.Rejestr_Odczytaj("Login3 Allegro").ToString.Trim = "", "brak konta", JK_Rejestry.Rejestr_Odczytaj("Login3 Allegro").ToString.Trim)
        CheckBox_L4.Text = IIf(JK_Rejestry.Rejestr_Odczytaj("Login4 Allegro").ToString.Trim = "tu wpisz swój login" Or JK_Rejestry.Rejestr_Odczytaj("Login4 Allegro").ToString.Trim = "", "brak konta", JK_Rejestry.Rejestr_Odczytaj("Login4 Allegro").ToString.Trim)

        ' Each account needs a minimum licence number: 0 for the first, then 2, 3 and 4. A licence
        ' of 1 therefore unlocks only the first account, the same as 0.
        If Module_Form_Autor._Licencja_WersjaNr >= 0 And Not CheckBox_L1.Text = "brak konta" Then
            CheckBox_L1.Enabled = True : CheckBox_L1.Checked = True
        Else
            CheckBox_L1.Enabled = False : CheckBox_L1.Checked = False
        End If

        If Module_Form_Autor._Licencja_WersjaNr >= 2 And Not CheckBox_L2.Text = "brak konta" Then
            CheckBox_L2.Enabled = True : CheckBox_L2.Checked = True
        Else
            CheckBox_L2.Enabled = False : CheckBox_L2.Checked = False
        End If

        If Module_Form_Autor._Licencja_WersjaNr >= 3 And Not CheckBox_L3.Text = "brak konta" Then
            CheckBox_L3.Enabled = True : CheckBox_L3.Checked = True
        Else
            CheckBox_L3.Enabled = False : CheckBox_L3.Checked = False
        End If

        If Module_Form_Autor._Licencja_WersjaNr >= 4 And Not CheckBox_L4.Text = "brak konta" Then
            CheckBox_L4.Enabled = True : CheckBox_L4.Checked = True
        Else
            CheckBox_L4.Enabled = False : CheckBox_L4.Checked = False
        End If
        JK_Rejestry.Rejestr_Dopisz_PATH()

    End Sub



    ''' <summary>
    ''' Builds the list of setting names with their default values, then sets up the database
    ''' connection. If the connection step leaves Tag False, the process ends before the form is
    ''' shown.
    ''' </summary>
    Public Sub New()

        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Each entry pairs a setting name with a default. The names match the registry keys this
        ' class reads, for example "Pole SGT suma" and "Login1 Allegro".
        DGV_Par_Dodatkowe = New ArrayList

        DGV_Par_Dodatkowe.Add(New String() {"Pole SGT suma", "tw_Pole4"})
        DGV_Par_Dodatkowe.Add(New String() {"Pole SGT opłat", "tw_Pole5"})
        DGV_Par_Dodatkowe.Add(New String() {"Pole SGT prowizji", "tw_Pole6"})
        ' This entry is an Object array so its default stays the integer 60, which is loaded into
        ' NumericUpDown2.
        DGV_Par_Dodatkowe.Add(New Object() {"Ile pobierać ostatnich dni (max.60)", 60})
        DGV_Par_Dodatkowe.Add(New String() {"Nazwa pola Prowizji Sello", "au_Fee"})
        DGV_Par_Dodatkowe.Add(New String() {"Nazwa pola Opłat Sello", "au_Commission"})


        DGV_Par_Dodatkowe.Add(New String() {"Login1 Allegro", "tu wpisz swój login"})
        DGV_Par_Dodatkowe.Add(New String() {"Hasło1 Allegro", "tu wpisz swoje hasło"})
        DGV_Par_Dodatkowe.Add(New String() {"Login2 Allegro", "tu wpisz swój login"})
        DGV_Par_Dodatkowe.Add(New String() {"Hasło2 Allegro", "tu wpisz swoje hasło"})
        DGV_Par_Dodatkowe.Add(New String() {"Login3 Allegro", "tu wpisz swój login"})
        DGV_Par_Dodatkowe.Add(New String() {"Hasło3 Allegro", "tu wpisz swoje hasło"})
        DGV_Par_Dodatkowe.Add(New String() {"Login4 Allegro", "tu wpisz swój login"})
        DGV_Par_Dodatkowe.Add(New String() {"Hasło4 Allegro", "tu wpisz swoje hasło"})

        _TitleButton_Autor._Button_Nr = 0
        _TitleButton_SprawdzAktualizacje._Button_Nr = 0
        _TitleButton_Wyslij_Poczte._Button_Nr = 0
        _TitleButton_Konfiguracja._Button_Nr = 0
        _TitleButton_Pomoc._Button_Nr = 0


        Module_JK_Tabele._Wspolpraca_Z_Optima = False
        Module_JK_Tabele._Sprawdzac_Wersje = True
        Module_JK_Tabele.Ustal_Connection(Me)
        ' End terminates the whole application, not just this form.
        If Me.Tag = False Then End
    End Sub


    ''' <summary>
    ''' One import run. It locks the UI, optionally fetches fees for each enabled account,
    ''' optionally aggregates them into tw__towar, then restores the timers and UI according to
    ''' CheckBox1. Button1 also calls it directly.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim _Status As String = TSL_Status.Text

        Me.Refresh()
        TSP1.Visible = False : TS_Lewy.Refresh()
        ' Both timers and the settings panel are disabled for the duration of the run. The block
        ' at the end re-enables them according to CheckBox1.
        Timer1.Enabled = False
        Timer2.Enabled = False
        TableLayoutPanel1.Enabled = False
        Label_kolejne.Visible = False
        ' Demo mode is checked again on each run. If it still holds, the status text is restored,
        ' automatic runs are switched off, and the method returns before any import.
        If demo Then
            demo = Module_JK_Update.JK_Czy_Demo()
            If demo Then
                TSP1.Visible = False
                TSL_Status.Text = _Status
                CheckBox1.Checked = False
                Timer1.Enabled = CheckBox1.Checked
                Timer2.Enabled = CheckBox1.Checked
                TableLayoutPanel1.Enabled = True
                Exit Sub
            End If
        End If

        TS_Lewy.Refresh()
        If Not demo Then
            ' The fetch phase runs only when at least one of the two fee columns is to be filled.
            ' This also means Pobierz_Dane is never called with both of those boxes clear.
            If CheckBox2.Checked Or CheckBox3.Checked Then
                TSL_Status.Visible = True
                TSL_Status.Text = "Status - import danych..."
                TS_Lewy.Refresh()
                Me.Refresh()

                If Module_Form_Autor._Licencja_WersjaNr >= 0 Then
                    If CheckBox_L1.Checked Then
                        ' An account is used only if its login is non-empty, is not "XXX" in any
                        ' case, and is not the placeholder text.
                        If (JK_Rejestry.Rejestr_Odczytaj("Login" & 1 & " Allegro").ToString.Trim <> "" And JK_Rejestry.Rejestr_Odczytaj("Login" & 1 & " Allegro").ToString.ToUpper <> "XXX" And JK_Rejestry.Rejestr_Odczytaj("Login" & 1 & " Allegro") <> "tu wpisz swój login") Then
                            ' Login must come before the fetch, because Pobierz_Dane reads the
                            ' sessionHandle field that Zaloguj_Allegro sets. If the login fails,
                            ' the field is cleared and the fetch is skipped.
                            Zaloguj_Allegro(JK_Rejestry.Rejestr_Odczytaj("Login" & 1 & " Allegro").ToString.Trim, JK_Rejestry.Rejestr_Odczytaj("Hasło" & 1 & " Allegro").ToString.Trim)
                            Pobierz_Dane(JK_Rejestry.Rejestr_Odczytaj("Login" & 1 & " Allegro").ToString.Trim)
                        End If
                    End If
                End If

                If Module_Form_Autor._Licencja_WersjaNr >= 2 Then
                    If CheckBox_L2.Checked Then
                        If (JK_Rejestry.Rejestr_Odczytaj("Login" & 2 & " Allegro").ToString.Trim <> "" And JK_Rejestry.Rejestr_Odczytaj("Login" & 2 & " Allegro").ToString.ToUpper <> "XXX" And JK_Rejestry.Rejestr_Odczytaj("Login" & 2 & " Allegro") <> "tu wpisz swój login") Then
                            Zaloguj_Allegro(JK_Rejestry.Rejestr_Odczytaj("Login" & 2 & " Allegro").ToString.Trim, JK_Rejestry.Rejestr_Odczytaj("Hasło" & 2 & " Allegro").ToString.Trim)
                            Pobierz_Dane(JK_Rejestry.Rejestr_Odczytaj("Login" & 2 & " Allegro").ToString.Trim)
                        End If
                    End If
                End If

                If Module_Form_Autor._Licencja_WersjaNr >= 3 Then
                    If CheckBox_L3.Checked Then
                        If (JK_Rejestry.Rejestr_Odczytaj("Login" & 3 & " Allegro").ToString.Trim <> "" And JK_Rejestry.Rejestr_Odczytaj("Login" & 3 & " Allegro").ToString.ToUpper <> "XXX" And JK_Rejestry.Rejestr_Odczytaj("Login" & 3 & " Allegro") <> "tu wpisz swój login") Then
                            Zaloguj_Allegro(JK_Rejestry.Rejestr_Odczytaj("Login" & 3 & " Allegro").ToString.Trim, JK_Rejestry.Rejestr_Odczytaj("Hasło" & 3 & " Allegro").ToString.Trim)
                            Pobierz_Dane(JK_Rejestry.Rejestr_Odczytaj("Login" & 3 & " Allegro").ToString.Trim)
                        End If
                    End If
                End If

                If Module_Form_Autor._Licencja_WersjaNr >= 4 Then

                    If CheckBox_L4.Checked Then
                        If (JK_Rejestry.Rejestr_Odczytaj("Login" & 4 & " Allegro").ToString.Trim <> "" And JK_Rejestry.Rejestr_Odczytaj("Login" & 4 & " Allegro").ToString.ToUpper <> "XXX" And JK_Rejestry.Rejestr_Odczytaj("Login" & 4 & " Allegro") <> "tu wpisz swój login") Then
                            Zaloguj_Allegro(JK_Rejestry.Rejestr_Odczytaj("Login" & 4 & " Allegro").ToString.Trim, JK_Rejestry.Rejestr_Odczytaj("Hasło" & 4 & " Allegro").ToString.Trim)
                            Pobierz_Dane(JK_Rejestry.Rejestr_Odczytaj("Login" & 4 & " Allegro").ToString.Trim)
                        End If
                    End If

                End If

            End If

            ' Aggregation phase. For every tw__towar row with tw_rodzaj = 1, it sums the selected
            ' auction fee columns and writes the result into the three configured columns, or
            ' zeroes them when no auctions match.
            If CheckBox_Con.Checked Or CheckBox_Fee.Checked Then

                Dim Zap As DataTable = Module_JK_Tabele.Tabela_Select("*", "tw__towar", "tw_rodzaj=1", , True)
                ' Builds "sum(col) as col" for both configured auction columns. Each aliased total
                ' can then be read back by the same column name from the first result row.
                Dim Pole_Sell As String = "sum(" & JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Opłat Sello").ToString.Trim & ") as " & JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Opłat Sello").ToString.Trim & " , " & "sum(" & JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Prowizji Sello").ToString.Trim & ") as " & JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Prowizji Sello").ToString.Trim
                Dim licznik As Integer = 0
                Dim Pole_SGT_Suma As String
                Dim Pole_SGT_Oplat As String
                Dim Pole_SGT_Prowizji As String
                Me.Refresh()
                Pole_SGT_Suma = JK_Rejestry.Rejestr_Odczytaj("Pole SGT suma")
                Pole_SGT_Oplat = JK_Rejestry.Rejestr_Odczytaj("Pole SGT opłat")
                Pole_SGT_Prowizji = JK_Rejestry.Rejestr_Odczytaj("Pole SGT prowizji")

                For Each tw As DataRow In Zap.Rows
                    licznik += 1
                    ' Joins items to auctions whose end date falls within the last NumericUpDown3
                    ' days and whose two amounts do not add to zero. It groups by external item id
                    ' and keeps only the group equal to this product's TW_ID, so at most one row
                    ' returns.
                    Dim DT As DataTable = Module_JK_Tabele.Tabela_Select(Pole_Sell, "it__Item LEFT OUTER JOIN au__Auction ON it__Item.it_Id = au__Auction.au_ProductId", " (au__Auction.au_endDate <= GETDATE() ) AND  (au__Auction.au_endDate >= GETDATE() - " & Me.NumericUpDown3.Value & ") AND (au__Auction.au_Commission + au__Auction.au_Fee <> 0) GROUP BY it__Item.it_ExternalItemId HAVING      (it__Item.it_ExternalItemId = " & tw("TW_ID") & ")")
                    Dim Pole4 As Double = 0
                    If DT.Rows.Count > 0 Then
                        Dim Wartosc As Double = 0
                        Dim Wartosc2 As Double = 0

                        ' Wartosc holds the total read through the "Nazwa pola Prowizji Sello"
                        ' setting, and Wartosc2 the one read through "Nazwa pola Opłat Sello".
                        ' Pole4 adds whichever of the two are selected.
                        If CheckBox_Con.Checked Then
                            Pole4 += DT.Rows(0).Item(JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Prowizji Sello").ToString.Trim)
                            Wartosc += DT.Rows(0).Item(JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Prowizji Sello").ToString.Trim)
                        End If

                        If CheckBox_Fee.Checked Then
                            Pole4 += DT.Rows(0).Item(JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Opłat Sello").ToString.Trim)
                            Wartosc2 += DT.Rows(0).Item(JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Opłat Sello").ToString.Trim)
                        End If

                        ' Each total is divided by 1.23 and rounded to 2 places. For example,
                        ' 12.30 becomes 10. A comma decimal separator is replaced with a dot so
                        ' the number is valid in the SQL text. Wartosc goes to the "Pole SGT
                        ' opłat" column and Wartosc2 to "Pole SGT prowizji".
                        Module_JK_Tabele.Tabela_WykonajPolecenie("UPDATE  tw__towar  SET  " & Pole_SGT_Suma & " = " & Replace(Math.Round(Pole4 / 1.23, 2), ",", ".") & ",  " & Pole_SGT_Oplat & " = " & Replace(Math.Round(Wartosc / 1.23, 2), ",", ".") & ",  " & Pole_SGT_Prowizji & " = " & Replace(Math.Round(Wartosc2 / 1.23, 2), ",", ".") & " where tw_id = " & tw("TW_ID"), True)

                        TSL_Status.Text = "Status - import opłat SELLO -> SGT  towaru " & tw("tw_symbol") & " (" & licznik & " z " & Zap.Rows.Count & ")"
                        TS_Lewy.Refresh()
                        Application.DoEvents()
                    Else
                        ' A product with no matching auctions gets all three columns reset. This
                        ' ensures values from an earlier run do not remain.
                        Module_JK_Tabele.Tabela_WykonajPolecenie("UPDATE  tw__towar  SET  " & Pole_SGT_Suma & " = '0.00', " & Pole_SGT_Oplat & " = '0.00', " & Pole_SGT_Prowizji & " = '0.00'  where tw_id = " & tw("TW_ID"), True)

                        TSL_Status.Text = "Status - zerowanie opłat SELLO -> SGT  towaru " & tw("tw_symbol") & " (" & licznik & " z " & Zap.Rows.Count & ")"
                        TS_Lewy.Refresh()
                        Application.DoEvents()
                    End If

                Next


            End If
        End If

        ' Restores timers, countdown and panel. Whether automatic runs continue depends only on
        ' CheckBox1, so after a manual run from Button1 they follow that box.
        TSL_Status.Text = "Status " & IIf(CheckBox1.Checked, " - oczekiwanie na import ", " - oczekiwanie na import wstrzymane")
        Timer1.Enabled = CheckBox1.Checked
        Timer2.Enabled = CheckBox1.Checked
        __czas = NumericUpDown1.Value
        TableLayoutPanel1.Enabled = True
        Label_kolejne.Visible = CheckBox1.Checked

    End Sub

    ''' <summary>
    ''' Shows the current countdown value and then decrements it, so the label lags the counter by
    ''' one step.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Label_kolejne.Text = "Kojejny import za " & __czas & " godzin."
        __czas -= 1
        Label_kolejne.Refresh()
    End Sub

    ''' <summary>
    ''' Turns automatic runs on or off and restarts the countdown from the interval value.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        Timer1.Enabled = CheckBox1.Checked
        Timer2.Enabled = CheckBox1.Checked
        __czas = NumericUpDown1.Value
        Label_kolejne.Text = "Kojejny import za " & __czas & " godzin."
        Label_kolejne.Visible = CheckBox1.Checked
        TSL_Status.Text = "Status " & IIf(CheckBox1.Checked, " - oczekiwanie na import ", " - oczekiwanie na import wstrzymane")
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Skipped during Form1_Load so loading the stored value does not save it again.
        If _load Then Exit Sub

        ' Uses the same minutes-to-milliseconds rule as Form1_Load. The new interval is saved
        ' under "Interwal" so the next start reuses it.
        Timer1.Interval = NumericUpDown1.Value * 1000 * 60
        __czas = NumericUpDown1.Value

        Label_kolejne.Text = "Kojejny import za " & __czas & " godzin."

        JK_Rejestry.Rejestr_Zapisz("Interwal", NumericUpDown1.Value)

    End Sub

    ''' <summary>
    ''' Runs an import immediately through the same routine as the timer.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1_Tick(sender, e)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        If _load Then Exit Sub

        JK_Rejestry.Rejestr_Zapisz("Ile pobierać ostatnich dni (max.60)", NumericUpDown2.Value)

    End Sub

    ''' <summary>
    ''' For one account, finds its ended auctions in the local database and asks the WebAPI for each
    ''' auction's billing. It then writes the fee amounts back into au__Auction, using the session
    ''' left by Zaloguj_Allegro.
    ''' </summary>
    Private Sub Pobierz_Dane(ByVal _UserLogin As String)
        Dim endingFees() As pl.allegro.webapi.ItemBilling
        Dim entryFees As Object
        ' No session after a failed login: nothing is fetched under another account's handle.
        If sessionHandle Is Nothing Then Exit Sub

        TSL_Status.Text = "Status - import danych z konta " & _UserLogin & " ..."
        TS_Lewy.Refresh()
        Me.Refresh()

        Dim SelectFields As String = " au__Auction.au_Number"
        Dim SelectTables As String = "au__Auction INNER JOIN reg__Registration ON au__Auction.au_RegId = reg__Registration.reg_Id"
        ' Limits the rows to auctions of this username that ended within the last NumericUpDown2
        ' days and have au_State = 4. Single quotes in the login are doubled so they stay inside
        ' the N'...' literal.
        Dim SelectCondition As String = "(au__Auction.au_EndDate <= GETDATE()) AND (au__Auction.au_EndDate >= GETDATE() - " & NumericUpDown2.Value & ") AND (reg__Registration.reg_Username = N'" & Replace(_UserLogin.Trim, "'", "''") & "') AND (au__Auction.au_State = 4)"
        Dim SelectSort As String = "au__Auction.au_EndDate DESC"
        Dim Dane_Aukcja_Allegro_Sello As DataTable = Module_JK_Tabele.Tabela_Select(SelectFields, SelectTables, SelectCondition, SelectSort)
        For Each De As DataRow In Dane_Aukcja_Allegro_Sello.Rows

            Dim _nr_aukcji As Long = De.Item("au_Number")
            Try

                TSL_Status.Text = "Status - import danych z konta " & _UserLogin & " dla aukcji " & _nr_aukcji
                TS_Lewy.Refresh()
                Me.Refresh()

                ' The returned value supplies the "Prowizji" column and the endingFees array
                ' supplies the "Opłat" column. Only element 0 of each is used.
                entryFees = service.doMyBillingItem(sessionHandle, _nr_aukcji, "S", endingFees)
                Dim Tekst As String = ""

                ' Amounts are stored without sign and with a dot separator. For example, a bivalue
                ' of "-1,50" is written as '1.50'.
                If CheckBox2.Checked Then Tekst &= JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Opłat Sello").ToString.Trim & " ='" & Replace(Replace(Replace(endingFees(0).bivalue, ",", "."), "-", ""), "'", "''") & "'"
                If CheckBox3.Checked Then Tekst &= IIf(Tekst = "", "", " , ") & JK_Rejestry.Rejestr_Odczytaj("Nazwa pola Prowizji Sello").ToString.Trim & " ='" & Replace(Replace(Replace(entryFees(0).bivalue, ",", "."), "-", ""), "'", "''") & "'"
                ' Tekst is never empty here, because this method is reached only when CheckBox2 or
                ' CheckBox3 is checked.
                Module_JK_Tabele.Tabela_WykonajPolecenie("UPDATE  au__Auction  SET  " & Tekst & " where au_Number = " & _nr_aukcji)
            Catch ex As Exception
                ' An error on one auction is logged to the status window and the loop continues
                ' with the next auction number.
                If Not Form_Status.Visible Then
                    Form_Status = New Form_Status
                    Form_Status.Show()
                    Form_Status.Button_Zamknij.Enabled = True
                End If
                Form_Status.Dodaj_Opis("#CBłąd pobierania danych o aukcji: " & De("au_Number") & vbNewLine & vbNewLine & ex.Message)
            End Try
        Next

        TSL_Status.Text = "Status " & IIf(CheckBox1.Checked, " - oczekiwanie na import ", " - oczekiwanie na import wstrzymane")
    End Sub

    ''' <summary>
    ''' Logs one account into the WebAPI and stores the returned handle in sessionHandle. On any
    ''' exception it leaves sessionHandle Nothing and reports the failed login in the status window.
    ''' </summary>
    Private Sub Zaloguj_Allegro(ByVal _UserLogin As String, ByVal _UserPass As String)

        TSL_Status.Text = "Status - logowanie do konta " & _UserLogin & " Allegro  ..."
        TS_Lewy.Refresh()
        Me.Refresh()

        Dim _version As Long = 0
        Dim _serverTime As Long = 0
        Dim countryCode As Long = 1
        Dim ver_key As Long
        Try
            ' ver_key is passed to this status query first and then to doLogin. The login
            ' therefore receives whatever value the query leaves in it.
            service.doQuerySysStatus(4, countryCode, webapiKey, ver_key)

            ' On failure sessionHandle is cleared in the Catch below.
            sessionHandle = service.doLogin(_UserLogin, _UserPass, countryCode, webapiKey, ver_key, _version, _serverTime)


        Catch ex As Exception
            sessionHandle = Nothing
            If Not Form_Status.Visible Then
                Form_Status = New Form_Status
                Form_Status.Show()
                Form_Status.Button_Zamknij.Enabled = True
            End If
            Form_Status.Dodaj_Opis("#CBłąd logowania konta: " & _UserLogin & vbNewLine & vbNewLine & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Has no body. NumericUpDown3 is read directly by the aggregation query in Timer1_Tick and,
    ''' unlike the other two numeric fields, is not stored in the registry.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged

    End Sub
End Class
End Namespace
