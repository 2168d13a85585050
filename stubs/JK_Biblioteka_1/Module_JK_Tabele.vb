' Stand-in for the maker's library JK_Biblioteka_1: the two databases, Sello and Subiekt GT
' (sgt = True), each from its connection string in app.config through DbProviderFactories.
Imports System.Configuration
Imports System.Data.Common

Public Module Module_JK_Tabele

    Public _Wspolpraca_Z_Optima As Boolean
    Public _Sprawdzac_Wersje As Boolean
    Private Polaczenie_Sello As DbConnection
    Private Polaczenie_SGT As DbConnection

    Private Function Otworz(ByVal Nazwa As String) As DbConnection
        Dim Ustawienie As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(Nazwa)
        If Ustawienie Is Nothing Then Throw New ConfigurationErrorsException("Brak połączenia " & Nazwa & " w pliku konfiguracji.")
        Dim Polaczenie As DbConnection = DbProviderFactories.GetFactory(Ustawienie.ProviderName).CreateConnection
        Polaczenie.ConnectionString = Ustawienie.ConnectionString
        Polaczenie.Open()
        Return Polaczenie
    End Function

    ''' <summary>Opens both databases; Tag is False when one fails, after the user is told why.</summary>
    Public Sub Ustal_Connection(ByVal Forma As Form)
        Try
            Polaczenie_Sello = Otworz("Sello")
            Polaczenie_SGT = Otworz("SubiektGT")
            Forma.Tag = True
        Catch ex As Exception
            MessageBox.Show("Nie można połączyć z bazą danych:" & vbNewLine & ex.Message, Forma.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Forma.Tag = False
        End Try
    End Sub

    Private Function Polecenie(ByVal Sql As String, ByVal SGT As Boolean) As DbCommand
        Dim Cmd As DbCommand = IIf(SGT, Polaczenie_SGT, Polaczenie_Sello).CreateCommand
        Cmd.CommandText = Sql
        Return Cmd
    End Function

    Public Function Tabela_Select(ByVal Pola As String, ByVal Tabele As String, ByVal Warunek As String, Optional ByVal Sortowanie As String = "", Optional ByVal SGT As Boolean = False) As DataTable
        Dim Sql As String = "SELECT " & Pola & " FROM " & Tabele
        If Warunek.Trim <> "" Then Sql &= " WHERE " & Warunek
        If Sortowanie.Trim <> "" Then Sql &= " ORDER BY " & Sortowanie
        Dim Tabela As New DataTable
        Using Cmd As DbCommand = Polecenie(Sql, SGT), Czytnik As DbDataReader = Cmd.ExecuteReader
            Tabela.Load(Czytnik)
        End Using
        Return Tabela
    End Function

    Public Function Tabela_WykonajPolecenie(ByVal Sql As String, Optional ByVal SGT As Boolean = False) As Integer
        Using Cmd As DbCommand = Polecenie(Sql, SGT)
            Return Cmd.ExecuteNonQuery
        End Using
    End Function

End Module
