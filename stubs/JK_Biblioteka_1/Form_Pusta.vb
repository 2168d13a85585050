' Stand-in for the maker's library JK_Biblioteka_1: the base window of the maker's programs,
' with its status bar and the registry defaults that the derived form lists.
Public Class Form_Pusta
    Inherits Form

    ''' <summary>{registry key, default} pairs, filled by the derived form's constructor.</summary>
    Public DGV_Par_Dodatkowe As New ArrayList
    Public JK_Status_Bar As New Panel
    Public TS_Lewy As New StatusStrip
    Public TSL_Status As New ToolStripStatusLabel("Status")
    Public TSP1 As New ToolStripProgressBar
    Public TSMI_Opcje As New ToolStripMenuItem("Opcje")
    Public _Form_Opcje As New Form
    Public _TitleButton_Autor As New TitleButton
    Public _TitleButton_SprawdzAktualizacje As New TitleButton
    Public _TitleButton_Wyslij_Poczte As New TitleButton
    Public _TitleButton_Konfiguracja As New TitleButton
    Public _TitleButton_Pomoc As New TitleButton

    Public Sub New()
        TS_Lewy.Items.AddRange(New ToolStripItem() {TSMI_Opcje, TSL_Status, TSP1})
        JK_Status_Bar.Controls.Add(TS_Lewy)
        JK_Status_Bar.AutoSize = True
        JK_Status_Bar.AutoSizeMode = AutoSizeMode.GrowAndShrink
        JK_Status_Bar.Dock = DockStyle.Bottom
        Controls.Add(JK_Status_Bar)
    End Sub

    ''' <summary>Writes each missing key's default before the derived form's Load handler runs.</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        For Each Para As Object() In DGV_Par_Dodatkowe
            If Not JK_Rejestry.Rejestr_Czy_jest(Para(0)) Then JK_Rejestry.Rejestr_Zapisz(Para(0), Para(1))
        Next
        MyBase.OnLoad(e)
    End Sub

End Class

''' <summary>A button on the window's title bar; _Button_Nr is its place, 0 for none.</summary>
Public Class TitleButton
    Public _Button_Nr As Integer
End Class
