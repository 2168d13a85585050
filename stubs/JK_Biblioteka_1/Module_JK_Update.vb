' Stand-in for the maker's library JK_Biblioteka_1: the licence check. Its server can't be had,
' so this stand-in always refuses: the program stays in demo.
Public Module Module_JK_Update

    Public Function JK_Czy_Demo() As Boolean
        Return True
    End Function

End Module
