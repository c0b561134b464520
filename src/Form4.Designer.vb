<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        RichTextBox1 = New RichTextBox()
        RichTextBox2 = New RichTextBox()
        RichTextBox3 = New RichTextBox()
        RichTextBox4 = New RichTextBox()
        SuspendLayout()
        ' 
        ' RichTextBox1
        ' 
        RichTextBox1.BackColor = SystemColors.Control
        RichTextBox1.BorderStyle = BorderStyle.None
        RichTextBox1.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RichTextBox1.Location = New Point(35, 15)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.Size = New Size(238, 54)
        RichTextBox1.TabIndex = 0
        RichTextBox1.Text = "For ABSORBANCE calculation it is used the formula:"
        ' 
        ' RichTextBox2
        ' 
        RichTextBox2.BackColor = SystemColors.Control
        RichTextBox2.BorderStyle = BorderStyle.None
        RichTextBox2.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        RichTextBox2.Location = New Point(46, 75)
        RichTextBox2.Name = "RichTextBox2"
        RichTextBox2.Size = New Size(215, 38)
        RichTextBox2.TabIndex = 1
        RichTextBox2.Text = "ABS= - LOG10(I /Io) * 100"
        ' 
        ' RichTextBox3
        ' 
        RichTextBox3.BackColor = SystemColors.Control
        RichTextBox3.BorderStyle = BorderStyle.None
        RichTextBox3.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RichTextBox3.Location = New Point(35, 119)
        RichTextBox3.Name = "RichTextBox3"
        RichTextBox3.Size = New Size(238, 54)
        RichTextBox3.TabIndex = 2
        RichTextBox3.Text = "For %TRANSMITTANCE calculation it is used the formula:"
        ' 
        ' RichTextBox4
        ' 
        RichTextBox4.BackColor = SystemColors.Control
        RichTextBox4.BorderStyle = BorderStyle.None
        RichTextBox4.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        RichTextBox4.Location = New Point(46, 179)
        RichTextBox4.Name = "RichTextBox4"
        RichTextBox4.Size = New Size(215, 96)
        RichTextBox4.TabIndex = 3
        RichTextBox4.Text = "%T= (I /Io) * 100" & vbLf & vbLf & "I= Measured Intensity" & vbLf & "Io= Reference Inten" &
    "sity"
        ' 
        ' Form4
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(330, 360)
        Controls.Add(RichTextBox4)
        Controls.Add(RichTextBox3)
        Controls.Add(RichTextBox2)
        Controls.Add(RichTextBox1)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Form4"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Analysis"
        ResumeLayout(False)
    End Sub

    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents RichTextBox3 As RichTextBox
    Friend WithEvents RichTextBox4 As RichTextBox
End Class
