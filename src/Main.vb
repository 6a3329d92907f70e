' A Windows Forms window that finds a HID USB device, watches its connection with two timers, and
' sends fixed-layout command packets through the shared HIDComm.Send_Data buffer and
' HIDComm.USB_Send_Data. Connect_tmr polls until FileIO-independent detection succeeds, then hands
' over to Connected_tmr, which rechecks the link and hands back on loss. Every command handler
' overwrites positions of Send_Data before sending, and positions it doesn't write keep what an
' earlier command left there. Separately, Drive_tmr polls removable drives and copies the chosen
' .bin file (Dateipfad, Dateiname) to the one labelled HitchSignal.
Imports System.IO

Public Class Main

    Public record As Boolean = False
    Public record_trace As Boolean = False

    ''' <summary>
    ''' Counts Connected_tmr ticks between link checks; it runs 0 to 10, so a check happens every
    ''' 11th tick.
    ''' </summary>
    Private Connected_tmr_counter As Byte
    ''' <summary>
    ''' Counts Connect_tmr ticks between detection attempts and also drives Progress_Bar.Value.
    ''' </summary>
    Private Connect_tmr_counter As Byte


    Private Drive_Name As String
    Private Volume_Label As String
    ''' <summary>
    ''' Reset at the start of each drive scan and set only when a drive labelled HitchSignal was
    ''' written, which decides whether Drive_tmr is restarted.
    ''' </summary>
    Private Laufwerk_gefunden As Boolean

    ''' <summary>
    ''' File name without folder, used as the target name on the drive and in the window title;
    ''' Dateipfad is the full source path passed to File.Copy.
    ''' </summary>
    Public Dateiname As String
    Public Dateipfad As String

    ''' <summary>
    ''' Read by Ausgaene_steuern at call time and placed unchanged into packet position 5.
    ''' </summary>
    Public Relais As Byte
    Public Widerstand As Byte


    Private Const ModuleName As String = "Main"

    ''' <summary>
    ''' Both connection timers are stopped so neither tick calls Find_USB or writes to controls
    ''' while the form is closing.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Connect_tmr.Enabled = False
        Connected_tmr.Enabled = False

    End Sub

    ''' <summary>
    ''' Starts with every recording and detail control hidden or disabled, then enables only what
    ''' the detection result allows.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Status_lbl.Text = "Keine HitchSignal Elektronik angeschlossen..."
        record_btn.Enabled = False
        stop_btn.Enabled = False
        save_btn.Enabled = False
        Comm_Details_btn.Enabled = False

        Comm_Details_btn.Visible = False
        record_btn.Visible = False
        stop_btn.Visible = False
        save_btn.Visible = False
        ToolStripSeparator2.Visible = False
        ToolStripSeparator3.Visible = False
        Open_btn.Enabled = False

        ' Index 1 is removed before index 0 so that index 0 still points at the original first
        ' page; in the other order the second call would remove the original third page.
        Tab1.TabPages.RemoveAt(1)
        Tab1.TabPages.RemoveAt(0)
        Daten_Tab.Show()

        FileIO.Settings_laden()
        ' The date fields default to today; a four-digit year minus 2000 leaves the two-digit year
        ' that fits the single byte sent at position 10.
        Tag_edit.Value = Now.Day
        Monat_edit.Value = Now.Month
        Jahr_edit.Value = Now.Year - 2000

        ' Main_Load reads Dateiname right after FileIO.Settings_laden, so an empty name keeps both
        ' flash and copy buttons off until Open_btn picks a file.
        If Dateiname = "" Then
            Software_flashen_btn.Enabled = False
            Software_kopieren_btn.Enabled = False
        Else
            Me.Text = "Zalvovia-Electronics HitchSignal Diagnostic Tool ==> ==> ==> ==> " & Dateiname
        End If

        HIDComm.Find_USB()
        ' Unlike the timer path, this path enables record_btn but leaves Comm_Details_btn
        ' disabled.
        If HIDComm.MyDeviceDetected = True Then
            Status_lbl.Text = "HitchSignal Elektronik angeschlossen!"
            Progress_Bar.Visible = False
            HID_Test.Receive.Enabled = True
            record_btn.Enabled = True
            Connect_tmr.Enabled = False
            Connected_tmr.Enabled = True
            ' The basic data request goes out as soon as the device is seen, without waiting for a
            ' timer.
            Grunddaten_abrufen()
        Else
            ' Connect_tmr_counter starts at 0, so the first detection attempt comes after ten
            ' counting ticks.
            Connect_tmr.Enabled = True
            Progress_Bar.Visible = True
            Connect_tmr_counter = 0
            Status_lbl.Text = "Warten auf HitchSignal Elektronik..."
            HID_Test.Receive.Enabled = False

        End If

    End Sub

    Private Sub Comm_Details_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comm_Details_btn.Click
        HID_Test.Show()
    End Sub

    ''' <summary>
    ''' Ten ticks fill the progress bar, counting 1 to 10, and the eleventh calls Find_USB; a miss
    ''' resets the counter to 0 and starts the cycle again.
    ''' </summary>
    Private Sub Connect_tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Connect_tmr.Tick

        If (Connect_tmr_counter < 10) Then
            Connect_tmr_counter = Connect_tmr_counter + 1
            Progress_Bar.Value = Connect_tmr_counter

        Else

            HIDComm.Find_USB()

            ' On success the counter stays at 10, so if Connected_tmr later hands back, the next
            ' Connect_tmr tick checks at once instead of counting again.
            If HIDComm.MyDeviceDetected = True Then
                Connect_tmr.Enabled = False
                Connected_tmr.Enabled = True
                Status_lbl.Text = "HitchSignal Elektronik angeschlossen!"
                Progress_Bar.Visible = False
                HID_Test.Receive.Enabled = True
                record_btn.Enabled = True
                Comm_Details_btn.Enabled = True
                Grunddaten_abrufen()
            Else
                Connect_tmr.Enabled = True
                Connected_tmr.Enabled = False
                Progress_Bar.Visible = True
                Connect_tmr_counter = 0
                Progress_Bar.Value = Connect_tmr_counter
                HID_Test.Receive.Enabled = False

            End If
        End If

    End Sub


    Private Sub record_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles record_btn.Click

    End Sub

    Private Sub stop_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stop_btn.Click

    End Sub

    ''' <summary>
    ''' Sets the flag and starts Trace_aktualisierung; break_trace_btn_Click clears both again.
    ''' </summary>
    Private Sub record_trace_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        record_trace = True
        Trace_aktualisierung.Enabled = True
    End Sub

    Private Sub break_trace_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        record_trace = False
        Trace_aktualisierung.Enabled = False
    End Sub

    Private Sub Trace_aktualisierung_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trace_aktualisierung.Tick

    End Sub

    Private Sub clear_trace_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Exit Sub


    End Sub

    Private Sub Software_kopieren_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ListBox1.Items.Clear()
        Drive_tmr.Enabled = True

    End Sub

    ''' <summary>
    ''' Checks the link only on the tick after the counter has reached 10, then starts over at 0.
    ''' </summary>
    Private Sub Connected_tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Connected_tmr.Tick

        If (Connected_tmr_counter < 10) Then
            Connected_tmr_counter = Connected_tmr_counter + 1
        Else
            Connected_tmr_counter = 0

            ' Here the Boolean result of Find_USB is used directly, whereas the other paths read
            ' HIDComm.MyDeviceDetected after calling it.
            If (HIDComm.Find_USB() = False) Then
                Status_lbl.Text = "Keine HitchSignal Elektronik angeschlossen..."
                Progress_Bar.Visible = False
                Connected_tmr.Enabled = False
                ' Control returns to Connect_tmr with whatever value Connect_tmr_counter holds,
                ' which sets how many counting ticks pass before the next attempt.
                Connect_tmr.Enabled = True

            End If
        End If


    End Sub


    ''' <summary>
    ''' Runs one scan per enable: the timer switches itself off first and is switched on again at
    ''' the end only when no matching drive was written, so polling continues until the drive
    ''' appears.
    ''' </summary>
    Private Sub Drive_tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Drive_tmr.Tick
        Dim drive As System.IO.DriveInfo


        Drive_tmr.Enabled = False

        Laufwerk_gefunden = False

        ListBox1.Items.Add("Elektronik wird gesucht...")

        ' Drives are checked in the order GetDrives returns them, and the loop stops after the
        ' first drive labelled HitchSignal.
        For Each drive In System.IO.DriveInfo.GetDrives

            If drive.DriveType = IO.DriveType.Removable Then

                ' Drive A, removable drives that are not ready (an empty card reader slot) and
                ' those without a volume label are skipped. Only a drive labelled HitchSignal
                ' receives the file.
                If drive.Name = "A:\" Then
                Else
                    If (Not drive.IsReady) OrElse drive.VolumeLabel = "" Then
                    Else


                        If drive.VolumeLabel = "HitchSignal" Then

                            ListBox1.Items.Add("Elektronik gefunden...")

                            Drive_Name = drive.Name
                            Laufwerk_gefunden = True

                            ListBox1.Items.Add("Flash wird gelöscht...")
                            ' File.Delete does not throw when the file is absent, so a drive
                            ' without firmware.bin still proceeds to the copy.
                            IO.File.Delete(Drive_Name & "firmware.bin")

                            ListBox1.Items.Add("Flash wird neu geschrieben...")
                            ' The file is copied under Dateiname, not as firmware.bin, and
                            ' replaces a file of that name already on the drive.
                            IO.File.Copy(Dateipfad, Drive_Name & Dateiname, True)

                            ListBox1.Items.Add("Flash erfolgreich geschrieben! Bitte Elektronik abziehen!")

                            ' Leaving the loop here means at most one drive is written per scan.
                            Exit For

                        End If
                    End If
                End If
            End If
        Next

        If (Laufwerk_gefunden = False) Then

            Drive_tmr.Enabled = True

        End If

        Exit Sub


    End Sub

    ''' <summary>
    ''' After a file is chosen, the path and name are stored, saved through
    ''' FileIO.Settings_speichern, and the flash and copy buttons are enabled.
    ''' </summary>
    Private Sub Open_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open_btn.Click
        OpenSource.Title = "Flashdatei öffnen..."

        If (Dateipfad = "") Then

        Else

            OpenSource.InitialDirectory = Dateipfad
        End If

        OpenSource.AddExtension = True
        OpenSource.DefaultExt = "bin"
        OpenSource.Filter = "Flash files (*.bin)|*.bin"
        OpenSource.ShowDialog()

        ' Only a non-empty FileName updates Dateipfad and Dateiname; otherwise the stored values
        ' stay as they were.
        If OpenSource.FileName <> "" Then

            Dateipfad = OpenSource.FileName
            Dateiname = OpenSource.SafeFileName

            FileIO.Settings_speichern()

            Software_flashen_btn.Enabled = True
            Software_kopieren_btn.Enabled = True

            Me.Text = "Zalvovia-Electronics AdBlue Diagnostic Tool ==> ==> ==> ==> " & Dateiname


        End If

    End Sub

    ''' <summary>
    ''' Builds the delivery-data packet 4, 2, 1 in positions 1 to 3, fills positions 4 to 30 from
    ''' the form fields, and sends it once.
    ''' </summary>
    Private Sub Auslieferungsdaten_schreiben_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Auslieferungsdaten_schreiben_btn.Click

        HIDComm.Send_Data(1) = 4
        HIDComm.Send_Data(2) = 2
        HIDComm.Send_Data(3) = 1

        HIDComm.Send_Data(4) = 0
        ' The serial number is split low byte first: 1000 gives 1000 Mod 256 = 232 at position 5
        ' and 1000 \ 256 = 3 at position 6.
        HIDComm.Send_Data(5) = CByte(Seriennummer_edit.Value Mod 256)
        HIDComm.Send_Data(6) = CByte(Seriennummer_edit.Value \ 256)
        ' The version is scaled by 100 into one byte, so 1.25 is sent as 125; CByte throws
        ' OverflowException for a product above 255.
        HIDComm.Send_Data(7) = CByte(Hardwareversion_edit.Value * 100)
        HIDComm.Send_Data(8) = CByte(Tag_edit.Value)
        HIDComm.Send_Data(9) = CByte(Monat_edit.Value)
        HIDComm.Send_Data(10) = CByte(Jahr_edit.Value)
        HIDComm.Send_Data(11) = CByte(Minuten_edit.Value)
        ' Hours are split like the serial number, so 300 gives 44 at position 12 and 1 at position
        ' 13.
        HIDComm.Send_Data(12) = CByte(Stunden_edit.Value Mod 256)
        HIDComm.Send_Data(13) = CByte(Stunden_edit.Value \ 256)
        HIDComm.Send_Data(14) = 0
        HIDComm.Send_Data(15) = 0
        HIDComm.Send_Data(16) = 0
        HIDComm.Send_Data(17) = 0
        HIDComm.Send_Data(18) = 0
        HIDComm.Send_Data(19) = 0
        HIDComm.Send_Data(20) = 0

        ' Position 22 is always the threshold plus 5, so 20 is sent as 20 and 25; a threshold
        ' above 250 makes CByte throw OverflowException.
        HIDComm.Send_Data(21) = CByte(Einschaltschwelle_edit.Value)
        HIDComm.Send_Data(22) = CByte(Einschaltschwelle_edit.Value + 5)
        ' The two checks together write 1 for a checked box and 0 otherwise, so position 23 never
        ' keeps an earlier value.
        If Ausgang_invers_chk.Checked = True Then
            HIDComm.Send_Data(23) = 1
        End If

        If Ausgang_invers_chk.Checked = False Then
            HIDComm.Send_Data(23) = 0
        End If

        HIDComm.Send_Data(24) = 0
        HIDComm.Send_Data(25) = 0
        HIDComm.Send_Data(26) = 0
        HIDComm.Send_Data(27) = 0
        HIDComm.Send_Data(28) = 0
        HIDComm.Send_Data(29) = 0
        HIDComm.Send_Data(30) = 0

        HIDComm.USB_Send_Data(HIDComm.Send_Data)

        Exit Sub

    End Sub

    ''' <summary>
    ''' Sends the request packet 4, 1, 1; it is called after detection, and the two handlers below
    ''' send the same bytes.
    ''' </summary>
    Private Sub Grunddaten_abrufen()

        ' Only positions 1 to 10 are written, so positions 11 onward still hold what the last
        ' longer packet put there.
        HIDComm.Send_Data(1) = 4
        HIDComm.Send_Data(2) = 1
        HIDComm.Send_Data(3) = 1
        HIDComm.Send_Data(4) = 0
        HIDComm.Send_Data(5) = 0
        HIDComm.Send_Data(6) = 0
        HIDComm.Send_Data(7) = 0
        HIDComm.Send_Data(8) = 0
        HIDComm.Send_Data(9) = 0
        HIDComm.Send_Data(10) = 0

        HIDComm.USB_Send_Data(HIDComm.Send_Data)

        Exit Sub
    End Sub

    Private Sub Grunddaten_abrufen_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grunddaten_abrufen_btn.Click

        HIDComm.Send_Data(1) = 4
        HIDComm.Send_Data(2) = 1
        HIDComm.Send_Data(3) = 1
        HIDComm.Send_Data(4) = 0
        HIDComm.Send_Data(5) = 0
        HIDComm.Send_Data(6) = 0
        HIDComm.Send_Data(7) = 0
        HIDComm.Send_Data(8) = 0
        HIDComm.Send_Data(9) = 0
        HIDComm.Send_Data(10) = 0

        HIDComm.USB_Send_Data(HIDComm.Send_Data)

        Exit Sub
    End Sub

    ''' <summary>
    ''' Despite its name this handler sends exactly the same request 4, 1, 1 as Grunddaten_abrufen.
    ''' </summary>
    Private Sub DA_Wandler_abrufen_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DA_Wandler_abrufen_btn.Click

        HIDComm.Send_Data(1) = 4
        HIDComm.Send_Data(2) = 1
        HIDComm.Send_Data(3) = 1
        HIDComm.Send_Data(4) = 0
        HIDComm.Send_Data(5) = 0
        HIDComm.Send_Data(6) = 0
        HIDComm.Send_Data(7) = 0
        HIDComm.Send_Data(8) = 0
        HIDComm.Send_Data(9) = 0
        HIDComm.Send_Data(10) = 0

        HIDComm.USB_Send_Data(HIDComm.Send_Data)

        Exit Sub
    End Sub

    Private Sub Ausgaene_steuern()

        '1   0xA5      Startbyte
        '2   0x06      Gesamtlänge
        '3   0x01      USB Kanal (Kommunikation)
        '4   0x01      Sende Befehl 

        '5   0x00      reserved
        '6   0x00       Relais Ausgang 1 = aus, 2 = an 
        '7   0x00       Widerstands Ausgang 0 - 0xFF ca. 0 - 10 V   
        '8  0x00 reserved

        '9   0x00      reserved
        '10  0x00      reserved
        '11  0x00      reserved
        '12  0x00      reserved

        '13  0x00      reserved
        '14  0x00      reserved
        '15  0x00      reserved
        '16  xOO      reserved

        '17 0x00      CRC

        HIDComm.Send_Data(1) = 6
        HIDComm.Send_Data(2) = 1
        HIDComm.Send_Data(3) = 1
        HIDComm.Send_Data(4) = 0
        ' Relais and Widerstand are taken as they stand when this runs, so they must be set before
        ' the call.
        HIDComm.Send_Data(5) = Relais
        HIDComm.Send_Data(6) = Widerstand
        HIDComm.Send_Data(7) = 0
        HIDComm.Send_Data(8) = 0
        HIDComm.Send_Data(9) = 0
        HIDComm.Send_Data(10) = 0
        HIDComm.Send_Data(11) = 0
        HIDComm.Send_Data(12) = 0
        HIDComm.Send_Data(13) = 0
        HIDComm.Send_Data(14) = 0
        HIDComm.Send_Data(15) = 0
        HIDComm.Send_Data(16) = 0

        HIDComm.USB_Send_Data(HIDComm.Send_Data)


    End Sub

    ''' <summary>
    ''' Clears the log and starts drive polling without sending any USB command first.
    ''' </summary>
    Private Sub Software_kopieren_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Software_kopieren_btn.Click

        ListBox1.Items.Clear()
        Drive_tmr.Enabled = True

    End Sub

    ''' <summary>
    ''' Sends the command packet, then starts Drive_tmr so the file copy follows once a drive
    ''' labelled HitchSignal appears.
    ''' </summary>
    Private Sub Software_flashen_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Software_flashen_btn.Click

        ListBox1.Items.Clear()

        '1      0x53            Startbyte
        '2      0x55            Gesamtlänge
        '3      0x00            USB Kanal (Kommunikation)
        '4      0x00            Sende Befehl 

        '5      0x00            reserved
        '6      0x00            reserved
        '7      0x00            reserved 
        '8      0x00            reserved

        '9      0x00            reserved
        '10     0x00            reserved
        '11     0x00            reserved
        '12     0x00            reserved

        '13     0x00            reserved
        '14     0x00            reserved
        '15     0x00            reserved
        '16     xOO             reserved

        '17     0x00            CRC


        HIDComm.Send_Data(1) = 83
        HIDComm.Send_Data(2) = 85
        HIDComm.Send_Data(3) = 0
        HIDComm.Send_Data(4) = 0
        HIDComm.Send_Data(5) = 0
        HIDComm.Send_Data(6) = 0
        HIDComm.Send_Data(7) = 0
        HIDComm.Send_Data(8) = 0
        HIDComm.Send_Data(9) = 0
        HIDComm.Send_Data(10) = 0
        HIDComm.Send_Data(11) = 0
        HIDComm.Send_Data(12) = 0
        HIDComm.Send_Data(13) = 0
        HIDComm.Send_Data(14) = 0
        HIDComm.Send_Data(15) = 0
        HIDComm.Send_Data(16) = 0


        ' 83 and 85 are the decimal forms of the 0x53 and 0x55 listed in the table above.
        HIDComm.USB_Send_Data(HIDComm.Send_Data)

        Drive_tmr.Enabled = True


    End Sub

    ''' <summary>
    ''' The button text serves as the state: "Start Scan Data" sends sub-command 2, any other text
    ''' sends sub-command 3.
    ''' </summary>
    Private Sub Input_scan_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input_scan_btn.Click

        Dim status As Boolean


        If Input_scan_btn.Text = "Start Scan Data" Then

            HIDComm.Send_Data(1) = 5
            HIDComm.Send_Data(2) = 1
            HIDComm.Send_Data(3) = 2
            HIDComm.Send_Data(4) = 0
            HIDComm.Send_Data(5) = 0
            HIDComm.Send_Data(6) = 0
            HIDComm.Send_Data(7) = 0
            HIDComm.Send_Data(8) = 0
            HIDComm.Send_Data(9) = 0
            HIDComm.Send_Data(10) = 0
            HIDComm.Send_Data(11) = 0
            HIDComm.Send_Data(12) = 0
            HIDComm.Send_Data(13) = 0
            HIDComm.Send_Data(14) = 0
            HIDComm.Send_Data(15) = 0
            HIDComm.Send_Data(16) = 0

            status = HIDComm.USB_Send_Data(HIDComm.Send_Data)

            ' The text changes only when USB_Send_Data returns True, so after a failed send the
            ' next click repeats the same command.
            If status = True Then
                Input_scan_btn.Text = "Stopp Scan Data"
            End If

        Else

            HIDComm.Send_Data(1) = 5
            HIDComm.Send_Data(2) = 1
            HIDComm.Send_Data(3) = 3
            HIDComm.Send_Data(4) = 0
            HIDComm.Send_Data(5) = 0
            HIDComm.Send_Data(6) = 0
            HIDComm.Send_Data(7) = 0
            HIDComm.Send_Data(8) = 0
            HIDComm.Send_Data(9) = 0
            HIDComm.Send_Data(10) = 0
            HIDComm.Send_Data(11) = 0
            HIDComm.Send_Data(12) = 0
            HIDComm.Send_Data(13) = 0
            HIDComm.Send_Data(14) = 0
            HIDComm.Send_Data(15) = 0
            HIDComm.Send_Data(16) = 0

            status = HIDComm.USB_Send_Data(HIDComm.Send_Data)

            If status = True Then
                Input_scan_btn.Text = "Start Scan Data"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sends sub-command 1 of command 5 once, without changing the scan button state.
    ''' </summary>
    Private Sub Input_req_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input_req_btn.Click

        HIDComm.Send_Data(1) = 5
        HIDComm.Send_Data(2) = 1
        HIDComm.Send_Data(3) = 1
        HIDComm.Send_Data(4) = 0
        HIDComm.Send_Data(5) = 0
        HIDComm.Send_Data(6) = 0
        HIDComm.Send_Data(7) = 0
        HIDComm.Send_Data(8) = 0
        HIDComm.Send_Data(9) = 0
        HIDComm.Send_Data(10) = 0
        HIDComm.Send_Data(11) = 0
        HIDComm.Send_Data(12) = 0
        HIDComm.Send_Data(13) = 0
        HIDComm.Send_Data(14) = 0
        HIDComm.Send_Data(15) = 0
        HIDComm.Send_Data(16) = 0

        HIDComm.USB_Send_Data(HIDComm.Send_Data)
    End Sub

    ''' <summary>
    ''' Sends packet 4, 3, 1 with the same threshold and invert layout in positions 21 to 23 as the
    ''' delivery-data packet, but with positions 4 to 20 zeroed.
    ''' </summary>
    Private Sub DA_Wandler_senden_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DA_Wandler_senden_btn.Click

        HIDComm.Send_Data(1) = 4
        HIDComm.Send_Data(2) = 3
        HIDComm.Send_Data(3) = 1
        HIDComm.Send_Data(4) = 0
        HIDComm.Send_Data(5) = 0
        HIDComm.Send_Data(6) = 0
        HIDComm.Send_Data(7) = 0
        HIDComm.Send_Data(8) = 0
        HIDComm.Send_Data(9) = 0
        HIDComm.Send_Data(10) = 0
        HIDComm.Send_Data(11) = 0
        HIDComm.Send_Data(12) = 0
        HIDComm.Send_Data(13) = 0
        HIDComm.Send_Data(14) = 0
        HIDComm.Send_Data(15) = 0
        HIDComm.Send_Data(16) = 0
        HIDComm.Send_Data(17) = 0
        HIDComm.Send_Data(18) = 0
        HIDComm.Send_Data(19) = 0
        HIDComm.Send_Data(20) = 0

        ' As with the delivery data, position 22 is the threshold plus 5, and CByte throws
        ' OverflowException for thresholds above 250.
        HIDComm.Send_Data(21) = CByte(D_Einschaltschwelle_edit.Value)
        HIDComm.Send_Data(22) = CByte(D_Einschaltschwelle_edit.Value + 5)

        If D_Ausgang_invers_chk.Checked = False Then
            HIDComm.Send_Data(23) = 0
        End If

        If D_Ausgang_invers_chk.Checked = True Then
            HIDComm.Send_Data(23) = 1
        End If

        HIDComm.Send_Data(24) = 0
        HIDComm.Send_Data(25) = 0
        HIDComm.Send_Data(26) = 0
        HIDComm.Send_Data(27) = 0
        HIDComm.Send_Data(28) = 0
        HIDComm.Send_Data(29) = 0
        HIDComm.Send_Data(30) = 0

        HIDComm.USB_Send_Data(HIDComm.Send_Data)

    End Sub
End Class
