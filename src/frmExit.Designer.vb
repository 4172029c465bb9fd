<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmExit

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lnkKidsSoftware As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWebAddress As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkEducationalFreeware As System.Windows.Forms.LinkLabel
    Friend WithEvents imgDonate As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmExit))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.imgDonate = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lnkKidsSoftware = New System.Windows.Forms.LinkLabel()
        Me.lnkWebAddress = New System.Windows.Forms.LinkLabel()
        Me.lnkEducationalFreeware = New System.Windows.Forms.LinkLabel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(24, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Thanks for using Minisebran! I hope you enjoy it! You can download the latest ver" & _
        "sion from Minisebran's homepage:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgDonate
        '
        Me.imgDonate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgDonate.Image = CType(resources.GetObject("imgDonate.Image"), System.Drawing.Image)
        Me.imgDonate.Location = New System.Drawing.Point(24, 360)
        Me.imgDonate.Name = "imgDonate"
        Me.imgDonate.Size = New System.Drawing.Size(72, 40)
        Me.imgDonate.TabIndex = 1
        Me.imgDonate.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(24, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "You can find more fun software for kids on the website Kids Software"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(24, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(304, 32)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "and in the Toddlers section of the website Educational Freeware"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(24, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(304, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Have fun!"
        '
        'lnkKidsSoftware
        '
        Me.lnkKidsSoftware.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkKidsSoftware.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkKidsSoftware.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkKidsSoftware.Location = New System.Drawing.Point(24, 154)
        Me.lnkKidsSoftware.Name = "lnkKidsSoftware"
        Me.lnkKidsSoftware.Size = New System.Drawing.Size(312, 24)
        Me.lnkKidsSoftware.TabIndex = 37
        Me.lnkKidsSoftware.TabStop = True
        Me.lnkKidsSoftware.Text = "http://www.kids-software.com"
        Me.lnkKidsSoftware.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkWebAddress
        '
        Me.lnkWebAddress.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkWebAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkWebAddress.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkWebAddress.Location = New System.Drawing.Point(24, 71)
        Me.lnkWebAddress.Name = "lnkWebAddress"
        Me.lnkWebAddress.Size = New System.Drawing.Size(312, 24)
        Me.lnkWebAddress.TabIndex = 36
        Me.lnkWebAddress.TabStop = True
        Me.lnkWebAddress.Text = "http://www.softwaremaker.example/software/minisebran"
        Me.lnkWebAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkEducationalFreeware
        '
        Me.lnkEducationalFreeware.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkEducationalFreeware.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEducationalFreeware.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkEducationalFreeware.Location = New System.Drawing.Point(24, 218)
        Me.lnkEducationalFreeware.Name = "lnkEducationalFreeware"
        Me.lnkEducationalFreeware.Size = New System.Drawing.Size(296, 24)
        Me.lnkEducationalFreeware.TabIndex = 38
        Me.lnkEducationalFreeware.TabStop = True
        Me.lnkEducationalFreeware.Text = "http://www.educational-freeware.com/"
        Me.lnkEducationalFreeware.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Location = New System.Drawing.Point(24, 344)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(292, 4)
        Me.PictureBox6.TabIndex = 39
        Me.PictureBox6.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Black
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(192, 360)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(124, 40)
        Me.cmdOK.TabIndex = 41
        Me.cmdOK.Text = "Close"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(4, 408)
        Me.PictureBox2.TabIndex = 43
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Location = New System.Drawing.Point(328, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(4, 412)
        Me.PictureBox3.TabIndex = 44
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(320, 4)
        Me.PictureBox4.TabIndex = 45
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Location = New System.Drawing.Point(8, 416)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(320, 4)
        Me.PictureBox5.TabIndex = 46
        Me.PictureBox5.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(24, 297)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 24)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "/ Anna Berg"
        '
        'frmExit
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.cmdOK
        Me.ClientSize = New System.Drawing.Size(341, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.lnkEducationalFreeware)
        Me.Controls.Add(Me.lnkKidsSoftware)
        Me.Controls.Add(Me.lnkWebAddress)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.imgDonate)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Cornsilk
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmExit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Minisebran"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
