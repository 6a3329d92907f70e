Public Class HID_Test

    Private Sub Receive_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Receive.Tick
        Dim Receive_Data(64) As Byte

        ' Byte numbers are those of Send_Data; byte 0 is the report ID.
        ' 4,1 Grunddaten: 5,6 serial number (low byte first), 7 hardware version x 100, 8,9,10 flash
        '     day, month, year - 2000, 11 operating minutes, 12,13 operating hours, 14 software
        '     version x 100, 15,16 lift voltage top in mV, 17,18 bottom in mV, 21 switch-on
        '     threshold in %, 22 switch-off threshold in %, 23 output inverted.
        ' 5,1 Eingänge: 5,6 lift signal voltage in mV, 7 lift height in %, 8 angle inverted,
        '     9 input closed, 10 output on.
        While HIDComm.USB_Receive_Data(Receive_Data)
            If Receive_Data(1) = 4 And Receive_Data(2) = 1 Then
                Main.Seriennummer_lbl.Text = "AB" & Format(Receive_Data(5) + Receive_Data(6) * 256, "00000")
                Main.Hardwareversion_lbl.Text = (Receive_Data(7) / 100).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
                Main.Flash_Datum_lbl.Text = Format(Receive_Data(8), "00") & "." & Format(Receive_Data(9), "00") & "." & (2000 + Receive_Data(10))
                Main.Betriebsstunden_lbl.Text = (Receive_Data(12) + Receive_Data(13) * 256) & "," & (Receive_Data(11) \ 6)
                Main.Softwareversion_lbl.Text = (Receive_Data(14) / 100).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
                Main.D_offset_oben_lbl.Text = (Receive_Data(15) + Receive_Data(16) * 256) & " mV"
                Main.D_offset_unten_lbl.Text = (Receive_Data(17) + Receive_Data(18) * 256) & " mV"
                Main.D_Einschaltschwelle_edit.Value = Receive_Data(21)
                Main.D_Ausschaltschwelle_lbl.Text = Receive_Data(22) & " %"
                Main.D_Ausgang_invers_chk.Checked = (Receive_Data(23) = 1)
            ElseIf Receive_Data(1) = 5 And Receive_Data(2) = 1 Then
                Main.D_spg_Hubwerk_lbl.Text = (Receive_Data(5) + Receive_Data(6) * 256) & " mV"
                Main.D_Aushubhoehe_lbl.Text = Receive_Data(7) & " %"
                Main.D_Winkel_invers_lbl.Text = (Receive_Data(8) = 1).ToString().ToUpper()
                Main.Eingang_LED.Value = (Receive_Data(9) = 1)
                Main.Ausgang_LED.Value = (Receive_Data(10) = 1)
            End If
        End While
    End Sub

End Class
