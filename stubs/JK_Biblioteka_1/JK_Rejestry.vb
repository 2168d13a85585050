' Stand-in for the maker's library JK_Biblioteka_1: the program's settings under
' HKEY_CURRENT_USER\Software\<product name>.
Imports Microsoft.Win32

Public Module JK_Rejestry

    Private Function Klucz() As RegistryKey
        Return Registry.CurrentUser.CreateSubKey("Software\" & Application.ProductName)
    End Function

    Public Function Rejestr_Czy_jest(ByVal Nazwa As String) As Boolean
        Using K As RegistryKey = Klucz()
            Return K.GetValue(Nazwa) IsNot Nothing
        End Using
    End Function

    Public Sub Rejestr_Zapisz(ByVal Nazwa As String, ByVal Wartosc As Object)
        Using K As RegistryKey = Klucz()
            K.SetValue(Nazwa, Wartosc.ToString)
        End Using
    End Sub

    Public Function Rejestr_Odczytaj(ByVal Nazwa As String) As Object
        Using K As RegistryKey = Klucz()
            Return K.GetValue(Nazwa, "")
        End Using
    End Function

    ''' <summary>Records where the program runs from.</summary>
    Public Sub Rejestr_Dopisz_PATH()
        Rejestr_Zapisz("PATH", Application.StartupPath)
    End Sub

End Module
