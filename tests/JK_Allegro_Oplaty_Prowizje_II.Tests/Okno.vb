Imports System.Configuration
Imports System.Reflection
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Form1 as the program opens it, on a registry key of its own that each test starts empty.</summary>
Module Okno

    Private Konfiguracja_Gotowa As Boolean

    ''' <summary>
    ''' Mono's System.Web, loaded with the first WebAPI proxy, puts its own configuration system in
    ''' place, which reads the entry program's file: under the test host that is not this
    ''' project's app.config. The test's own configuration is put back once after that.
    ''' </summary>
    Public Sub Ustaw_Konfiguracje()
        If Konfiguracja_Gotowa Then Exit Sub
        Dim Pole As FieldInfo = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static)
        ConfigurationManager.GetSection("connectionStrings")
        Dim Wlasna As Object = Pole.GetValue(Nothing)
        Dim Proxy As New pl.allegro.webapi.AllegroWebApiService
        Pole.SetValue(Nothing, Wlasna)
        Konfiguracja_Gotowa = True
    End Sub

    ''' <summary>
    ''' Under the test host there is no entry program, so the product name that JK_Rejestry
    ''' keys on is its own library's.
    ''' </summary>
    Public Sub Wyczysc_Rejestr()
        Using Klucz As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\" & GetType(JK_Rejestry).Assembly.GetName.Name)
            For Each Nazwa As String In Klucz.GetValueNames
                Klucz.DeleteValue(Nazwa)
            Next
        End Using
    End Sub

    Public Function Otworz() As Form1
        Ustaw_Konfiguracje()
        Dim Forma As New Form1
        Forma.Show()
        Application.DoEvents()
        Return Forma
    End Function

End Module
