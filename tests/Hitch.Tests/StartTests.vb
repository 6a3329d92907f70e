''' <summary>
''' Startup tests on Hitch's own entry point. Each test checks what the main window shows and keeps
''' running before any unit appears, whether a saved flash file returns after a restart, and that
''' closing stops the search timers. Every test starts with the unit unplugged.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_ohne_Einheit_zeigt_nur_Daten_und_wartet()
        ' Deleting Settings.txt ensures no flash file from an earlier run is loaded, which would
        ' enable the flash button and change the title.
        File.Delete(Programm.Settings_Datei)
        Using p As New Programm(False)
            Assert.Equal(New String() {"Daten"}, p.Lesen(Function(f) f.Tab1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray()))
            Assert.True(p.Lesen(Function(f) f.Daten_Tab.Visible AndAlso f.GroupBox3.Visible AndAlso f.GroupBox4.Visible AndAlso f.GroupBox6.Visible))
            Assert.Equal("Warten auf HitchSignal Elektronik...", p.Lesen(Function(f) f.Status_lbl.Text))
            Assert.Equal("Zalvovia-Electronics HitchSignal Diagnostic Tool", p.Lesen(Function(f) f.Text))
            Assert.False(p.Lesen(Function(f) f.Software_flashen_btn.Enabled))
            ' The progress bar fills to 10, then the search runs and it starts again.
            Assert.True(p.Bis(Function(f) f.Progress_Bar.Value = 10))
            ' A value below 10 after reaching 10 shows the bar restarted after a search instead of
            ' stopping.
            Assert.True(p.Bis(Function(f) f.Progress_Bar.Value < 10))
            Assert.Equal("Warten auf HitchSignal Elektronik...", p.Lesen(Function(f) f.Status_lbl.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Gespeicherte_Flashdatei_kommt_beim_naechsten_Start_wieder()
        Try
            Using p As New Programm(False)
                p.Lesen(Function(f)
                            f.Dateipfad = "/daten/HitchSignal v2.bin"
                            f.Dateiname = "HitchSignal v2.bin"
                            ' Runs on the window thread inside Lesen. It writes the path and name
                            ' into the Settings.txt beside the assembly, the same file the second
                            ' start reads.
                            FileIO.Settings_speichern()
                            Return True
                        End Function)
            End Using
            Using p As New Programm(False)
                Assert.Equal("/daten/HitchSignal v2.bin", p.Lesen(Function(f) f.Dateipfad))
                ' The leading space checks that the title ends with a separator followed by the
                ' saved file name.
                Assert.EndsWith(" HitchSignal v2.bin", p.Lesen(Function(f) f.Text))
                Assert.True(p.Lesen(Function(f) f.Software_flashen_btn.Enabled))
            End Using
        Finally
            ' Done in Finally so that a failed assertion still removes the file and later tests
            ' start without a saved flash file.
            File.Delete(Programm.Settings_Datei)
        End Try
    End Sub

    <Fact>
    Public Sub Schliessen_haelt_die_Suche_an()
        Using p As New Programm(False)
            Dim Laufend As Boolean = True
            p.Lesen(Function(f)
                        ' Close runs inside the Invoke, so FormClosed fires and records both
                        ' timers before Lesen returns and the assertion reads Laufend.
                        AddHandler f.FormClosed, Sub() Laufend = f.Connect_tmr.Enabled Or f.Connected_tmr.Enabled
                        f.Close()
                        Return True
                    End Function)
            Assert.False(Laufend)
        End Using
    End Sub

End Class
