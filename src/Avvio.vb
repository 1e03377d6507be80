''' <summary>
''' Start of the program: the language dialog, then the wizard in the chosen language.
''' </summary>
Module Avvio
    'file .ini del programma
    Public Const sezGenerale As String = "GENERAL"
    Public Const keyLang As String = "LANGUAGE"
    Public Const keyWkDir As String = "WORKING FOLDER"
    Public Const keyUpdate As String = "UPDATE FEED"
    Public Const keyUpdateName As String = "UPDATE FEED ROOT"

    Public Sub Main()
        Application.EnableVisualStyles()
        Dim cartella As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Dratefen", "Easy_ZE")
        Directory.CreateDirectory(cartella)
        Dim ini As String = Path.Combine(cartella, "Easy_ZE.ini")
        Dim f As New frmSelezioneLinguaggio(INI_LEGGI(ini, sezGenerale, keyLang, "en"))
        If f.ShowDialog() = DialogResult.OK Then
            INI_SCRIVI(ini, sezGenerale, keyLang, f.cult)
            Application.Run(New Procedura_guidata)
        End If
    End Sub
End Module
