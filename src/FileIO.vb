Module FileIO

    ' The chosen flash file is kept beside the program: its full path on the first line and its
    ' file name on the second.
    Private ReadOnly Settings_Datei As String = Path.Combine(Path.GetDirectoryName(GetType(FileIO).Assembly.Location), "Settings.txt")

    Public Sub Settings_laden()
        If File.Exists(Settings_Datei) Then
            Dim Zeilen() As String = File.ReadAllLines(Settings_Datei)
            Main.Dateipfad = Zeilen(0)
            Main.Dateiname = Zeilen(1)
        End If
    End Sub

    Public Sub Settings_speichern()
        File.WriteAllLines(Settings_Datei, New String() {Main.Dateipfad, Main.Dateiname})
    End Sub

End Module
