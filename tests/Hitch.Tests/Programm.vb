' Runs Hitch through its own start on a thread of its own, against the stand-in unit.
Public Class Programm
    Implements IDisposable

    Public ReadOnly Unit As HitchSignal.Unit
    Public ReadOnly Form As Main
    Private ReadOnly Faden As Threading.Thread

    Public Shared ReadOnly Settings_Datei As String = Path.Combine(Path.GetDirectoryName(GetType(Main).Assembly.Location), "Settings.txt")

    Public Sub New(ByVal Angeschlossen As Boolean)
        Dim List As New HitchSignal.UnitList()
        Unit = List.Unit
        Unit.Plugged = Angeschlossen
        HIDComm.Devices = List
        Faden = New Threading.Thread(Sub() GetType(Main).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        Faden.SetApartmentState(Threading.ApartmentState.STA)
        Faden.Start()
        ' Mono runs an Invoke on the calling thread until the handle's thread is known.
        Assert.True(Warten(Function() Application.OpenForms.OfType(Of Main)().Any(Function(f) f.IsHandleCreated AndAlso f.InvokeRequired)))
        Form = Application.OpenForms.OfType(Of Main)().First()
    End Sub

    Public Shared Function Warten(ByVal Bedingung As Func(Of Boolean)) As Boolean
        Dim Ende As DateTime = Now.AddSeconds(10)
        While Now < Ende
            If Bedingung() Then Return True
            Threading.Thread.Sleep(50)
        End While
        Return False
    End Function

    ' Reads or acts on the window's own thread.
    Public Function Lesen(Of T)(ByVal Wert As Func(Of Main, T)) As T
        Return DirectCast(Form.Invoke(Function() Wert(Form)), T)
    End Function

    Public Sub Klicken(ByVal Knopf As Func(Of Main, Button))
        Form.Invoke(Sub() Knopf(Form).PerformClick())
    End Sub

    Public Function Bis(ByVal Bedingung As Func(Of Main, Boolean)) As Boolean
        Return Warten(Function() Lesen(Bedingung))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.Invoke(Sub() Form.Close())
        Faden.Join(10000)
        Unit.Plugged = False
        HIDComm.Find_USB()
    End Sub

End Class
