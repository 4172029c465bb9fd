Partial Public Class frmColors
    Inherits MiniSydarel.exerciseform

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        If disposing Then
            p.Dispose() : fontSydarel.Dispose() : bFlower.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Orange As System.Windows.Forms.PictureBox
    Friend WithEvents Yellow As System.Windows.Forms.PictureBox
    Friend WithEvents Pink As System.Windows.Forms.PictureBox
    Friend WithEvents White As System.Windows.Forms.PictureBox
    Friend WithEvents Gray As System.Windows.Forms.PictureBox
    Friend WithEvents Brown As System.Windows.Forms.PictureBox
    Friend WithEvents Purple As System.Windows.Forms.PictureBox
    Friend WithEvents Blue As System.Windows.Forms.PictureBox
    Friend WithEvents Green As System.Windows.Forms.PictureBox
    Friend WithEvents Red As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Pink = New System.Windows.Forms.PictureBox
        Me.Orange = New System.Windows.Forms.PictureBox
        Me.White = New System.Windows.Forms.PictureBox
        Me.Gray = New System.Windows.Forms.PictureBox
        Me.Brown = New System.Windows.Forms.PictureBox
        Me.Purple = New System.Windows.Forms.PictureBox
        Me.Yellow = New System.Windows.Forms.PictureBox
        Me.Blue = New System.Windows.Forms.PictureBox
        Me.Green = New System.Windows.Forms.PictureBox
        Me.Red = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Pink
        '
        Me.Pink.BackColor = System.Drawing.Color.DeepPink
        Me.Pink.Location = New System.Drawing.Point(252, 296)
        Me.Pink.Name = "Pink"
        Me.Pink.Size = New System.Drawing.Size(88, 88)
        Me.Pink.TabIndex = 29
        Me.Pink.TabStop = False
        '
        'Orange
        '
        Me.Orange.BackColor = System.Drawing.Color.DarkOrange
        Me.Orange.Location = New System.Drawing.Point(460, 296)
        Me.Orange.Name = "Orange"
        Me.Orange.Size = New System.Drawing.Size(88, 88)
        Me.Orange.TabIndex = 28
        Me.Orange.TabStop = False
        '
        'White
        '
        Me.White.BackColor = System.Drawing.Color.White
        Me.White.Location = New System.Drawing.Point(564, 200)
        Me.White.Name = "White"
        Me.White.Size = New System.Drawing.Size(88, 88)
        Me.White.TabIndex = 27
        Me.White.TabStop = False
        '
        'Gray
        '
        Me.Gray.BackColor = System.Drawing.Color.SlateGray
        Me.Gray.Location = New System.Drawing.Point(564, 296)
        Me.Gray.Name = "Gray"
        Me.Gray.Size = New System.Drawing.Size(88, 88)
        Me.Gray.TabIndex = 26
        Me.Gray.TabStop = False
        '
        'Brown
        '
        Me.Brown.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Brown.Location = New System.Drawing.Point(148, 295)
        Me.Brown.Name = "Brown"
        Me.Brown.Size = New System.Drawing.Size(88, 88)
        Me.Brown.TabIndex = 25
        Me.Brown.TabStop = False
        '
        'Purple
        '
        Me.Purple.BackColor = System.Drawing.Color.Purple
        Me.Purple.Location = New System.Drawing.Point(356, 296)
        Me.Purple.Name = "Purple"
        Me.Purple.Size = New System.Drawing.Size(88, 88)
        Me.Purple.TabIndex = 24
        Me.Purple.TabStop = False
        '
        'Yellow
        '
        Me.Yellow.BackColor = System.Drawing.Color.Yellow
        Me.Yellow.Location = New System.Drawing.Point(460, 200)
        Me.Yellow.Name = "Yellow"
        Me.Yellow.Size = New System.Drawing.Size(88, 88)
        Me.Yellow.TabIndex = 23
        Me.Yellow.TabStop = False
        '
        'Blue
        '
        Me.Blue.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.Blue.Location = New System.Drawing.Point(356, 200)
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(88, 88)
        Me.Blue.TabIndex = 22
        Me.Blue.TabStop = False
        '
        'Green
        '
        Me.Green.BackColor = System.Drawing.Color.LimeGreen
        Me.Green.Location = New System.Drawing.Point(252, 200)
        Me.Green.Name = "Green"
        Me.Green.Size = New System.Drawing.Size(88, 88)
        Me.Green.TabIndex = 21
        Me.Green.TabStop = False
        '
        'Red
        '
        Me.Red.BackColor = System.Drawing.Color.Firebrick
        Me.Red.Location = New System.Drawing.Point(148, 199)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(88, 88)
        Me.Red.TabIndex = 20
        Me.Red.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Location = New System.Drawing.Point(554, 193)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(3, 197)
        Me.PictureBox12.TabIndex = 30
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.Location = New System.Drawing.Point(450, 193)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(3, 197)
        Me.PictureBox11.TabIndex = 1000
        Me.PictureBox11.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Location = New System.Drawing.Point(346, 193)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(3, 197)
        Me.PictureBox13.TabIndex = 1001
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.Location = New System.Drawing.Point(242, 193)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(3, 197)
        Me.PictureBox14.TabIndex = 1002
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Black
        Me.PictureBox15.Location = New System.Drawing.Point(141, 193)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(519, 197)
        Me.PictureBox15.TabIndex = 1003
        Me.PictureBox15.TabStop = False
        '
        'frmColors
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Pink)
        Me.Controls.Add(Me.Orange)
        Me.Controls.Add(Me.White)
        Me.Controls.Add(Me.Gray)
        Me.Controls.Add(Me.Brown)
        Me.Controls.Add(Me.Purple)
        Me.Controls.Add(Me.Yellow)
        Me.Controls.Add(Me.Blue)
        Me.Controls.Add(Me.Green)
        Me.Controls.Add(Me.Red)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox15)
        Me.Name = "frmColors"
        Me.TransparencyKey = System.Drawing.Color.Red
        Me.Controls.SetChildIndex(Me.PictureBox15, 0)
        Me.Controls.SetChildIndex(Me.PictureBox12, 0)
        Me.Controls.SetChildIndex(Me.Red, 0)
        Me.Controls.SetChildIndex(Me.Green, 0)
        Me.Controls.SetChildIndex(Me.Blue, 0)
        Me.Controls.SetChildIndex(Me.Yellow, 0)
        Me.Controls.SetChildIndex(Me.Purple, 0)
        Me.Controls.SetChildIndex(Me.Brown, 0)
        Me.Controls.SetChildIndex(Me.Gray, 0)
        Me.Controls.SetChildIndex(Me.White, 0)
        Me.Controls.SetChildIndex(Me.Orange, 0)
        Me.Controls.SetChildIndex(Me.Pink, 0)
        Me.Controls.SetChildIndex(Me.PictureBox11, 0)
        Me.Controls.SetChildIndex(Me.PictureBox13, 0)
        Me.Controls.SetChildIndex(Me.PictureBox14, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
