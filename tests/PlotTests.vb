''' <summary>
''' ZOOM IN / ZOOM OUT, the cursor readout and SAVE PLOT IMAGE.
''' </summary>
Public Class PlotTests
    <Fact>
    Public Sub ZoomStepsAxisLabelsWithin1To3()
        Dim main As Principal = ShowPrincipal()
        Dim tops As New List(Of String)
        For Each zoomButton As Button In {main.Button5, main.Button5, main.Button5, main.Button6, main.Button6, main.Button6}
            zoomButton.PerformClick()
            tops.Add(main.Label16.Text)
        Next
        ' From a top of 2.0 at zoom 1, each ZOOM IN halves it, down to 0.5 at zoom 3; a third
        ' press leaves 0.5, and ZOOM OUT mirrors this back up to 2.0.
        Assert.Equal({"1.0", "0.5", "0.5", "1.0", "2.0", "2.0"}, tops)
    End Sub

    <Fact>
    Public Sub CursorReadsWavelengthAndTheAxisValueUnderIt()
        Dim main As Principal = ShowPrincipal()
        ' OnMouseMove is protected, so reflection raises the move as a mouse over PictureBox3
        ' would.
        Dim move As MethodInfo = GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim pointAt = Sub(x As Integer, y As Integer) move.Invoke(main.PictureBox3, {New MouseEventArgs(MouseButtons.None, 0, x, y, 0)})
        pointAt(0, 30)
        Assert.Equal("392.0 nm", main.Label3.Text)
        pointAt(700, 30)
        ' Columns 0 to 700 span 392.0 to 664.2 nm, which is 272.2 nm, about 0.389 nm per column.
        Assert.Equal("664.2 nm", main.Label3.Text)
        ' Rows 30 and 230 of the control are the grid lines of the top and bottom axis labels.
        For Each dataType As RadioButton In {main.RadioButton1, main.RadioButton2}
            dataType.Checked = True
            For zoom As Integer = 1 To 3
                pointAt(350, 30)
                ' Under %T the readout ends in " %", which is trimmed before the number is
                ' compared with the axis label.
                Assert.Equal(Single.Parse(main.Label16.Text), Single.Parse(main.Label17.Text.TrimEnd(" "c, "%"c)))
                pointAt(350, 230)
                Assert.Equal(Single.Parse(main.Label11.Text), Single.Parse(main.Label17.Text.TrimEnd(" "c, "%"c)))
                main.Button5.PerformClick()
            Next
            ' Two ZOOM OUT presses bring zoom 3 back to zoom 1 before the next data type.
            main.Button6.PerformClick()
            main.Button6.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub SavePlotImageWrites810x330PngWhereDialogSays()
        ' A new folder: the save dialog lists no other image to make thumbnails of.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim main As Principal = ShowPrincipal()
        main.SaveFileDialog3.FileName = Path.GetFullPath("plot.png")
        ' The timer presses Save in the dialog, then accepts the one success message.
        Assert.Equal({"Plot image captured successfully!"}, Answering(AddressOf main.Button3.PerformClick))
        Using image As Image = Image.FromFile(main.SaveFileDialog3.FileName)
            Assert.Equal(New Size(810, 330), image.Size)
            Assert.Equal(Imaging.ImageFormat.Png, image.RawFormat)
        End Using
    End Sub
End Class
