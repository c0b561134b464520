Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The reference spectrum Io is read as SCAN reads a sample: the first line after ESPCAL is
        ' discarded, then 440 "label,value" lines.
        If Not (Principal.SerialPort1.IsOpen = True) Then Principal.SerialPort1.Open()
        Principal.SerialPort1.ReadExisting()
        Principal.SerialPort1.WriteLine("ESPCAL")
        Principal.SerialPort1.ReadLine()
        For tecont = 1 To 440
            Dim cadenas() As String = Principal.SerialPort1.ReadLine().Split(","c)
            If cadenas.Length >= 2 Then
                Principal.ESPIOETI(tecont) = Integer.Parse(cadenas(0).Trim())
                Principal.ESPIOVAL(tecont) = Integer.Parse(cadenas(1).Trim())
            End If
        Next
        Close()
    End Sub
End Class
