''' <summary>
''' Opens links clicked in the rich text box through the shell, falling back to cmd start and then
''' to an error box; the other handlers are empty.
''' </summary>
Public Class Form2
    Private Sub RichTextBox2_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox2.TextChanged

    End Sub

    Private Sub RichTextBox2_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox2.LinkClicked
        Try
            Dim psi As New ProcessStartInfo()
            psi.FileName = e.LinkText
            psi.UseShellExecute = True
            psi.Verb = "open"
            Process.Start(psi)
        Catch ex As Exception
            ' Fallback for some environments
            Try
                ' The empty quoted pair fills start's window-title slot, and quotes are stripped
                ' from the link so it stays one quoted argument.
                Process.Start("cmd", String.Format("/c start """" ""{0}""", e.LinkText.Replace("""", "")))
            Catch ex2 As Exception
                MessageBox.Show(String.Format("Cannot open link: {0}", ex2.Message), "Error")
            End Try
        End Try

    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
