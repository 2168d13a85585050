' Stand-in for the maker's library JK_Biblioteka_1: a button's hover look, the border colour
' that its FlatAppearance names.
Public Module JK_Funkcje_Graficzne

    Public Sub JK_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        CType(sender, Button).FlatStyle = FlatStyle.Flat
    End Sub

    Public Sub JK_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        CType(sender, Button).FlatStyle = FlatStyle.Standard
    End Sub

End Module
