''' <summary>
''' What the tests share: a new main window for each test, and an answer to each modal window that
''' a click opens, as a user gives it.
''' </summary>
Module Ui
    Public Function ShowPrincipal() As Principal
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.Principal = Nothing
        MyProject.Forms.Principal.Show()
        Return MyProject.Forms.Principal
    End Function

    ''' <summary>
    ''' Runs the click while a timer presses the accept button of every modal window (a message or
    ''' a save dialog, which then takes the FileName set on it); returns the messages' texts.
    ''' </summary>
    Public Function Answering(click As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each modal As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        Dim text As FieldInfo = modal.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If text IsNot Nothing Then shown.Add(text.GetValue(modal))
                        modal.AcceptButton.PerformClick()
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        Return shown
    End Function

    ''' <summary>A click whose job shows no message: a message shown fails the test.</summary>
    Public Sub Click(button As Button)
        Assert.Empty(Answering(AddressOf button.PerformClick))
    End Sub

    ''' <summary>
    ''' The curves are drawn antialiased, over one another: a pixel is told by the nearest of the
    ''' plot's colours.
    ''' </summary>
    Public Sub AssertPlotted(expected As Color, main As Principal, x As Integer, y As Integer)
        Dim pixel As Color = CType(main.PictureBox3.Image, Bitmap).GetPixel(x, y)
        Dim colours() As Color = {Color.White, Color.Black, Color.Red, Color.Yellow, Color.Orange, Color.Blue, Color.Green, Color.Magenta}
        Assert.Equal(expected, colours.OrderBy(Function(c) (CInt(c.R) - pixel.R) ^ 2 + (CInt(c.G) - pixel.G) ^ 2 + (CInt(c.B) - pixel.B) ^ 2).First())
    End Sub
End Module
