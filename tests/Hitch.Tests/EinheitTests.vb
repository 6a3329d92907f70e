Public Class EinheitTests

    <Fact>
    Public Sub Verbinden_beim_Start_zeigt_Grunddaten_ohne_Klick()
        Using p As New Programm(True)
            Assert.Equal("HitchSignal Elektronik angeschlossen!", p.Lesen(Function(f) f.Status_lbl.Text))
            Assert.True(p.Bis(Function(f) f.Seriennummer_lbl.Text = "AB01234"))
            ' Once connected, the Receive timer must be running, since it is the only path that
            ' moves reports into the labels.
            Assert.True(p.Lesen(Function(f) Hitch.My.MyProject.Forms.HID_Test.Receive.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub Abziehen_und_wieder_Anstecken_verbindet_neu()
        Using p As New Programm(True)
            ' The unit's defaults are 300 hours and 30 minutes, and 30 \ 6 = 5, so the label reads
            ' "300,5".
            Assert.True(p.Bis(Function(f) f.Betriebsstunden_lbl.Text = "300,5"))
            ' With Plugged False the list yields no device, so Find_USB disposes the stream and
            ' MyDeviceDetected turns False.
            p.Unit.Plugged = False
            Assert.True(p.Bis(Function(f) f.Status_lbl.Text = "Keine HitchSignal Elektronik angeschlossen..."))
            Assert.False(HIDComm.MyDeviceDetected)
            ' The new hour count is set before plugging back in, so "301,5" proves that the
            ' reconnect fetched fresh basic data.
            p.Unit.Stunden = 301
            p.Unit.Plugged = True
            Assert.True(p.Bis(Function(f) f.Status_lbl.Text = "HitchSignal Elektronik angeschlossen!"))
            Assert.True(p.Bis(Function(f) f.Betriebsstunden_lbl.Text = "301,5"))
        End Using
    End Sub

    <Fact>
    Public Sub Grunddaten_abrufen_zeigt_die_Daten_der_Einheit()
        Using p As New Programm(True)
            Assert.True(p.Bis(Function(f) f.Seriennummer_lbl.Text = "AB01234"))
            ' 65535 is sent as bytes 255, 255 and decodes to "AB65535". Hardware 205 / 100 gives
            ' "2.05", software 7 gives "0.07", and year 25 gives 2025. Minutes 59 \ 6 = 9 gives
            ' "1000,9".
            p.Unit.Seriennummer = 65535
            p.Unit.Hardwareversion = 205
            p.Unit.Softwareversion = 7
            p.Unit.Tag = 31 : p.Unit.Monat = 12 : p.Unit.Jahr = 25
            p.Unit.Stunden = 1000 : p.Unit.Minuten = 59
            p.Klicken(Function(f) f.Grunddaten_abrufen_btn)
            Assert.True(p.Bis(Function(f) f.Seriennummer_lbl.Text = "AB65535"))
            Assert.Equal("2.05", p.Lesen(Function(f) f.Hardwareversion_lbl.Text))
            Assert.Equal("0.07", p.Lesen(Function(f) f.Softwareversion_lbl.Text))
            Assert.Equal("31.12.2025", p.Lesen(Function(f) f.Flash_Datum_lbl.Text))
            Assert.Equal("1000,9", p.Lesen(Function(f) f.Betriebsstunden_lbl.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Schwellen_abrufen_zeigt_Spannungen_und_Schwellen()
        Using p As New Programm(True)
            Assert.True(p.Bis(Function(f) f.D_offset_oben_lbl.Text = "4500 mV"))
            ' Top below bottom is only passed through in the basic data; the labels just show both
            ' voltages.
            p.Unit.Oben_mV = 600 : p.Unit.Unten_mV = 4800
            p.Unit.Einschaltschwelle = 20 : p.Unit.Ausschaltschwelle = 25 : p.Unit.Invers = True
            p.Klicken(Function(f) f.DA_Wandler_abrufen_btn)
            Assert.True(p.Bis(Function(f) f.D_offset_oben_lbl.Text = "600 mV"))
            Assert.Equal("4800 mV", p.Lesen(Function(f) f.D_offset_unten_lbl.Text))
            Assert.Equal(20.0, p.Lesen(Function(f) f.D_Einschaltschwelle_edit.Value))
            Assert.Equal("25 %", p.Lesen(Function(f) f.D_Ausschaltschwelle_lbl.Text))
            Assert.True(p.Lesen(Function(f) f.D_Ausgang_invers_chk.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub Schwellen_senden_bleiben_in_der_Einheit()
        Using p As New Programm(True)
            Assert.True(p.Bis(Function(f) f.D_Ausschaltschwelle_lbl.Text = "55 %"))
            ' The edit and checkbox are reset right after the send. So reading 30 and True later
            ' can only come from the unit's reply.
            p.Lesen(Function(f)
                        f.D_Einschaltschwelle_edit.Value = 30
                        f.D_Ausgang_invers_chk.Checked = True
                        f.DA_Wandler_senden_btn.PerformClick()
                        f.D_Einschaltschwelle_edit.Value = 50
                        f.D_Ausgang_invers_chk.Checked = False
                        Return True
                    End Function)
            p.Klicken(Function(f) f.DA_Wandler_abrufen_btn)
            ' The unit keeps bytes 21 to 23 exactly as sent, so 35 % is the off threshold that
            ' went out with the on threshold of 30.
            Assert.True(p.Bis(Function(f) f.D_Ausschaltschwelle_lbl.Text = "35 %"))
            Assert.Equal(30.0, p.Lesen(Function(f) f.D_Einschaltschwelle_edit.Value))
            Assert.True(p.Lesen(Function(f) f.D_Ausgang_invers_chk.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub Eingaenge_abfragen_zeigt_eine_Messung()
        Using p As New Programm(True)
            ' (1000 - 500) * 100 \ (4500 - 500) = 12 %. Since 12 <= 50, the output turns on, and
            ' with Invers False the LED lights. Top above bottom gives the angle flag "FALSE".
            p.Unit.Hubwerk_mV = 1000
            p.Unit.Eingang = True
            p.Klicken(Function(f) f.Input_req_btn)
            Assert.True(p.Bis(Function(f) f.D_spg_Hubwerk_lbl.Text = "1000 mV"))
            Assert.Equal("12 %", p.Lesen(Function(f) f.D_Aushubhoehe_lbl.Text))
            Assert.Equal("FALSE", p.Lesen(Function(f) f.D_Winkel_invers_lbl.Text))
            Assert.True(p.Lesen(Function(f) f.Eingang_LED.Value))
            Assert.True(p.Lesen(Function(f) f.Ausgang_LED.Value))
        End Using
    End Sub

    <Fact>
    Public Sub Scan_liefert_Messungen_bis_zum_Stopp()
        Using p As New Programm(True)
            p.Klicken(Function(f) f.Input_scan_btn)
            Assert.Equal("Stopp Scan Data", p.Lesen(Function(f) f.Input_scan_btn.Text))
            ' While scanning, the unit sends a reading every 200 ms without further requests. So
            ' the change to 4000 mV must appear by itself.
            Assert.True(p.Bis(Function(f) f.D_spg_Hubwerk_lbl.Text = "2500 mV"))
            p.Unit.Hubwerk_mV = 4000
            Assert.True(p.Bis(Function(f) f.D_spg_Hubwerk_lbl.Text = "4000 mV"))
            p.Klicken(Function(f) f.Input_scan_btn)
            Assert.Equal("Start Scan Data", p.Lesen(Function(f) f.Input_scan_btn.Text))
            p.Unit.Hubwerk_mV = 3000
            ' One second covers several 200 ms intervals. If scanning were still on, the label
            ' would have moved to 3000 mV.
            Threading.Thread.Sleep(1000)
            Assert.Equal("4000 mV", p.Lesen(Function(f) f.D_spg_Hubwerk_lbl.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Ohne_Einheit_scheitert_das_Senden_und_der_Scan_bleibt_aus()
        Using p As New Programm(False)
            ' The unit was never plugged in, so no stream exists and the send returns False at
            ' once.
            Assert.False(HIDComm.USB_Send_Data(HIDComm.Send_Data))
            ' Without a unit, clicking the scan button must leave its text at "Start Scan Data".
            p.Klicken(Function(f) f.Input_scan_btn)
            Assert.Equal("Start Scan Data", p.Lesen(Function(f) f.Input_scan_btn.Text))
        End Using
    End Sub

End Class
