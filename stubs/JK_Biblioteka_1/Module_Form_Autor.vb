' Stand-in for the maker's library JK_Biblioteka_1: the licence held, always the lowest.
Public Module Module_Form_Autor

    Public _Licencja_Wersja As String = "Demo"
    Public _Licencja_WersjaNr As Integer = 0

End Module
