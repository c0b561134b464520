''' <summary>
''' CONNECT, GET BASELINE, SCAN, CLEAN, the data type and SAVE DATA, with the instrument stand-in.
''' </summary>
Public Class InstrumentTests
    Implements IClassFixture(Of Instrument)

    ''' <summary>
    ''' The class fixture shared by these tests; its folder holds the COM3 file and cuvette.txt, and
    ''' Cuvette sets the spectrum the instrument sends next.
    ''' </summary>
    Private ReadOnly Instrument As Instrument

    Public Sub New(instrument As Instrument)
        Me.Instrument = instrument
        ' Each test starts in the fixture's folder, where the COM3 file lies;
        ' ConnectWithoutInstrumentSaysNotFound moves to an empty subfolder so that connecting
        ' fails.
        Environment.CurrentDirectory = instrument.Folder
    End Sub

    ''' <summary>Connects, takes the baseline and scans each sample, as a user does.</summary>
    Private Function Measured(baseline As Integer, ParamArray samples() As Integer) As Principal
        Dim main As Principal = ShowPrincipal()
        Click(main.Button38)
        ' The cuvette is filled before GET BASELINE, so every one of the 440 Io values that Form1
        ' reads equals baseline.
        Instrument.Cuvette(baseline)
        MyProject.Forms.Form1.Button1.PerformClick()
        For Each sample As Integer In samples
            ' Each sample rewrites cuvette.txt before its SCAN, so that scan reads this value at
            ' all 440 labels.
            Instrument.Cuvette(sample)
            Click(main.Button2)
        Next
        Return main
    End Function

    <Fact>
    Public Sub ConnectShowsPortAndSerialNumberAndOpensBaselineWindow()
        Dim main As Principal = ShowPrincipal()
        Click(main.Button38)
        Assert.Equal("COM3", main.Label1.Text)
        Assert.Equal("CONNECTED", main.Button38.Text)
        Assert.Equal(Color.LightGreen, main.Button38.BackColor)
        Assert.Equal("SN-TEST" & vbCr, main.Label19.Text)
        Assert.True(MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub ConnectWithoutInstrumentSaysNotFound()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Instrument.Folder, "empty")).FullName
        Dim main As Principal = ShowPrincipal()
        ' Answering returns the one message the failed click raises; the button then stays CONNECT
        ' and turns red.
        Assert.Equal({"INSTRUMENT NOT FOUND!"}, Answering(AddressOf main.Button38.PerformClick))
        Assert.Equal("CONNECT", main.Button38.Text)
        Assert.Equal(Color.Red, main.Button38.BackColor)
    End Sub

    <Fact>
    Public Sub GetBaselineReadsReferenceSpectrumAndCloses()
        Dim main As Principal = ShowPrincipal()
        Click(main.Button38)
        Instrument.Cuvette(800)
        Dim baseline As Form1 = MyProject.Forms.Form1
        baseline.Button1.PerformClick()
        ' Labels are 3920 + 6 * n for n = 0 to 439, stored from index 1: index 1 holds 3920, and
        ' index 440 holds 3920 + 6 * 439 = 6554.
        Assert.Equal({3920, 800, 6554, 800}, {main.ESPIOETI(1), main.ESPIOVAL(1), main.ESPIOETI(440), main.ESPIOVAL(440)})
        Assert.True(baseline.IsDisposed)
    End Sub

    <Fact>
    Public Sub ScanPlotsAbsorbanceOfSampleAgainstBaseline()
        ' A = -log10(500 / 1000) ≈ 0.30, drawn in black as the first sample.
        Dim main As Principal = Measured(1000, 500)
        ' A = 0.30 lies on bitmap row 114 - 50 * 0.30 = 99 at zoom 1.
        AssertPlotted(Color.Black, main, 150, 99)
        ' Row 80 lies 19 rows above the curve and stays white, so the black at row 99 belongs to
        ' the curve.
        AssertPlotted(Color.White, main, 150, 80)
        ' The first label, 392.0 nm, lies on column 0, where the grid and the cursor put 392 nm.
        AssertPlotted(Color.Black, main, 1, 99)
    End Sub

    <Fact>
    Public Sub ScanWithoutConnectionSaysNotConnected()
        Dim main As Principal = ShowPrincipal()
        Assert.Equal({"INSTRUMENT NOT CONNECTED!"}, Answering(AddressOf main.Button2.PerformClick))
    End Sub

    <Fact>
    Public Sub EighthScanIsRefusedAndSevenPlotsStay()
        ' Samples take the plot colours in turn (black, red, yellow, orange, blue, green,
        ' magenta), so the seventh curve, drawn last, shows magenta.
        Dim main As Principal = Measured(1000, 500, 500, 500, 500, 500, 500, 500)
        AssertPlotted(Color.Magenta, main, 150, 99)
        Assert.Equal({"Max number of plots reached, SAVE DATA and CLEAN to continue measurements"}, Answering(AddressOf main.Button2.PerformClick))
        ' ZOOM OUT at zoom 1 keeps the scale but redraws, so magenta still at row 99 shows the
        ' refused scan added no curve.
        main.Button6.PerformClick()
        AssertPlotted(Color.Magenta, main, 150, 99)
    End Sub

    <Fact>
    Public Sub CleanClearsPlotAndNextScanIsSample1()
        Dim main As Principal = Measured(1000, 500, 500)
        ' The second sample is drawn in red over the first.
        AssertPlotted(Color.Red, main, 150, 99)
        main.Button4.PerformClick()
        AssertPlotted(Color.White, main, 150, 99)
        Click(main.Button2)
        ' Black again shows that CLEAN reset the count, so this scan is Sample1.
        AssertPlotted(Color.Black, main, 150, 99)
    End Sub

    <Fact>
    Public Sub DataTypeReplotsWithItsAxisAndExportColumns()
        Dim main As Principal = Measured(1000, 500)
        ' Under %T the axis reads 00 to 100, and the export ticks move from Absorbance to
        ' %Transmittance.
        main.RadioButton2.Checked = True
        Assert.Equal({"%T", "00", "100"}, {main.Label2.Text, main.Label11.Text, main.Label16.Text})
        Assert.Equal({False, True}, {main.CheckBox3.Checked, main.CheckBox4.Checked})
        ' T = 50 % lies on row 114 - 50 = 64.
        AssertPlotted(Color.Black, main, 150, 64)
        AssertPlotted(Color.White, main, 150, 99)
        ' Going back restores the Abs axis and ticks, and the curve returns to row 99.
        main.RadioButton1.Checked = True
        Assert.Equal({"Abs", "0.0", "2.0"}, {main.Label2.Text, main.Label11.Text, main.Label16.Text})
        Assert.Equal({True, False}, {main.CheckBox3.Checked, main.CheckBox4.Checked})
        AssertPlotted(Color.Black, main, 150, 99)
        AssertPlotted(Color.White, main, 150, 64)
    End Sub

    <Fact>
    Public Sub SaveDataWritesTickedColumnsForEachSample()
        ' With baseline 1000, samples 500 and 250 give A = 0.30 and 0.60 and T = 50 % and 25 %.
        Dim main As Principal = Measured(1000, 500, 250)
        main.CheckBox1.Checked = True
        main.CheckBox2.Checked = True
        main.CheckBox3.Checked = True
        main.CheckBox4.Checked = True
        main.SaveFileDialog2.FileName = Path.Combine(Instrument.Folder, "data.csv")
        ' The timer accepts the save dialog, which writes to the FileName set above.
        Answering(AddressOf main.Button1.PerformClick)
        Dim lines() As String = File.ReadAllLines(main.SaveFileDialog2.FileName)
        ' 442 lines: two header rows plus one row per label.
        Assert.Equal(442, lines.Length)
        Assert.Equal("Wavelength,Reference,Sample1,Sample1,Sample1,Sample2,Sample2,Sample2,", lines(0))
        Assert.Equal("Wavelength,Baseline,Values,Absorbance,%Transmittance,Values,Absorbance,%Transmittance,", lines(1))
        ' Label 3920 is written as 392.0, and each row ends with a comma, like the headers.
        Assert.Equal("392.0,1000,500.00,0.30,50.00,250.00,0.60,25.00,", lines(2))
    End Sub
End Class
