''' <summary>
''' The instrument stand-in of stubs/, started on COM3 in a folder of its own with the serial number
''' SN-TEST. Cuvette writes the spectrum that its next ESPCAL sends: 440 lines "label,value".
''' </summary>
Public Class Instrument
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly StandIn As Process

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Cuvette(1000)
        Dim stubs As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs")
        StandIn = Process.Start(New ProcessStartInfo(Path.Combine(stubs, "instrument"), "SN-TEST cuvette.txt COM3") With {.UseShellExecute = False, .WorkingDirectory = Folder})
        Do Until File.Exists(Path.Combine(Folder, "COM3"))
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    Public Sub Cuvette(value As Integer)
        File.WriteAllLines(Path.Combine(Folder, "cuvette.txt"), Enumerable.Range(0, 440).Select(Function(n) (3920 + 6 * n) & "," & value))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StandIn.Kill()
    End Sub
End Class
