' Stand-in for the HitchSignal unit on USB HID, which can't be had here. Its DeviceList,
' HidDevice and HidStream present one unit with HIDComm's IDs, keep the unit's data and answer
' Hitch's reports by the layout in HID_Test.vb. Program starts Hitch against it.

Public Class Unit
    Public Plugged As Boolean = True
    Public Seriennummer As Integer = 1234
    Public Hardwareversion As Byte = 125
    Public Softwareversion As Byte = 103
    Public Tag As Byte = 5, Monat As Byte = 2, Jahr As Byte = 12
    Public Minuten As Byte = 30
    Public Stunden As Integer = 300
    Public Oben_mV As Integer = 4500
    Public Unten_mV As Integer = 500
    Public Einschaltschwelle As Byte = 50
    Public Ausschaltschwelle As Byte = 55
    Public Invers As Boolean
    Public Hubwerk_mV As Integer = 2500
    Public Eingang As Boolean
    Private Ausgang As Boolean
    Private Scan As Boolean
    Private Letzter_Scan As DateTime
    Private ReadOnly Antworten As New Queue(Of Byte())

    ' Takes one output report from Hitch.
    Public Sub Empfangen(ByVal r() As Byte)
        SyncLock Me
            Select Case r(1) * 65536 + r(2) * 256 + r(3)
                Case &H40101
                    Antworten.Enqueue(Grunddaten())
                Case &H40201
                    Seriennummer = r(5) + r(6) * 256
                    Hardwareversion = r(7)
                    Tag = r(8) : Monat = r(9) : Jahr = r(10)
                    Minuten = r(11)
                    Stunden = r(12) + r(13) * 256
                    Schwellen(r)
                Case &H40301
                    Schwellen(r)
                Case &H50101
                    Antworten.Enqueue(Eingaenge())
                Case &H50102
                    Scan = True
                Case &H50103
                    Scan = False
            End Select
        End SyncLock
    End Sub

    Private Sub Schwellen(ByVal r() As Byte)
        Einschaltschwelle = r(21)
        Ausschaltschwelle = r(22)
        Invers = (r(23) = 1)
    End Sub

    ' The next waiting input report, or Nothing; while scanning, a reading every 200 ms.
    Public Function Senden() As Byte()
        SyncLock Me
            If Antworten.Count > 0 Then Return Antworten.Dequeue()
            If Scan AndAlso Now >= Letzter_Scan.AddMilliseconds(200) Then
                Letzter_Scan = Now
                Return Eingaenge()
            End If
            Return Nothing
        End SyncLock
    End Function

    Private Function Grunddaten() As Byte()
        Dim a(64) As Byte
        a(1) = 4 : a(2) = 1 : a(3) = 1
        a(5) = CByte(Seriennummer Mod 256) : a(6) = CByte(Seriennummer \ 256)
        a(7) = Hardwareversion
        a(8) = Tag : a(9) = Monat : a(10) = Jahr
        a(11) = Minuten
        a(12) = CByte(Stunden Mod 256) : a(13) = CByte(Stunden \ 256)
        a(14) = Softwareversion
        a(15) = CByte(Oben_mV Mod 256) : a(16) = CByte(Oben_mV \ 256)
        a(17) = CByte(Unten_mV Mod 256) : a(18) = CByte(Unten_mV \ 256)
        a(21) = Einschaltschwelle
        a(22) = Ausschaltschwelle
        a(23) = CByte(If(Invers, 1, 0))
        Return a
    End Function

    ' One reading, computed from the lift voltage and the thresholds.
    Private Function Eingaenge() As Byte()
        Dim Hoehe As Integer = Math.Max(0, Math.Min(100, (Hubwerk_mV - Unten_mV) * 100 \ (Oben_mV - Unten_mV)))
        If Hoehe <= Einschaltschwelle Then
            Ausgang = True
        ElseIf Hoehe >= Ausschaltschwelle Then
            Ausgang = False
        End If
        Dim a(64) As Byte
        a(1) = 5 : a(2) = 1 : a(3) = 1
        a(5) = CByte(Hubwerk_mV Mod 256) : a(6) = CByte(Hubwerk_mV \ 256)
        a(7) = CByte(Hoehe)
        a(8) = CByte(If(Oben_mV < Unten_mV, 1, 0))
        a(9) = CByte(If(Eingang, 1, 0))
        a(10) = CByte(If(Ausgang Xor Invers, 1, 0))
        Return a
    End Function
End Class

Public Class UnitList
    Inherits DeviceList

    Public ReadOnly Unit As New Unit()
    Private ReadOnly Device As New UnitDevice(Unit)

    Public Overrides Function GetAllDevices() As IEnumerable(Of Device)
        If Unit.Plugged Then Return New Device() {Device}
        Return New Device() {}
    End Function

    Public Overrides ReadOnly Property AreDriversBeingInstalled As Boolean
        Get
            ' A fixed value. HidSharp's DeviceList reports whether the operating system is
            ' installing drivers.
            Return False
        End Get
    End Property
End Class

Public Class UnitDevice
    Inherits HidDevice

    Private ReadOnly Unit As Unit

    Public Sub New(ByVal unit As Unit)
        Me.Unit = unit
    End Sub

    Protected Overrides Function OpenDeviceDirectly(ByVal openConfig As OpenConfiguration) As DeviceStream
        Return New UnitStream(Me, Unit)
    End Function

    Public Overrides Function GetFileSystemName() As String
        Return DevicePath
    End Function

    Public Overrides Function GetMaxInputReportLength() As Integer
        Return 65
    End Function

    Public Overrides Function GetMaxOutputReportLength() As Integer
        Return 65
    End Function

    Public Overrides Function GetMaxFeatureReportLength() As Integer
        Return 0
    End Function

    Public Overrides ReadOnly Property DevicePath As String
        Get
            Return "HitchSignal"
        End Get
    End Property

    Public Overrides ReadOnly Property VendorID As Integer
        Get
            Return Hitch.HIDComm.VendorID
        End Get
    End Property

    Public Overrides ReadOnly Property ProductID As Integer
        Get
            Return Hitch.HIDComm.ProductID
        End Get
    End Property

    Public Overrides ReadOnly Property ReleaseNumberBcd As Integer
        Get
            Return &H100
        End Get
    End Property
End Class

Public Class UnitStream
    Inherits HidStream

    Private ReadOnly Unit As Unit

    Public Sub New(ByVal device As HidDevice, ByVal unit As Unit)
        MyBase.New(device)
        Me.Unit = unit
    End Sub

    ''' <summary>
    ''' Only stored. Read answers at once and throws TimeoutException when nothing waits, whereas
    ''' HidSharp's HidStream waits up to ReadTimeout for a report.
    ''' </summary>
    Public Overrides Property ReadTimeout As Integer
    Public Overrides Property WriteTimeout As Integer

    Public Overrides Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        If Not Unit.Plugged Then Throw New IOException("The unit is unplugged.")
        Dim Report(64) As Byte
        Array.Copy(buffer, offset, Report, 0, Math.Min(count, Report.Length))
        Unit.Empfangen(Report)
    End Sub

    Public Overrides Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
        If Not Unit.Plugged Then Throw New IOException("The unit is unplugged.")
        Dim Report() As Byte = Unit.Senden()
        If Report Is Nothing Then Throw New TimeoutException()
        count = Math.Min(count, Report.Length)
        Array.Copy(Report, 0, buffer, offset, count)
        Return count
    End Function

    Public Overrides Sub GetFeature(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        Throw New NotSupportedException()
    End Sub

    Public Overrides Sub SetFeature(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        Throw New NotSupportedException()
    End Sub
End Class

Public Module Program

    ' Hands the stand-in unit to HIDComm and starts Hitch through its own entry point. Lines on
    ' standard input: "unplug", "plug", "lift <mV>", "input closed", "input open".
    <STAThread()>
    Public Sub Main(ByVal args() As String)
        Dim List As New UnitList()
        Hitch.HIDComm.Devices = List
        Dim Konsole As New Threading.Thread(Sub() Befehle(List.Unit))
        Konsole.IsBackground = True
        Konsole.Start()
        GetType(Hitch.HIDComm).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
    End Sub

    Private Sub Befehle(ByVal Unit As Unit)
        Dim Zeile As String = Console.ReadLine()
        While Zeile IsNot Nothing
            Dim Wort() As String = Zeile.Trim().Split(" "c)
            SyncLock Unit
                Select Case Wort(0)
                    Case "unplug" : Unit.Plugged = False
                    Case "plug" : Unit.Plugged = True
                    Case "lift" : Unit.Hubwerk_mV = CInt(Wort(1))
                    Case "input" : Unit.Eingang = (Wort(1) = "closed")
                End Select
            End SyncLock
            Zeile = Console.ReadLine()
        End While
    End Sub

End Module
