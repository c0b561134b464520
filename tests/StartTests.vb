''' <summary>
''' Builds the main window the way application start-up does, by calling MyApplication's
''' OnCreateMainForm through reflection, then checks that it is the default Principal instance with
''' an empty Abs plot running from 0.0 to 2.0.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensMainWindowWithAbsPlotArea()
        ' Cleared so that only the start-up call can set the default instance that Assert.Same
        ' compares against.
        MyProject.Forms.Principal = Nothing
        Dim app As New MyApplication()
        Dim appType As Type = GetType(ApplicationServices.WindowsFormsApplicationBase)
        appType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim main As Principal = appType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        main.Show()
        Assert.Same(MyProject.Forms.Principal, main)
        Assert.Equal("Abs", main.Label2.Text)
        Assert.Equal("0.0", main.Label11.Text)
        Assert.Equal("2.0", main.Label16.Text)
        Assert.Equal(Color.White.ToArgb(), CType(main.PictureBox3.Image, Bitmap).GetPixel(200, 50).ToArgb())
        main.Close()
    End Sub
End Class
