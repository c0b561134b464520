''' <summary>
''' HELP: TROUBLESHOOTING, ANALYSIS and ABOUT, and their links.
''' </summary>
Public Class HelpTests
    <Fact>
    Public Sub HelpMenuOpensEachWindowWithItsText()
        Dim main As Principal = ShowPrincipal()
        main.TOP1ToolStripMenuItem.PerformClick()
        main.TOP2ToolStripMenuItem.PerformClick()
        main.ABOUTToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.Form2.Visible AndAlso MyProject.Forms.Form4.Visible AndAlso MyProject.Forms.Form5.Visible)
        Assert.Contains("install a driver", MyProject.Forms.Form2.RichTextBox1.Text)
        Assert.Equal("ABS= - LOG10(I /Io) * 100", MyProject.Forms.Form4.RichTextBox2.Text)
        Assert.StartsWith("Developed by LABWORKS", MyProject.Forms.Form5.RichTextBox1.Text)
    End Sub

    ''' <summary>
    ''' The shell can't open a bare link under Mono, so each window hands it to cmd, here stubs/cmd
    ''' (first on PATH), which runs $BROWSER: touch leaves a file named as the link.
    ''' </summary>
    <Fact>
    Public Sub LinkInTroubleshootingAndAboutReachesShell()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Environment.CurrentDirectory = folder
        Environment.SetEnvironmentVariable("BROWSER", "touch")
        Dim main As Principal = ShowPrincipal()
        Dim clickLink As MethodInfo = GetType(RichTextBox).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
        main.TOP1ToolStripMenuItem.PerformClick()
        main.ABOUTToolStripMenuItem.PerformClick()
        For Each box As RichTextBox In {MyProject.Forms.Form2.RichTextBox2, MyProject.Forms.Form5.RichTextBox1}
            Dim opened As String = Path.Combine(folder, "www.labworks.example")
            File.Delete(opened)
            Assert.Empty(Answering(Sub() clickLink.Invoke(box, {New LinkClickedEventArgs("www.labworks.example")})))
            Dim waited As Integer = 0
            Do Until File.Exists(opened) OrElse waited = 100
                Threading.Thread.Sleep(100)
                waited += 1
            Loop
            Assert.True(File.Exists(opened), box.Parent.Text)
        Next
    End Sub
End Class
