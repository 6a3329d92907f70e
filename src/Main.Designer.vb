<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.Open_btn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Comm_Details_btn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.record_btn = New System.Windows.Forms.ToolStripButton
        Me.stop_btn = New System.Windows.Forms.ToolStripButton
        Me.save_btn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.Status_lbl = New System.Windows.Forms.ToolStripLabel
        Me.Progress_Bar = New System.Windows.Forms.ToolStripProgressBar
        Me.Connect_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.Trace_aktualisierung = New System.Windows.Forms.Timer(Me.components)
        Me.Connected_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.Drive_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.OpenSource = New System.Windows.Forms.OpenFileDialog
        Me.Tab1 = New System.Windows.Forms.TabControl
        Me.Auslieferungsdaten_Tab = New System.Windows.Forms.TabPage
        Me.Auslieferungsdaten_schreiben_btn = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Ausgang_invers_chk = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Einschaltschwelle_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Stunden_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Minuten_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.Jahr_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Monat_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Tag_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Hardwareversion_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Seriennummer_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Update_Tab = New System.Windows.Forms.TabPage
        Me.Software_kopieren_btn = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Software_flashen_btn = New System.Windows.Forms.Button
        Me.Daten_Tab = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Input_scan_btn = New System.Windows.Forms.Button
        Me.Input_req_btn = New System.Windows.Forms.Button
        Me.D_Winkel_invers_lbl = New System.Windows.Forms.Label
        Me.D_Aushubhoehe_lbl = New System.Windows.Forms.Label
        Me.D_spg_Hubwerk_lbl = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Ausgang_LED = New NationalInstruments.UI.WindowsForms.Led
        Me.Eingang_LED = New NationalInstruments.UI.WindowsForms.Led
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.D_offset_unten_lbl = New System.Windows.Forms.Label
        Me.D_offset_oben_lbl = New System.Windows.Forms.Label
        Me.D_Ausschaltschwelle_lbl = New System.Windows.Forms.Label
        Me.D_Ausgang_invers_chk = New System.Windows.Forms.CheckBox
        Me.D_Einschaltschwelle_edit = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.DA_Wandler_senden_btn = New System.Windows.Forms.Button
        Me.DA_Wandler_abrufen_btn = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Grunddaten_abrufen_btn = New System.Windows.Forms.Button
        Me.Betriebsstunden_lbl = New System.Windows.Forms.Label
        Me.Flash_Datum_lbl = New System.Windows.Forms.Label
        Me.Softwareversion_lbl = New System.Windows.Forms.Label
        Me.Hardwareversion_lbl = New System.Windows.Forms.Label
        Me.Seriennummer_lbl = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.NumericEdit1 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.NumericEdit2 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.NumericEdit3 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.NumericEdit4 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.NumericEdit5 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.NumericEdit6 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.NumericEdit7 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericEdit8 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.NumericEdit9 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.NumericEdit10 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.NumericEdit11 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.NumericEdit12 = New NationalInstruments.UI.WindowsForms.NumericEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.Auslieferungsdaten_Tab.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Einschaltschwelle_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Stunden_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minuten_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jahr_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Monat_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tag_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hardwareversion_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriennummer_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Update_Tab.SuspendLayout()
        Me.Daten_Tab.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Ausgang_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eingang_LED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.D_Einschaltschwelle_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Open_btn, Me.ToolStripSeparator1, Me.Comm_Details_btn, Me.ToolStripSeparator2, Me.record_btn, Me.stop_btn, Me.save_btn, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(714, 50)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Open_btn
        '
        Me.Open_btn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open_btn.Image = CType(resources.GetObject("Open_btn.Image"), System.Drawing.Image)
        Me.Open_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Open_btn.Name = "Open_btn"
        Me.Open_btn.Size = New System.Drawing.Size(48, 47)
        Me.Open_btn.Text = "Öffnen"
        Me.Open_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Open_btn.ToolTipText = "Flash Datei öffnen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 50)
        '
        'Comm_Details_btn
        '
        Me.Comm_Details_btn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comm_Details_btn.Image = CType(resources.GetObject("Comm_Details_btn.Image"), System.Drawing.Image)
        Me.Comm_Details_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Comm_Details_btn.Name = "Comm_Details_btn"
        Me.Comm_Details_btn.Size = New System.Drawing.Size(89, 47)
        Me.Comm_Details_btn.Text = "Comm Details"
        Me.Comm_Details_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 50)
        '
        'record_btn
        '
        Me.record_btn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.record_btn.Image = CType(resources.GetObject("record_btn.Image"), System.Drawing.Image)
        Me.record_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.record_btn.Name = "record_btn"
        Me.record_btn.Size = New System.Drawing.Size(48, 47)
        Me.record_btn.Text = "record"
        Me.record_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stop_btn
        '
        Me.stop_btn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stop_btn.Image = CType(resources.GetObject("stop_btn.Image"), System.Drawing.Image)
        Me.stop_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stop_btn.Name = "stop_btn"
        Me.stop_btn.Size = New System.Drawing.Size(36, 47)
        Me.stop_btn.Text = "stop"
        Me.stop_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'save_btn
        '
        Me.save_btn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.save_btn.Image = CType(resources.GetObject("save_btn.Image"), System.Drawing.Image)
        Me.save_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_btn.Name = "save_btn"
        Me.save_btn.Size = New System.Drawing.Size(38, 47)
        Me.save_btn.Text = "save"
        Me.save_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 50)
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Status_lbl, Me.Progress_Bar})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 50)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(714, 25)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'Status_lbl
        '
        Me.Status_lbl.AutoSize = False
        Me.Status_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status_lbl.Name = "Status_lbl"
        Me.Status_lbl.Size = New System.Drawing.Size(300, 22)
        Me.Status_lbl.Text = "Keine HitchSignal Elektronik angeschlossen..."
        Me.Status_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Progress_Bar
        '
        Me.Progress_Bar.Maximum = 10
        Me.Progress_Bar.Name = "Progress_Bar"
        Me.Progress_Bar.Size = New System.Drawing.Size(100, 22)
        Me.Progress_Bar.Step = 1
        '
        'Connect_tmr
        '
        '
        'Trace_aktualisierung
        '
        Me.Trace_aktualisierung.Interval = 50
        '
        'Connected_tmr
        '
        '
        'Drive_tmr
        '
        Me.Drive_tmr.Interval = 1000
        '
        'OpenSource
        '
        Me.OpenSource.FileName = "OpenSource"
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.Auslieferungsdaten_Tab)
        Me.Tab1.Controls.Add(Me.Update_Tab)
        Me.Tab1.Controls.Add(Me.Daten_Tab)
        Me.Tab1.Location = New System.Drawing.Point(12, 86)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(677, 472)
        Me.Tab1.TabIndex = 2
        '
        'Auslieferungsdaten_Tab
        '
        Me.Auslieferungsdaten_Tab.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Auslieferungsdaten_Tab.Controls.Add(Me.Auslieferungsdaten_schreiben_btn)
        Me.Auslieferungsdaten_Tab.Controls.Add(Me.GroupBox2)
        Me.Auslieferungsdaten_Tab.Controls.Add(Me.GroupBox1)
        Me.Auslieferungsdaten_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Auslieferungsdaten_Tab.Name = "Auslieferungsdaten_Tab"
        Me.Auslieferungsdaten_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Auslieferungsdaten_Tab.Size = New System.Drawing.Size(669, 446)
        Me.Auslieferungsdaten_Tab.TabIndex = 0
        Me.Auslieferungsdaten_Tab.Text = "Auslieferungdaten"
        '
        'Auslieferungsdaten_schreiben_btn
        '
        Me.Auslieferungsdaten_schreiben_btn.Location = New System.Drawing.Point(441, 405)
        Me.Auslieferungsdaten_schreiben_btn.Name = "Auslieferungsdaten_schreiben_btn"
        Me.Auslieferungsdaten_schreiben_btn.Size = New System.Drawing.Size(194, 33)
        Me.Auslieferungsdaten_schreiben_btn.TabIndex = 11
        Me.Auslieferungsdaten_schreiben_btn.Text = "Daten schreiben"
        Me.Auslieferungsdaten_schreiben_btn.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Ausgang_invers_chk)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Einschaltschwelle_edit)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(340, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 120)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Schwellen / Parameter"
        '
        'Ausgang_invers_chk
        '
        Me.Ausgang_invers_chk.AutoSize = True
        Me.Ausgang_invers_chk.Location = New System.Drawing.Point(130, 63)
        Me.Ausgang_invers_chk.Name = "Ausgang_invers_chk"
        Me.Ausgang_invers_chk.Size = New System.Drawing.Size(15, 14)
        Me.Ausgang_invers_chk.TabIndex = 4
        Me.Ausgang_invers_chk.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Ausgang invertieren:"
        '
        'Einschaltschwelle_edit
        '
        Me.Einschaltschwelle_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.Einschaltschwelle_edit.Location = New System.Drawing.Point(130, 28)
        Me.Einschaltschwelle_edit.Name = "Einschaltschwelle_edit"
        Me.Einschaltschwelle_edit.Range = New NationalInstruments.UI.Range(5.0!, 95.0!)
        Me.Einschaltschwelle_edit.Size = New System.Drawing.Size(53, 20)
        Me.Einschaltschwelle_edit.TabIndex = 1
        Me.Einschaltschwelle_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Einschaltschwelle_edit.Value = 50.0!
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Schaltschwelle [%]:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Stunden_edit)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Minuten_edit)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Jahr_edit)
        Me.GroupBox1.Controls.Add(Me.Monat_edit)
        Me.GroupBox1.Controls.Add(Me.Tag_edit)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Hardwareversion_edit)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Seriennummer_edit)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(39, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(295, 265)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Grunddaten"
        '
        'Stunden_edit
        '
        Me.Stunden_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.Stunden_edit.Location = New System.Drawing.Point(129, 217)
        Me.Stunden_edit.Name = "Stunden_edit"
        Me.Stunden_edit.Range = New NationalInstruments.UI.Range(0.0!, 65535.0!)
        Me.Stunden_edit.Size = New System.Drawing.Size(68, 20)
        Me.Stunden_edit.TabIndex = 13
        Me.Stunden_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Betriebsstunden:"
        '
        'Minuten_edit
        '
        Me.Minuten_edit.CoercionInterval = 10.0!
        Me.Minuten_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.Minuten_edit.Location = New System.Drawing.Point(129, 184)
        Me.Minuten_edit.Name = "Minuten_edit"
        Me.Minuten_edit.Range = New NationalInstruments.UI.Range(0.0!, 60.0!)
        Me.Minuten_edit.Size = New System.Drawing.Size(68, 20)
        Me.Minuten_edit.TabIndex = 11
        Me.Minuten_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 191)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Betriebsminuten:"
        '
        'Jahr_edit
        '
        Me.Jahr_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.Jahr_edit.Location = New System.Drawing.Point(130, 152)
        Me.Jahr_edit.Name = "Jahr_edit"
        Me.Jahr_edit.Range = New NationalInstruments.UI.Range(12.0!, 30.0!)
        Me.Jahr_edit.Size = New System.Drawing.Size(68, 20)
        Me.Jahr_edit.TabIndex = 9
        Me.Jahr_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Jahr_edit.Value = 12.0!
        '
        'Monat_edit
        '
        Me.Monat_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.Monat_edit.Location = New System.Drawing.Point(130, 119)
        Me.Monat_edit.Name = "Monat_edit"
        Me.Monat_edit.Range = New NationalInstruments.UI.Range(0.0!, 12.0!)
        Me.Monat_edit.Size = New System.Drawing.Size(68, 20)
        Me.Monat_edit.TabIndex = 8
        Me.Monat_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Monat_edit.Value = 1.0!
        '
        'Tag_edit
        '
        Me.Tag_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.Tag_edit.Location = New System.Drawing.Point(130, 87)
        Me.Tag_edit.Name = "Tag_edit"
        Me.Tag_edit.Range = New NationalInstruments.UI.Range(0.0!, 31.0!)
        Me.Tag_edit.Size = New System.Drawing.Size(68, 20)
        Me.Tag_edit.TabIndex = 7
        Me.Tag_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tag_edit.Value = 1.0!
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Flash Jahr:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Flash Monat:"
        '
        'Hardwareversion_edit
        '
        Me.Hardwareversion_edit.CoercionInterval = 0.01R
        Me.Hardwareversion_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(2)
        Me.Hardwareversion_edit.Location = New System.Drawing.Point(130, 57)
        Me.Hardwareversion_edit.Name = "Hardwareversion_edit"
        Me.Hardwareversion_edit.Range = New NationalInstruments.UI.Range(0.0R, 2.54R)
        Me.Hardwareversion_edit.Size = New System.Drawing.Size(68, 20)
        Me.Hardwareversion_edit.TabIndex = 4
        Me.Hardwareversion_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Hardwareversion_edit.Value = 1.0!
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Flash Tag:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Hardwareversion:"
        '
        'Seriennummer_edit
        '
        Me.Seriennummer_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.Seriennummer_edit.Location = New System.Drawing.Point(130, 28)
        Me.Seriennummer_edit.Name = "Seriennummer_edit"
        Me.Seriennummer_edit.Range = New NationalInstruments.UI.Range(0.0!, 65535.0!)
        Me.Seriennummer_edit.Size = New System.Drawing.Size(68, 20)
        Me.Seriennummer_edit.TabIndex = 1
        Me.Seriennummer_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Seriennummer:"
        '
        'Update_Tab
        '
        Me.Update_Tab.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Update_Tab.Controls.Add(Me.Software_kopieren_btn)
        Me.Update_Tab.Controls.Add(Me.ListBox1)
        Me.Update_Tab.Controls.Add(Me.Software_flashen_btn)
        Me.Update_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Update_Tab.Name = "Update_Tab"
        Me.Update_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Update_Tab.Size = New System.Drawing.Size(669, 446)
        Me.Update_Tab.TabIndex = 1
        Me.Update_Tab.Text = "Software Update"
        '
        'Software_kopieren_btn
        '
        Me.Software_kopieren_btn.Location = New System.Drawing.Point(188, 60)
        Me.Software_kopieren_btn.Name = "Software_kopieren_btn"
        Me.Software_kopieren_btn.Size = New System.Drawing.Size(140, 36)
        Me.Software_kopieren_btn.TabIndex = 8
        Me.Software_kopieren_btn.Text = "Software kopieren"
        Me.Software_kopieren_btn.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(30, 127)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(555, 316)
        Me.ListBox1.TabIndex = 7
        '
        'Software_flashen_btn
        '
        Me.Software_flashen_btn.Location = New System.Drawing.Point(30, 60)
        Me.Software_flashen_btn.Name = "Software_flashen_btn"
        Me.Software_flashen_btn.Size = New System.Drawing.Size(140, 36)
        Me.Software_flashen_btn.TabIndex = 6
        Me.Software_flashen_btn.Text = "Software Flashen"
        Me.Software_flashen_btn.UseVisualStyleBackColor = True
        '
        'Daten_Tab
        '
        Me.Daten_Tab.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Daten_Tab.Controls.Add(Me.GroupBox6)
        Me.Daten_Tab.Controls.Add(Me.GroupBox3)
        Me.Daten_Tab.Controls.Add(Me.GroupBox4)
        Me.Daten_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Daten_Tab.Name = "Daten_Tab"
        Me.Daten_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Daten_Tab.Size = New System.Drawing.Size(669, 446)
        Me.Daten_Tab.TabIndex = 2
        Me.Daten_Tab.Text = "Daten"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Input_scan_btn)
        Me.GroupBox6.Controls.Add(Me.Input_req_btn)
        Me.GroupBox6.Controls.Add(Me.D_Winkel_invers_lbl)
        Me.GroupBox6.Controls.Add(Me.D_Aushubhoehe_lbl)
        Me.GroupBox6.Controls.Add(Me.D_spg_Hubwerk_lbl)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Ausgang_LED)
        Me.GroupBox6.Controls.Add(Me.Eingang_LED)
        Me.GroupBox6.Location = New System.Drawing.Point(31, 279)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(596, 150)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Eingänge"
        '
        'Input_scan_btn
        '
        Me.Input_scan_btn.Location = New System.Drawing.Point(139, 120)
        Me.Input_scan_btn.Name = "Input_scan_btn"
        Me.Input_scan_btn.Size = New System.Drawing.Size(101, 24)
        Me.Input_scan_btn.TabIndex = 81
        Me.Input_scan_btn.Text = "Start Scan Data"
        Me.Input_scan_btn.UseVisualStyleBackColor = True
        '
        'Input_req_btn
        '
        Me.Input_req_btn.Location = New System.Drawing.Point(19, 120)
        Me.Input_req_btn.Name = "Input_req_btn"
        Me.Input_req_btn.Size = New System.Drawing.Size(101, 24)
        Me.Input_req_btn.TabIndex = 80
        Me.Input_req_btn.Text = "Request Data"
        Me.Input_req_btn.UseVisualStyleBackColor = True
        '
        'D_Winkel_invers_lbl
        '
        Me.D_Winkel_invers_lbl.AutoSize = True
        Me.D_Winkel_invers_lbl.Location = New System.Drawing.Point(408, 77)
        Me.D_Winkel_invers_lbl.Name = "D_Winkel_invers_lbl"
        Me.D_Winkel_invers_lbl.Size = New System.Drawing.Size(40, 13)
        Me.D_Winkel_invers_lbl.TabIndex = 9
        Me.D_Winkel_invers_lbl.Text = "FALSE"
        '
        'D_Aushubhoehe_lbl
        '
        Me.D_Aushubhoehe_lbl.AutoSize = True
        Me.D_Aushubhoehe_lbl.Location = New System.Drawing.Point(408, 55)
        Me.D_Aushubhoehe_lbl.Name = "D_Aushubhoehe_lbl"
        Me.D_Aushubhoehe_lbl.Size = New System.Drawing.Size(24, 13)
        Me.D_Aushubhoehe_lbl.TabIndex = 8
        Me.D_Aushubhoehe_lbl.Text = "0 %"
        '
        'D_spg_Hubwerk_lbl
        '
        Me.D_spg_Hubwerk_lbl.AutoSize = True
        Me.D_spg_Hubwerk_lbl.Location = New System.Drawing.Point(408, 32)
        Me.D_spg_Hubwerk_lbl.Name = "D_spg_Hubwerk_lbl"
        Me.D_spg_Hubwerk_lbl.Size = New System.Drawing.Size(31, 13)
        Me.D_spg_Hubwerk_lbl.TabIndex = 7
        Me.D_spg_Hubwerk_lbl.Text = "0 mV"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(264, 77)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(86, 13)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "Winkel invertiert:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(264, 55)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 13)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "aktuelle Aushubhöhe:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(264, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(137, 13)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Spannung Hubwerkssignal:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(16, 76)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(49, 13)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Ausgang"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Eingang geschlossen"
        '
        'Ausgang_LED
        '
        Me.Ausgang_LED.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.Ausgang_LED.Location = New System.Drawing.Point(141, 65)
        Me.Ausgang_LED.Name = "Ausgang_LED"
        Me.Ausgang_LED.Size = New System.Drawing.Size(36, 36)
        Me.Ausgang_LED.TabIndex = 1
        '
        'Eingang_LED
        '
        Me.Eingang_LED.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.Eingang_LED.Location = New System.Drawing.Point(141, 32)
        Me.Eingang_LED.Name = "Eingang_LED"
        Me.Eingang_LED.OffColor = System.Drawing.Color.Green
        Me.Eingang_LED.OnColor = System.Drawing.Color.DeepSkyBlue
        Me.Eingang_LED.Size = New System.Drawing.Size(36, 36)
        Me.Eingang_LED.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.D_offset_unten_lbl)
        Me.GroupBox3.Controls.Add(Me.D_offset_oben_lbl)
        Me.GroupBox3.Controls.Add(Me.D_Ausschaltschwelle_lbl)
        Me.GroupBox3.Controls.Add(Me.D_Ausgang_invers_chk)
        Me.GroupBox3.Controls.Add(Me.D_Einschaltschwelle_edit)
        Me.GroupBox3.Controls.Add(Me.DA_Wandler_senden_btn)
        Me.GroupBox3.Controls.Add(Me.DA_Wandler_abrufen_btn)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Location = New System.Drawing.Point(332, 31)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(295, 233)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Schwellen / Parameter"
        '
        'D_offset_unten_lbl
        '
        Me.D_offset_unten_lbl.AutoSize = True
        Me.D_offset_unten_lbl.Location = New System.Drawing.Point(159, 55)
        Me.D_offset_unten_lbl.Name = "D_offset_unten_lbl"
        Me.D_offset_unten_lbl.Size = New System.Drawing.Size(31, 13)
        Me.D_offset_unten_lbl.TabIndex = 26
        Me.D_offset_unten_lbl.Text = "0 mV"
        '
        'D_offset_oben_lbl
        '
        Me.D_offset_oben_lbl.AutoSize = True
        Me.D_offset_oben_lbl.Location = New System.Drawing.Point(159, 35)
        Me.D_offset_oben_lbl.Name = "D_offset_oben_lbl"
        Me.D_offset_oben_lbl.Size = New System.Drawing.Size(31, 13)
        Me.D_offset_oben_lbl.TabIndex = 25
        Me.D_offset_oben_lbl.Text = "0 mV"
        '
        'D_Ausschaltschwelle_lbl
        '
        Me.D_Ausschaltschwelle_lbl.AutoSize = True
        Me.D_Ausschaltschwelle_lbl.Location = New System.Drawing.Point(159, 99)
        Me.D_Ausschaltschwelle_lbl.Name = "D_Ausschaltschwelle_lbl"
        Me.D_Ausschaltschwelle_lbl.Size = New System.Drawing.Size(24, 13)
        Me.D_Ausschaltschwelle_lbl.TabIndex = 24
        Me.D_Ausschaltschwelle_lbl.Text = "0 %"
        '
        'D_Ausgang_invers_chk
        '
        Me.D_Ausgang_invers_chk.AutoSize = True
        Me.D_Ausgang_invers_chk.Location = New System.Drawing.Point(162, 120)
        Me.D_Ausgang_invers_chk.Name = "D_Ausgang_invers_chk"
        Me.D_Ausgang_invers_chk.Size = New System.Drawing.Size(15, 14)
        Me.D_Ausgang_invers_chk.TabIndex = 23
        Me.D_Ausgang_invers_chk.UseVisualStyleBackColor = True
        '
        'D_Einschaltschwelle_edit
        '
        Me.D_Einschaltschwelle_edit.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.D_Einschaltschwelle_edit.Location = New System.Drawing.Point(162, 74)
        Me.D_Einschaltschwelle_edit.Name = "D_Einschaltschwelle_edit"
        Me.D_Einschaltschwelle_edit.Range = New NationalInstruments.UI.Range(5.0!, 95.0!)
        Me.D_Einschaltschwelle_edit.Size = New System.Drawing.Size(49, 20)
        Me.D_Einschaltschwelle_edit.TabIndex = 22
        Me.D_Einschaltschwelle_edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.D_Einschaltschwelle_edit.Value = 50.0!
        '
        'DA_Wandler_senden_btn
        '
        Me.DA_Wandler_senden_btn.Location = New System.Drawing.Point(162, 190)
        Me.DA_Wandler_senden_btn.Name = "DA_Wandler_senden_btn"
        Me.DA_Wandler_senden_btn.Size = New System.Drawing.Size(117, 26)
        Me.DA_Wandler_senden_btn.TabIndex = 21
        Me.DA_Wandler_senden_btn.Text = "Daten senden"
        Me.DA_Wandler_senden_btn.UseVisualStyleBackColor = True
        '
        'DA_Wandler_abrufen_btn
        '
        Me.DA_Wandler_abrufen_btn.Location = New System.Drawing.Point(19, 190)
        Me.DA_Wandler_abrufen_btn.Name = "DA_Wandler_abrufen_btn"
        Me.DA_Wandler_abrufen_btn.Size = New System.Drawing.Size(117, 26)
        Me.DA_Wandler_abrufen_btn.TabIndex = 20
        Me.DA_Wandler_abrufen_btn.Text = "Daten abrufen"
        Me.DA_Wandler_abrufen_btn.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(16, 121)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 13)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "Ausgang invertieren:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 99)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 13)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "Ausschaltschwelle:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 78)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(94, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Einschaltschwelle:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(16, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(135, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Spannung Hubwerk unten:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(16, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(132, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Spannung Hubwerk oben:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Grunddaten_abrufen_btn)
        Me.GroupBox4.Controls.Add(Me.Betriebsstunden_lbl)
        Me.GroupBox4.Controls.Add(Me.Flash_Datum_lbl)
        Me.GroupBox4.Controls.Add(Me.Softwareversion_lbl)
        Me.GroupBox4.Controls.Add(Me.Hardwareversion_lbl)
        Me.GroupBox4.Controls.Add(Me.Seriennummer_lbl)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Location = New System.Drawing.Point(31, 31)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(295, 233)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Grunddaten"
        '
        'Grunddaten_abrufen_btn
        '
        Me.Grunddaten_abrufen_btn.Location = New System.Drawing.Point(19, 190)
        Me.Grunddaten_abrufen_btn.Name = "Grunddaten_abrufen_btn"
        Me.Grunddaten_abrufen_btn.Size = New System.Drawing.Size(117, 26)
        Me.Grunddaten_abrufen_btn.TabIndex = 19
        Me.Grunddaten_abrufen_btn.Text = "Daten abrufen"
        Me.Grunddaten_abrufen_btn.UseVisualStyleBackColor = True
        '
        'Betriebsstunden_lbl
        '
        Me.Betriebsstunden_lbl.AutoSize = True
        Me.Betriebsstunden_lbl.Location = New System.Drawing.Point(138, 152)
        Me.Betriebsstunden_lbl.Name = "Betriebsstunden_lbl"
        Me.Betriebsstunden_lbl.Size = New System.Drawing.Size(22, 13)
        Me.Betriebsstunden_lbl.TabIndex = 18
        Me.Betriebsstunden_lbl.Text = "0,0"
        '
        'Flash_Datum_lbl
        '
        Me.Flash_Datum_lbl.AutoSize = True
        Me.Flash_Datum_lbl.Location = New System.Drawing.Point(138, 126)
        Me.Flash_Datum_lbl.Name = "Flash_Datum_lbl"
        Me.Flash_Datum_lbl.Size = New System.Drawing.Size(61, 13)
        Me.Flash_Datum_lbl.TabIndex = 17
        Me.Flash_Datum_lbl.Text = "05.02.2012"
        '
        'Softwareversion_lbl
        '
        Me.Softwareversion_lbl.AutoSize = True
        Me.Softwareversion_lbl.Location = New System.Drawing.Point(138, 94)
        Me.Softwareversion_lbl.Name = "Softwareversion_lbl"
        Me.Softwareversion_lbl.Size = New System.Drawing.Size(28, 13)
        Me.Softwareversion_lbl.TabIndex = 16
        Me.Softwareversion_lbl.Text = "1.00"
        '
        'Hardwareversion_lbl
        '
        Me.Hardwareversion_lbl.AutoSize = True
        Me.Hardwareversion_lbl.Location = New System.Drawing.Point(138, 64)
        Me.Hardwareversion_lbl.Name = "Hardwareversion_lbl"
        Me.Hardwareversion_lbl.Size = New System.Drawing.Size(28, 13)
        Me.Hardwareversion_lbl.TabIndex = 15
        Me.Hardwareversion_lbl.Text = "1.00"
        '
        'Seriennummer_lbl
        '
        Me.Seriennummer_lbl.AutoSize = True
        Me.Seriennummer_lbl.Location = New System.Drawing.Point(138, 35)
        Me.Seriennummer_lbl.Name = "Seriennummer_lbl"
        Me.Seriennummer_lbl.Size = New System.Drawing.Size(51, 13)
        Me.Seriennummer_lbl.TabIndex = 14
        Me.Seriennummer_lbl.Text = "AB00000"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 152)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(86, 13)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "Betriebsstunden:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(16, 126)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(69, 13)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "Flash Datum:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(16, 94)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(86, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Softwareversion:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Hardwareversion:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Seriennummer:"
        '
        'NumericEdit1
        '
        Me.NumericEdit1.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit1.Location = New System.Drawing.Point(130, 152)
        Me.NumericEdit1.Name = "NumericEdit1"
        Me.NumericEdit1.Range = New NationalInstruments.UI.Range(0.0!, 255.0!)
        Me.NumericEdit1.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit1.TabIndex = 9
        Me.NumericEdit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericEdit2
        '
        Me.NumericEdit2.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit2.Location = New System.Drawing.Point(130, 119)
        Me.NumericEdit2.Name = "NumericEdit2"
        Me.NumericEdit2.Range = New NationalInstruments.UI.Range(1.0!, 255.0!)
        Me.NumericEdit2.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit2.TabIndex = 8
        Me.NumericEdit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit2.Value = 1.0!
        '
        'NumericEdit3
        '
        Me.NumericEdit3.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit3.Location = New System.Drawing.Point(130, 87)
        Me.NumericEdit3.Name = "NumericEdit3"
        Me.NumericEdit3.Range = New NationalInstruments.UI.Range(1.0!, 15.0!)
        Me.NumericEdit3.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit3.TabIndex = 7
        Me.NumericEdit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit3.Value = 15.0!
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Delay AD Schritt:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Start Pulse:"
        '
        'NumericEdit4
        '
        Me.NumericEdit4.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit4.Location = New System.Drawing.Point(130, 57)
        Me.NumericEdit4.Name = "NumericEdit4"
        Me.NumericEdit4.Range = New NationalInstruments.UI.Range(1.0!, 15.0!)
        Me.NumericEdit4.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit4.TabIndex = 4
        Me.NumericEdit4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit4.Value = 1.0!
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Stopp AD Schritt:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Start AD Schritt:"
        '
        'NumericEdit5
        '
        Me.NumericEdit5.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit5.Location = New System.Drawing.Point(130, 28)
        Me.NumericEdit5.Name = "NumericEdit5"
        Me.NumericEdit5.Range = New NationalInstruments.UI.Range(0.0!, 16.0!)
        Me.NumericEdit5.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit5.TabIndex = 1
        Me.NumericEdit5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit5.Value = 16.0!
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Anzahl AD Schritte:"
        '
        'NumericEdit6
        '
        Me.NumericEdit6.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit6.Location = New System.Drawing.Point(129, 217)
        Me.NumericEdit6.Name = "NumericEdit6"
        Me.NumericEdit6.Range = New NationalInstruments.UI.Range(0.0!, 65535.0!)
        Me.NumericEdit6.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit6.TabIndex = 13
        Me.NumericEdit6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(15, 224)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Betriebsstunden:"
        '
        'NumericEdit7
        '
        Me.NumericEdit7.CoercionInterval = 10.0!
        Me.NumericEdit7.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit7.Location = New System.Drawing.Point(129, 184)
        Me.NumericEdit7.Name = "NumericEdit7"
        Me.NumericEdit7.Range = New NationalInstruments.UI.Range(0.0!, 60.0!)
        Me.NumericEdit7.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit7.TabIndex = 11
        Me.NumericEdit7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 191)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Betriebsminuten:"
        '
        'NumericEdit8
        '
        Me.NumericEdit8.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit8.Location = New System.Drawing.Point(130, 152)
        Me.NumericEdit8.Name = "NumericEdit8"
        Me.NumericEdit8.Range = New NationalInstruments.UI.Range(12.0!, 30.0!)
        Me.NumericEdit8.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit8.TabIndex = 9
        Me.NumericEdit8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit8.Value = 12.0!
        '
        'NumericEdit9
        '
        Me.NumericEdit9.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit9.Location = New System.Drawing.Point(130, 119)
        Me.NumericEdit9.Name = "NumericEdit9"
        Me.NumericEdit9.Range = New NationalInstruments.UI.Range(0.0!, 12.0!)
        Me.NumericEdit9.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit9.TabIndex = 8
        Me.NumericEdit9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit9.Value = 1.0!
        '
        'NumericEdit10
        '
        Me.NumericEdit10.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit10.Location = New System.Drawing.Point(130, 87)
        Me.NumericEdit10.Name = "NumericEdit10"
        Me.NumericEdit10.Range = New NationalInstruments.UI.Range(0.0!, 31.0!)
        Me.NumericEdit10.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit10.TabIndex = 7
        Me.NumericEdit10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit10.Value = 1.0!
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(16, 159)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Flash Jahr:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(16, 126)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Flash Monat:"
        '
        'NumericEdit11
        '
        Me.NumericEdit11.CoercionInterval = 0.01R
        Me.NumericEdit11.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(2)
        Me.NumericEdit11.Location = New System.Drawing.Point(130, 57)
        Me.NumericEdit11.Name = "NumericEdit11"
        Me.NumericEdit11.Range = New NationalInstruments.UI.Range(0.0R, 2.54R)
        Me.NumericEdit11.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit11.TabIndex = 4
        Me.NumericEdit11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericEdit11.Value = 1.0!
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(16, 94)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Flash Tag:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(16, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Hardwareversion:"
        '
        'NumericEdit12
        '
        Me.NumericEdit12.FormatMode = NationalInstruments.UI.NumericFormatMode.CreateSimpleDoubleMode(0)
        Me.NumericEdit12.Location = New System.Drawing.Point(130, 28)
        Me.NumericEdit12.Name = "NumericEdit12"
        Me.NumericEdit12.Range = New NationalInstruments.UI.Range(0.0!, 65535.0!)
        Me.NumericEdit12.Size = New System.Drawing.Size(68, 20)
        Me.NumericEdit12.TabIndex = 1
        Me.NumericEdit12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Seriennummer:"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(714, 570)
        Me.Controls.Add(Me.Tab1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zalvovia-Electronics HitchSignal Diagnostic Tool"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Tab1.ResumeLayout(False)
        Me.Auslieferungsdaten_Tab.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Einschaltschwelle_edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Stunden_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minuten_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jahr_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Monat_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tag_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hardwareversion_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriennummer_edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Update_Tab.ResumeLayout(False)
        Me.Daten_Tab.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Ausgang_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eingang_LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.D_Einschaltschwelle_edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEdit12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Open_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents Comm_Details_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents Status_lbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Connect_tmr As System.Windows.Forms.Timer
    Friend WithEvents Progress_Bar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents record_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents stop_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents save_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Trace_aktualisierung As System.Windows.Forms.Timer
    Friend WithEvents Connected_tmr As System.Windows.Forms.Timer
    Friend WithEvents Drive_tmr As System.Windows.Forms.Timer
    Friend WithEvents OpenSource As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Tab1 As System.Windows.Forms.TabControl
    Friend WithEvents Auslieferungsdaten_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Update_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Software_kopieren_btn As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Software_flashen_btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Seriennummer_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Daten_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Hardwareversion_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Jahr_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Monat_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Tag_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Einschaltschwelle_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Stunden_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Minuten_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Auslieferungsdaten_schreiben_btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Seriennummer_lbl As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit1 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents NumericEdit2 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents NumericEdit3 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit4 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit5 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit6 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit7 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit8 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents NumericEdit9 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents NumericEdit10 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit11 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NumericEdit12 As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Betriebsstunden_lbl As System.Windows.Forms.Label
    Friend WithEvents Flash_Datum_lbl As System.Windows.Forms.Label
    Friend WithEvents Softwareversion_lbl As System.Windows.Forms.Label
    Friend WithEvents Hardwareversion_lbl As System.Windows.Forms.Label
    Friend WithEvents Grunddaten_abrufen_btn As System.Windows.Forms.Button
    Friend WithEvents DA_Wandler_senden_btn As System.Windows.Forms.Button
    Friend WithEvents DA_Wandler_abrufen_btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Ausgang_LED As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Eingang_LED As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents D_Winkel_invers_lbl As System.Windows.Forms.Label
    Friend WithEvents D_Aushubhoehe_lbl As System.Windows.Forms.Label
    Friend WithEvents D_spg_Hubwerk_lbl As System.Windows.Forms.Label
    Friend WithEvents Input_scan_btn As System.Windows.Forms.Button
    Friend WithEvents Input_req_btn As System.Windows.Forms.Button
    Friend WithEvents Ausgang_invers_chk As System.Windows.Forms.CheckBox
    Friend WithEvents D_Ausgang_invers_chk As System.Windows.Forms.CheckBox
    Friend WithEvents D_Einschaltschwelle_edit As NationalInstruments.UI.WindowsForms.NumericEdit
    Friend WithEvents D_offset_unten_lbl As System.Windows.Forms.Label
    Friend WithEvents D_offset_oben_lbl As System.Windows.Forms.Label
    Friend WithEvents D_Ausschaltschwelle_lbl As System.Windows.Forms.Label

End Class
