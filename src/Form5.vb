''' <summary>
''' Opens links clicked in its rich text box through the shell, falling back to cmd start and then
''' to an error box; the load handler is empty.
''' </summary>
Public Class Form5
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub RichTextBox1_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        Try
            Dim psi As New ProcessStartInfo()
            psi.FileName = e.LinkText
            psi.UseShellExecute = True
            psi.Verb = "open"
            Process.Start(psi)
        Catch ex As Exception
            ' Fallback for some environments
            Try
                Process.Start("cmd", String.Format("/c start """" ""{0}""", e.LinkText.Replace("""", "")))
            Catch ex2 As Exception
                ' Only the fallback's exception reaches the user; the first attempt's error is
                ' discarded.
                MessageBox.Show(String.Format("Cannot open link: {0}", ex2.Message), "Error")
            End Try
        End Try
    End Sub
End Class
