' Connects to an instrument over a serial port, reads 440-point scans from it, and plots up to
' seven of them as absorbance or percent transmittance against wavelength. Connecting probes COM0
' to COM29 for a port that answers the CHCON handshake, then asks for a serial number. Each
' measurement sends ESPCAL and parses 440 "label,value" lines into Esparr and Etiarr. GrafTodo
' computes the scan against the reference in ESPIOVAL, stores it in TodaData and draws every
' stored scan onto PlotEsp, which IniPlotArea must clear and grid first. ZoomL and the two radio
' buttons set the vertical scale, which the drawing, the ModZoom axis labels and the mouse readout
' share; TodaData also feeds the CSV export.
Imports System.IO
Imports System.IO.Ports

Public Class Principal 

    ''' <summary>
    ''' Drawing surface for every plot: IniPlotArea clears and grids it, GrafTodo draws curves on
    ''' top, and PictureBox3 shows it. Its 350 columns cover the wavelength axis at 0.777 nm per
    ''' column.
    ''' </summary>
    Dim PlotEsp As Bitmap = New Bitmap(350, 125)  ' Poner el tamaño en los ejes
    ''' <summary>
    ''' Set to 1 by FindCOM once a port passes the handshake; Button38_Click asks for the serial
    ''' number only when it is set.
    ''' </summary>
    Dim BanCom As Integer = 0
    ''' <summary>
    ''' Cleared at each connect attempt and set on success; Button2_Click refuses to measure while
    ''' it is 0.
    ''' </summary>
    Dim BanCone As Integer = 0
    ''' <summary>
    ''' Raw values and wavelength labels, in tenths of a nanometre, of the latest ESPCAL scan,
    ''' indexes 1 to 440; index 0 is not filled.
    ''' </summary>
    Dim Esparr(0 To 440) As Integer
    Dim Etiarr(0 To 440) As Integer
    ''' <summary>
    ''' Reference values and labels, indexes 1 to 440, declared without a type; GrafTodo divides
    ''' every sample value by ESPIOVAL and copies both arrays into TodaData.
    ''' </summary>
    Public ESPIOVAL(0 To 440)
    Public ESPIOETI(0 To 440)
    ''' <summary>
    ''' Transmittance and absorbance of the latest scan, recomputed on each GrafTodo call.
    ''' </summary>
    Dim Trans(0 To 440) As Single
    Dim Absor(0 To 440) As Single
    ''' <summary>
    ''' Number of stored scans, 0 to 7; scan n occupies TodaData columns 3n, 3n+1 and 3n+2.
    ''' </summary>
    Dim contnm As Byte
    ''' <summary>
    ''' Per-wavelength table: column 1 label, column 2 reference, then raw value, absorbance and
    ''' transmittance per scan. Scan 7 ends at column 23, so the 24 columns hold exactly seven
    ''' scans.
    ''' </summary>
    Dim TodaData(0 To 440, 0 To 23) As Single
    ''' <summary>
    ''' When 1, GrafTodo saves the latest scan into slot contnm; it is set only around a new
    ''' measurement, so redraws from zoom or mode changes leave stored scans untouched.
    ''' </summary>
    Dim BanVN As Byte
    ''' <summary>
    ''' Vertical zoom level, kept between 1 and 3 by Button5_Click and Button6_Click.
    ''' </summary>
    Dim ZoomL As Byte = 1


    Private Sub Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Zoom scaling lets the 350 × 125 bitmap fill the control; the mouse readout works in
        ' control pixels at twice the bitmap scale.
        PictureBox3.SizeMode = PictureBoxSizeMode.Zoom
        IniPlotArea()
        ModZoom()
        contnm = 0

    End Sub

    ''' <summary>
    ''' Connect button: red while searching, painted green by FindCOM on success.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click

        Cursor = Cursors.WaitCursor
        Button38.BackColor = Color.Red
        BanCone = 0
        FindCOM()
        If BanCom = 0 Then Exit Sub
        AskSN()

    End Sub

    ''' <summary>
    ''' Tries COM0 to COM29 in turn until one opens and replies CONOK to CHCON.
    ''' </summary>
    Private Sub FindCOM()

        Dim nuco As Integer = 0
        ' A 2-second timeout lets a silent port be skipped quickly; it is raised to 40 s once the
        ' search ends, for later replies.
        SerialPort1.ReadTimeout = 2000
        Do
            ' Closing first releases a port left open by a previous attempt whose reply was wrong.
            SerialPort1.Close()
            Dim COMNOM As String = "COM" & nuco
            SerialPort1.PortName = COMNOM
            Dim BanError As Integer = 0
            If Not (SerialPort1.IsOpen = True) Then
                Try
                    ' Only ports that are missing or busy are skipped; any other exception from
                    ' Open leaves the method.
                    SerialPort1.Open()
                Catch ex As Exception When TypeOf ex Is System.IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
                    nuco += 1
                    BanError = 1
                End Try
            End If
            If BanError = 0 Then
                Dim datos As String = "CHCON"
                ' Discards anything already buffered so the reply read next belongs to this
                ' request.
                Dim dato3 As String = SerialPort1.ReadExisting
                dato3 = ""
                SerialPort1.WriteLine(datos)
                ' Two lines are read and the second is checked; if the second read times out, the
                ' first line read is what gets compared.
                Try
                    dato3 = SerialPort1.ReadLine()
                Catch ex As TimeoutException
                End Try
                Try
                    dato3 = SerialPort1.ReadLine()
                Catch ex As TimeoutException
                End Try
                ' ReadLine stops at the port's NewLine, a line feed by default, so a reply ending
                ' in CR LF keeps its carriage return, matched here by vbCr.
                If Not (dato3 = "CONOK" & vbCr) Then
                    nuco += 1
                    BanError = 1
                End If
            End If
            If BanError = 0 Then
                Label1.Text = COMNOM
                BanCom = 1
                Button38.BackColor = Color.LightGreen
                Button38.Text = "CONNECTED"
                Cursor = Cursors.Default
                BanCone = 1
                SerialPort1.ReadTimeout = 40000
                Form1.Show()
                Exit Sub
            End If
        Loop While nuco < 30
        SerialPort1.ReadTimeout = 40000
        ' nuco only reaches 30 when every port failed; the user is told and the wait cursor
        ' removed, while the button stays red.
        If nuco = 30 Then
            MessageBox.Show("INSTRUMENT NOT FOUND!")
            Cursor = Cursors.Default
        End If

    End Sub
    ''' <summary>
    ''' Sends READSN and shows the second reply line as the serial number; ReadLine waits up to the
    ''' 40 s timeout FindCOM leaves set.
    ''' </summary>
    Private Sub AskSN()

        If Not (SerialPort1.IsOpen = True) Then
            SerialPort1.Open()
        End If
        Dim dato1 As String = SerialPort1.ReadExisting
        dato1 = ""
        Dim datos As String = "READSN"
        SerialPort1.WriteLine(datos)
        dato1 = SerialPort1.ReadLine()
        dato1 = SerialPort1.ReadLine()
        Label19.Text = dato1
    End Sub

    ''' <summary>
    ''' Computes transmittance and absorbance of the latest scan, optionally stores them, and draws
    ''' every stored scan from TodaData onto PlotEsp without clearing it, so callers clear it first.
    ''' </summary>
    Private Sub GrafTodo()

        Dim cooY, COORX, prevX, prevY, vcontnm, sampleCol As Integer
        Dim Absmax As Single
        Dim tecont As Integer
        ' Columns 1 and 2 are refreshed from the reference on every call, so the export carries
        ' the reference in use at the last redraw.
        For tecont = 1 To 440
            TodaData(tecont, 1) = ESPIOETI(tecont)
            TodaData(tecont, 2) = ESPIOVAL(tecont)
        Next
        Absmax = 0
        For tecont = 1 To 440
            ' Example: sample 250 over reference 1000 gives 25 %T and absorbance -log10(0.25) =
            ' 0.602.
            Trans(tecont) = (100 * Esparr(tecont)) / ESPIOVAL(tecont)
            Absor(tecont) = -Math.Log10(Esparr(tecont) / ESPIOVAL(tecont))
            If Absor(tecont) > Absmax Then Absmax = Absor(tecont)
        Next
        ' Only a fresh measurement writes into the table, into the slot Button2_Click just
        ' claimed.
        If BanVN = 1 Then
            For tecont = 1 To 440
                sampleCol = 3 + (contnm - 1) * 3
                TodaData(tecont, sampleCol) = Esparr(tecont)
                TodaData(tecont, sampleCol + 1) = Absor(tecont)
                TodaData(tecont, sampleCol + 2) = Trans(tecont)
            Next
        End If
        Dim grap As Graphics = Graphics.FromImage(PlotEsp)
        grap.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Each stored scan gets a colour by storage order: black, red, yellow, orange, blue,
        ' green, magenta.
        For vcontnm = 1 To contnm
            prevX = 0
            prevY = 0
            Dim firstPoint As Boolean = True
            Dim LinColor As Color = Color.Black
            If vcontnm = 1 Then LinColor = Color.Black
            If vcontnm = 2 Then LinColor = Color.Red
            If vcontnm = 3 Then LinColor = Color.Yellow
            If vcontnm = 4 Then LinColor = Color.Orange
            If vcontnm = 5 Then LinColor = Color.Blue
            If vcontnm = 6 Then LinColor = Color.Green
            If vcontnm = 7 Then LinColor = Color.Magenta
            Dim lineP As Pen = New Pen(LinColor, 2)
            For tecont = 1 To 440
                sampleCol = 3 + (vcontnm - 1) * 3
                ' Absorbance mode: zero sits at row 114 with 50, 100 or 200 rows per unit, so row
                ' 14 is 2.0, 1.0 or 0.5, matching the top ModZoom label.
                If RadioButton1.Checked = True Then
                    If ZoomL = 1 Then cooY = 124 - (10 + 50 * TodaData(tecont, sampleCol + 1))
                    If ZoomL = 2 Then cooY = 124 - (10 + 100 * TodaData(tecont, sampleCol + 1))
                    If ZoomL = 3 Then cooY = 124 - (10 + 200 * TodaData(tecont, sampleCol + 1))
                End If
                ' Transmittance mode: row 14 is 100 % at every zoom and row 114 is 0, 50 or 75 %;
                ' e.g. 60 % at zoom 2 gives 214 - 120 = 94.
                If RadioButton2.Checked = True Then
                    If ZoomL = 1 Then cooY = 114 - (1 * TodaData(tecont, sampleCol + 2))
                    If ZoomL = 2 Then cooY = 214 - (2 * TodaData(tecont, sampleCol + 2))
                    If ZoomL = 3 Then cooY = 414 - (4 * TodaData(tecont, sampleCol + 2))
                End If
                ' Off-scale values are pinned to the top or bottom edge of the bitmap.
                If cooY > 124 Then cooY = 124
                If cooY < 0 Then cooY = 0
                ' Labels arrive in tenths of a nanometre. Example: 4000 (400.0 nm) gives (4000 -
                ' 3920) / 7.777 = 10.3, rounded to column 10, as the grid line of CoorConv(400).
                COORX = CInt((Etiarr(tecont) - 3920) / 7.777)
                ' The first point only sets the start, so no line is drawn from the corner.
                If firstPoint = False Then
                    grap.DrawLine(lineP, prevX, prevY, COORX, cooY)
                End If
                prevX = COORX
                prevY = cooY
                firstPoint = False
            Next
            lineP.Dispose()
        Next
        grap.Dispose()
        PictureBox3.Image = PlotEsp

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If BanCone = 0 Then
            MsgBox("INSTRUMENT NOT CONNECTED!")
            Exit Sub
        End If
        ' The counter is raised before the limit check. An eighth scan is refused, the counter is
        ' set back to 7 and BanVN cleared, so no later redraw stores over the kept plots.
        contnm += 1
        BanVN = 1
        If contnm > 7 Then
            MsgBox("Max number of plots reached, SAVE DATA and CLEAN to continue measurements")
            contnm = 7
            BanVN = 0
            Exit Sub
        End If
        Button2.BackColor = Color.Red
        Cursor = Cursors.WaitCursor
        If Not (SerialPort1.IsOpen = True) Then SerialPort1.Open()
        Dim dato1 As String = SerialPort1.ReadExisting
        dato1 = ""
        Dim datos As String = "ESPCAL"
        SerialPort1.WriteLine(datos)
        ' The first reply line is read and discarded before the 440 data lines.
        dato1 = SerialPort1.ReadLine()
        
        Dim DLinea As String
        For tecont = 1 To 440
            ' Each line is expected as two integers, "label,value"; a line with fewer fields
            ' leaves the previous entry at that index, and a non-integer field makes Integer.Parse
            ' throw.
            DLinea = SerialPort1.ReadLine()
            Dim cadenas() As String = DLinea.Split(","c)
            If cadenas.Length >= 2 Then
                Dim cadetiq As Integer = Integer.Parse(cadenas(0).Trim()) ' Convertimos la primera parte
                Dim cadenum As Integer = Integer.Parse(cadenas(1).Trim()) ' Convertimos la segunda parte
                Esparr(tecont) = cadenum
                Etiarr(tecont) = cadetiq
            End If
        Next
        ' Grid first because GrafTodo only draws on top; GrafTodo then stores this scan since
        ' BanVN is 1.
        IniPlotArea()
        GrafTodo()

        Button2.BackColor = Color.LightGray
        Cursor = Cursors.Default
        BanVN = 0
    End Sub

    ''' <summary>
    ''' Clears the plot and the scan count; old TodaData values remain but the next scans overwrite
    ''' from slot 1, and the export reads only up to contnm.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        IniPlotArea()
        contnm = 0
    End Sub

    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        Dim cooX, cooY As Integer
        Dim wavL As Single
        cooX = e.X
        cooY = e.Y

        '****GET WAVE LENGTH***
        wavL = ((3920 + cooX * 3.888) / 10)
        Label3.Text = wavL.ToString("N1") & " nm"
        '****GET ABS OR% IN X AXIS*****
        Dim absX As Single

        If ZoomL = 1 Then

            If RadioButton1.Checked Then
                ' Same scale as the plot but doubled: y = 230 reads 0.00 and y = 30 reads 2.00 at
                ' zoom 1, matching the axis labels.
                absX = ((230 - cooY) / 100)
                Label17.Text = absX.ToString("N2")
            Else
                absX = ((230 - cooY) / 2)
                Label17.Text = absX.ToString("N1") & " %"
            End If

        End If
        ' Zoom 2: y = 30 reads 1.00 absorbance; transmittance runs from 50 % at y = 230 to 100 %
        ' at y = 30.
        If ZoomL = 2 Then

            If RadioButton1.Checked Then
                absX = ((230 - cooY) / 200)
                Label17.Text = absX.ToString("N2")
            Else
                absX = ((430 - cooY) / 4)
                Label17.Text = absX.ToString("N1") & " %"
            End If

        End If
        ' Zoom 3: y = 30 reads 0.50 absorbance; transmittance runs from 75 % at y = 230 to 100 %
        ' at y = 30.
        If ZoomL = 3 Then

            If RadioButton1.Checked Then
                absX = ((230 - cooY) / 400)
                Label17.Text = absX.ToString("N2")
            Else
                absX = ((830 - cooY) / 8)
                Label17.Text = absX.ToString("N1") & " %"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Clears the bitmap to black and redraws the stored curves with no grid.
    ''' </summary>
    Private Sub Dibujalinea(ByVal wlnm As Integer)
        Using grap As Graphics = Graphics.FromImage(PlotEsp)
            grap.Clear(Color.Black)
        End Using
        PictureBox3.Image = PlotEsp
        GrafTodo()
    End Sub

    ''' <summary>
    ''' Resets PlotEsp to white and draws the grid: vertical lines every 50 nm from 400 to 650,
    ''' horizontal lines every 20 rows from 15 to 115, one per axis label.
    ''' </summary>
    Private Sub IniPlotArea()
        Using grap As Graphics = Graphics.FromImage(PlotEsp)
            grap.Clear(Color.White)
        End Using
        PictureBox3.Image = PlotEsp
        Dim cooY, cooX As Integer

        For cooY = 0 To 124
            PlotEsp.SetPixel(CoorConv(400), cooY, Color.LightGray)
            PlotEsp.SetPixel(CoorConv(450), cooY, Color.LightGray)
            PlotEsp.SetPixel(CoorConv(500), cooY, Color.LightGray)
            PlotEsp.SetPixel(CoorConv(550), cooY, Color.LightGray)
            PlotEsp.SetPixel(CoorConv(600), cooY, Color.LightGray)
            PlotEsp.SetPixel(CoorConv(650), cooY, Color.LightGray)
        Next
        For cooX = 0 To 349
            PlotEsp.SetPixel(cooX, 15, Color.LightGray)
            PlotEsp.SetPixel(cooX, 35, Color.LightGray)
            PlotEsp.SetPixel(cooX, 55, Color.LightGray)

            PlotEsp.SetPixel(cooX, 75, Color.LightGray)
            PlotEsp.SetPixel(cooX, 95, Color.LightGray)
            PlotEsp.SetPixel(cooX, 115, Color.LightGray)

        Next
        If RadioButton2.Checked = True Then Label2.Text = "%T"
        If RadioButton1.Checked = True Then Label2.Text = "Abs"


    End Sub

    ''' <summary>
    ''' Maps a wavelength in nm to a bitmap column at 0.777 nm per column from 392 nm; e.g. 500
    ''' gives 108 / 0.777 = 139. With no As clause it returns an Object holding a Short.
    ''' </summary>
    Private Function CoorConv(ByVal vwl As Integer)

        Return CShort((vwl - 392) / 0.777)

    End Function

    ''' <summary>
    ''' Fires whenever RadioButton1 gains or loses its check, so it serves both modes: grid and unit
    ''' label first, since GrafTodo draws on top. It also selects the matching export column.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        IniPlotArea()
        ModZoom()
        GrafTodo()
        If RadioButton1.Checked = True Then
            CheckBox3.Checked = True
            CheckBox4.Checked = False
        Else
            CheckBox3.Checked = False
            CheckBox4.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a CSV of all stored scans: two header rows naming scan and quantity, then one row per
    ''' wavelength, with CheckBox1 adding the reference and CheckBoxes 2 to 4 adding raw, absorbance
    ''' and transmittance columns per scan.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cadena As String = ""
        Dim sampleCol As Integer
        cadena = cadena & "Wavelength,"
        If CheckBox1.Checked Then
            cadena = cadena & "Reference,"
        End If
        For vcontnm = 1 To contnm
            If CheckBox2.Checked Then
                cadena = cadena & "Sample" & vcontnm.ToString & ","
            End If
            If CheckBox3.Checked Then
                cadena = cadena & "Sample" & vcontnm.ToString & ","
            End If
            If CheckBox4.Checked Then
                cadena = cadena & "Sample" & vcontnm.ToString & ","
            End If
        Next
        cadena = cadena & vbCrLf
        cadena = cadena & "Wavelength,"
        If CheckBox1.Checked Then
            cadena = cadena & "Baseline,"
        End If
        For vcontnm = 1 To contnm
            If CheckBox2.Checked Then
                cadena = cadena & "Values,"
            End If
            If CheckBox3.Checked Then
                cadena = cadena & "Absorbance,"
            End If
            If CheckBox4.Checked Then
                cadena = cadena & "%Transmittance,"
            End If
        Next
        cadena = cadena & vbCrLf

        For tecont = 1 To 440
            ' Labels are stored in tenths of a nanometre, so 4000 is written as 400.0.
            cadena = cadena & (TodaData(tecont, 1) / 10).ToString("N1") & ","
            If CheckBox1.Checked Then
                cadena = cadena & TodaData(tecont, 2).ToString & ","
            End If
            For vcontnm = 1 To contnm
                sampleCol = 3 + (vcontnm - 1) * 3

                If CheckBox2.Checked Then
                    cadena = cadena & TodaData(tecont, sampleCol).ToString("N2") & ","
                End If

                If CheckBox3.Checked Then
                    cadena = cadena & TodaData(tecont, sampleCol + 1).ToString("N2") & ","
                End If
                If CheckBox4.Checked Then
                    cadena = cadena & TodaData(tecont, sampleCol + 2).ToString("N2") & ","
                End If

            Next
            cadena = cadena & vbCrLf

        Next
        ' The text is built before the dialog; cancelling writes nothing.
        If SaveFileDialog2.ShowDialog() <> DialogResult.OK Then Exit Sub
        File.WriteAllText(SaveFileDialog2.FileName, cadena)
    End Sub

    ''' <summary>
    ''' Saves a PNG of part of the form: the window is rendered whole, then the area from offset
    ''' (10, 150) is copied into an 810 × 330 bitmap, cropping the rest.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim bm As Bitmap = New Bitmap(810, 330)
        Dim BM0 As Bitmap = New Bitmap(Me.Width, Me.Height)
        Me.DrawToBitmap(BM0, New Rectangle(0, 0, Me.Width, Me.Height))
        Using g As Graphics = Graphics.FromImage(bm)
            g.DrawImage(BM0, New Rectangle(0, 0, Me.Width, Me.Height), New Rectangle(10, 150, Me.Width, Me.Height), GraphicsUnit.Pixel)
        End Using
        BM0.Dispose()
        If SaveFileDialog3.ShowDialog() <> DialogResult.OK Then
            bm.Dispose()
            Exit Sub
        End If
        bm.Save(SaveFileDialog3.FileName, Imaging.ImageFormat.Png)
        bm.Dispose()
        MessageBox.Show("Plot image captured successfully!")
    End Sub

    ''' <summary>
    ''' Zoom in, stopping at 3, then labels, grid and curves are redone.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ZoomL += 1
        If ZoomL > 3 Then ZoomL = 3
        ModZoom()
        IniPlotArea()
        GrafTodo()
    End Sub

    ''' <summary>
    ''' Writes the six vertical axis labels for the current zoom and mode, from the bottom value
    ''' (0.0, or 0, 50 or 75 %) to the top, matching the scales in GrafTodo and the mouse readout.
    ''' </summary>
    Private Sub ModZoom()
        If ZoomL = 1 Then
            If RadioButton1.Checked Then

                Label11.Text = "0.0"
                Label12.Text = "0.4"
                Label13.Text = "0.8"
                Label14.Text = "1.2"
                Label15.Text = "1.6"
                Label16.Text = "2.0"
            Else

                Label11.Text = "00"
                Label12.Text = "20"
                Label13.Text = "40"
                Label14.Text = "60"
                Label15.Text = "80"
                Label16.Text = "100"
            End If

        End If
        If ZoomL = 2 Then
            If RadioButton1.Checked Then

                Label11.Text = "0.0"
                Label12.Text = "0.2"
                Label13.Text = "0.4"
                Label14.Text = "0.6"
                Label15.Text = "0.8"
                Label16.Text = "1.0"
            Else

                Label11.Text = "50"
                Label12.Text = "60"
                Label13.Text = "70"
                Label14.Text = "80"
                Label15.Text = "90"
                Label16.Text = "100"
            End If

        End If
        If ZoomL = 3 Then
            If RadioButton1.Checked Then

                Label11.Text = "0.0"
                Label12.Text = "0.1"
                Label13.Text = "0.2"
                Label14.Text = "0.3"
                Label15.Text = "0.4"
                Label16.Text = "0.5"
            Else

                Label11.Text = "75"
                Label12.Text = "80"
                Label13.Text = "85"
                Label14.Text = "90"
                Label15.Text = "95"
                Label16.Text = "100"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Zoom out, stopping at 1, then labels, grid and curves are redone.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ZoomL -= 1
        If ZoomL < 1 Then ZoomL = 1
        ModZoom()
        IniPlotArea()
        GrafTodo()
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Cursor = Cursors.Cross
    End Sub
    '**** CAMBIA I CURSORI SUL PICTUREBOX A NORMALE ******
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Has no Handles clause and an empty body.
    ''' </summary>
    Private Sub MenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub TOP1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TOP1ToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub TOP2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TOP2ToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub ABOUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ABOUTToolStripMenuItem.Click
        Form5.Show()
    End Sub

    ''' <summary>
    ''' Empty; the redraw for either mode happens in RadioButton1_CheckedChanged.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub
End Class
