' Stand-in for the maker's library JK_Biblioteka_1: the window that lists a run's errors.
Public Class Form_Status
    Inherits Form

    Friend RTB_Opis As New RichTextBox
    Public Button_Zamknij As New Button

    Public Sub New()
        Text = "Status"
        ClientSize = New Size(420, 300)
        RTB_Opis.Name = "RTB_Opis"
        RTB_Opis.ReadOnly = True
        RTB_Opis.Dock = DockStyle.Fill
        Button_Zamknij.Text = "Zamknij"
        Button_Zamknij.Dock = DockStyle.Bottom
        Button_Zamknij.Enabled = False
        AddHandler Button_Zamknij.Click, Sub() Close()
        Controls.Add(RTB_Opis)
        Controls.Add(Button_Zamknij)
    End Sub

    ''' <summary>Adds a line; a leading "#C" is not shown and makes the line red.</summary>
    Public Sub Dodaj_Opis(ByVal Opis As String)
        Dim Czerwony As Boolean = Opis.StartsWith("#C")
        RTB_Opis.SelectionStart = RTB_Opis.TextLength
        RTB_Opis.SelectionColor = IIf(Czerwony, Color.Red, RTB_Opis.ForeColor)
        RTB_Opis.AppendText(IIf(Czerwony, Opis.Substring(2), Opis) & vbNewLine)
    End Sub

End Class
