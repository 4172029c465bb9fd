Partial Class frmMainMenu

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblFlower2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents picBoxTop As System.Windows.Forms.PictureBox
    Friend WithEvents picBoxBottom As System.Windows.Forms.PictureBox
    Friend WithEvents picBoxLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picBoxRight As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents picSydarel As System.Windows.Forms.PictureBox
    Friend WithEvents tmrTimer As System.Windows.Forms.Timer
    Friend WithEvents lblPressToExit As System.Windows.Forms.Label
    Friend WithEvents lblPressForOptions As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMainMenu))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFlower2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.picBoxTop = New System.Windows.Forms.PictureBox()
        Me.picBoxBottom = New System.Windows.Forms.PictureBox()
        Me.picBoxLeft = New System.Windows.Forms.PictureBox()
        Me.picBoxRight = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblPressToExit = New System.Windows.Forms.Label()
        Me.lblPressForOptions = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.picSydarel = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tmrTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox1.Location = New System.Drawing.Point(299, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(3, 598)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox3.Location = New System.Drawing.Point(499, -1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(3, 600)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox4.Location = New System.Drawing.Point(100, 199)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(600, 3)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial", 130.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(139, 224)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 168)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "A"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFlower2
        '
        Me.lblFlower2.Font = New System.Drawing.Font("Sydarel Symbols", 160.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlower2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblFlower2.Location = New System.Drawing.Point(312, 3)
        Me.lblFlower2.Name = "lblFlower2"
        Me.lblFlower2.Size = New System.Drawing.Size(179, 197)
        Me.lblFlower2.TabIndex = 7
        Me.lblFlower2.Text = "!"
        Me.lblFlower2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Sydarel Symbols", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.Location = New System.Drawing.Point(112, 408)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 127)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "N"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Sydarel Symbols", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.Location = New System.Drawing.Point(208, 412)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 123)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "N"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Sydarel Symbols", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label4.Location = New System.Drawing.Point(111, 506)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 123)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "N"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Sydarel Symbols", 80.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label5.Location = New System.Drawing.Point(210, 509)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 123)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "?"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox7.Location = New System.Drawing.Point(202, 411)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(1, 170)
        Me.PictureBox7.TabIndex = 13
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox8.Location = New System.Drawing.Point(118, 505)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(170, 1)
        Me.PictureBox8.TabIndex = 14
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox6.Location = New System.Drawing.Point(110, 100)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(190, 1)
        Me.PictureBox6.TabIndex = 20
        Me.PictureBox6.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox9.Location = New System.Drawing.Point(200, 10)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1, 180)
        Me.PictureBox9.TabIndex = 19
        Me.PictureBox9.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Maroon
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label6.Location = New System.Drawing.Point(201, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 100)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "D"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label7.Location = New System.Drawing.Point(112, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 100)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "C"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label8.Location = New System.Drawing.Point(209, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 82)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "B"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label9.Location = New System.Drawing.Point(112, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 94)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "A"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Location = New System.Drawing.Point(543, 444)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(57, 55)
        Me.PictureBox10.TabIndex = 27
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Blue
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Location = New System.Drawing.Point(607, 444)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(57, 55)
        Me.PictureBox11.TabIndex = 26
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Location = New System.Drawing.Point(607, 506)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(57, 55)
        Me.PictureBox12.TabIndex = 25
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Firebrick
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Location = New System.Drawing.Point(543, 506)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(57, 55)
        Me.PictureBox13.TabIndex = 24
        Me.PictureBox13.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox15.Location = New System.Drawing.Point(510, 100)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(190, 1)
        Me.PictureBox15.TabIndex = 34
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox16.Location = New System.Drawing.Point(599, 10)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(1, 180)
        Me.PictureBox16.TabIndex = 33
        Me.PictureBox16.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Maroon
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label10.Location = New System.Drawing.Point(600, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 98)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label11.Location = New System.Drawing.Point(508, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 100)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label12.Location = New System.Drawing.Point(605, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 93)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label13.Location = New System.Drawing.Point(508, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 94)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Font = New System.Drawing.Font("Sydarel Symbols", 150.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label14.Location = New System.Drawing.Point(503, 224)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(174, 196)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "M"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox2.Location = New System.Drawing.Point(100, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(3, 600)
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox17.Location = New System.Drawing.Point(700, 1)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(3, 600)
        Me.PictureBox17.TabIndex = 41
        Me.PictureBox17.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Sydarel Symbols", 70.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Magenta
        Me.Label15.Location = New System.Drawing.Point(410, 131)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 95)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "!"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox21.Location = New System.Drawing.Point(100, 0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(600, 3)
        Me.PictureBox21.TabIndex = 44
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox22.Location = New System.Drawing.Point(100, 597)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(600, 3)
        Me.PictureBox22.TabIndex = 45
        Me.PictureBox22.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Firebrick
        Me.PictureBox49.Location = New System.Drawing.Point(669, 243)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox49.TabIndex = 64
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.Gold
        Me.PictureBox50.Location = New System.Drawing.Point(669, 213)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox50.TabIndex = 62
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox51.Location = New System.Drawing.Point(669, 364)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox51.TabIndex = 72
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.RoyalBlue
        Me.PictureBox52.Location = New System.Drawing.Point(669, 334)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox52.TabIndex = 69
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox53.Location = New System.Drawing.Point(669, 304)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox53.TabIndex = 67
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.Aqua
        Me.PictureBox54.Location = New System.Drawing.Point(669, 273)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox54.TabIndex = 65
        Me.PictureBox54.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Firebrick
        Me.PictureBox5.Location = New System.Drawing.Point(110, 243)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox5.TabIndex = 74
        Me.PictureBox5.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Gold
        Me.PictureBox18.Location = New System.Drawing.Point(110, 213)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox18.TabIndex = 73
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox19.Location = New System.Drawing.Point(110, 364)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox19.TabIndex = 78
        Me.PictureBox19.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.RoyalBlue
        Me.PictureBox23.Location = New System.Drawing.Point(110, 334)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox23.TabIndex = 77
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox24.Location = New System.Drawing.Point(110, 304)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox24.TabIndex = 76
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Aqua
        Me.PictureBox25.Location = New System.Drawing.Point(110, 273)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox25.TabIndex = 75
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox26.Location = New System.Drawing.Point(104, 399)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(598, 3)
        Me.PictureBox26.TabIndex = 79
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox27.Location = New System.Drawing.Point(0, 99)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox27.TabIndex = 99
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox28.Location = New System.Drawing.Point(0, 200)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox28.TabIndex = 100
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox29.Location = New System.Drawing.Point(0, 299)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox29.TabIndex = 101
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox30.Location = New System.Drawing.Point(0, 399)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox30.TabIndex = 102
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox31.Location = New System.Drawing.Point(0, 499)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox31.TabIndex = 103
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox32.Location = New System.Drawing.Point(700, 499)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox32.TabIndex = 108
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox33.Location = New System.Drawing.Point(700, 399)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox33.TabIndex = 107
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox34.Location = New System.Drawing.Point(700, 299)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox34.TabIndex = 106
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox35.Location = New System.Drawing.Point(700, 199)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox35.TabIndex = 105
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox36.Location = New System.Drawing.Point(700, 99)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(100, 3)
        Me.PictureBox36.TabIndex = 104
        Me.PictureBox36.TabStop = False
        '
        'picBoxTop
        '
        Me.picBoxTop.BackColor = System.Drawing.Color.White
        Me.picBoxTop.Location = New System.Drawing.Point(215, 241)
        Me.picBoxTop.Name = "picBoxTop"
        Me.picBoxTop.Size = New System.Drawing.Size(203, 3)
        Me.picBoxTop.TabIndex = 109
        Me.picBoxTop.TabStop = False
        Me.picBoxTop.Visible = False
        '
        'picBoxBottom
        '
        Me.picBoxBottom.BackColor = System.Drawing.Color.White
        Me.picBoxBottom.Location = New System.Drawing.Point(300, 299)
        Me.picBoxBottom.Name = "picBoxBottom"
        Me.picBoxBottom.Size = New System.Drawing.Size(203, 3)
        Me.picBoxBottom.TabIndex = 110
        Me.picBoxBottom.TabStop = False
        Me.picBoxBottom.Visible = False
        '
        'picBoxLeft
        '
        Me.picBoxLeft.BackColor = System.Drawing.Color.White
        Me.picBoxLeft.Location = New System.Drawing.Point(308, 386)
        Me.picBoxLeft.Name = "picBoxLeft"
        Me.picBoxLeft.Size = New System.Drawing.Size(3, 202)
        Me.picBoxLeft.TabIndex = 111
        Me.picBoxLeft.TabStop = False
        Me.picBoxLeft.Visible = False
        '
        'picBoxRight
        '
        Me.picBoxRight.BackColor = System.Drawing.Color.White
        Me.picBoxRight.Location = New System.Drawing.Point(399, 200)
        Me.picBoxRight.Name = "picBoxRight"
        Me.picBoxRight.Size = New System.Drawing.Size(3, 202)
        Me.picBoxRight.TabIndex = 112
        Me.picBoxRight.TabStop = False
        Me.picBoxRight.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(38, Byte), CType(38, Byte), CType(38, Byte))
        Me.PictureBox14.Enabled = False
        Me.PictureBox14.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(103, 600)
        Me.PictureBox14.TabIndex = 113
        Me.PictureBox14.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.FromArgb(CType(38, Byte), CType(38, Byte), CType(38, Byte))
        Me.PictureBox37.Enabled = False
        Me.PictureBox37.Location = New System.Drawing.Point(700, 0)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(103, 600)
        Me.PictureBox37.TabIndex = 114
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.PictureBox38.Enabled = False
        Me.PictureBox38.Location = New System.Drawing.Point(300, 200)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox38.TabIndex = 115
        Me.PictureBox38.TabStop = False
        '
        'Label16
        '
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Arial", 90.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(306, 432)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(183, 146)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "Ff"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPressToExit
        '
        Me.lblPressToExit.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.lblPressToExit.ForeColor = System.Drawing.Color.White
        Me.lblPressToExit.Location = New System.Drawing.Point(308, 360)
        Me.lblPressToExit.Name = "lblPressToExit"
        Me.lblPressToExit.Size = New System.Drawing.Size(184, 25)
        Me.lblPressToExit.TabIndex = 117
        Me.lblPressToExit.Text = "Press alt + F4 to exit"
        Me.lblPressToExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPressForOptions
        '
        Me.lblPressForOptions.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.lblPressForOptions.ForeColor = System.Drawing.Color.White
        Me.lblPressForOptions.Location = New System.Drawing.Point(309, 320)
        Me.lblPressForOptions.Name = "lblPressForOptions"
        Me.lblPressForOptions.Size = New System.Drawing.Size(182, 25)
        Me.lblPressForOptions.TabIndex = 118
        Me.lblPressForOptions.Text = "Press alt + F2 for options"
        Me.lblPressForOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(315, 215)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(168, 25)
        Me.Label19.TabIndex = 119
        Me.Label19.Text = "M I N I - S E B R A N"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSydarel
        '
        Me.picSydarel.Image = CType(resources.GetObject("picSydarel.Image"), System.Drawing.Image)
        Me.picSydarel.Location = New System.Drawing.Point(705, 404)
        Me.picSydarel.Name = "picSydarel"
        Me.picSydarel.Size = New System.Drawing.Size(114, 187)
        Me.picSydarel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSydarel.TabIndex = 120
        Me.picSydarel.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label20.Font = New System.Drawing.Font("Sydarel Symbols", 70.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(90, Byte), CType(0, Byte), CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(358, 248)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 103)
        Me.Label20.TabIndex = 121
        Me.Label20.Text = """"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrTimer
        '
        Me.tmrTimer.Interval = 300
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Sydarel Symbols", 50.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label17.Location = New System.Drawing.Point(314, 147)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 50)
        Me.Label17.TabIndex = 122
        Me.Label17.Text = "p"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Sydarel Symbols", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label23.Location = New System.Drawing.Point(512, 353)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(39, 40)
        Me.Label23.TabIndex = 124
        Me.Label23.Text = "p"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Sydarel Symbols", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label22.Location = New System.Drawing.Point(191, 354)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 40)
        Me.Label22.TabIndex = 125
        Me.Label22.Text = "p"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.Black
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(307, 359)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(186, 32)
        Me.cmdExit.TabIndex = 126
        Me.cmdExit.Text = "EXIT"
        '
        'frmMainMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblPressForOptions)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.picSydarel)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblPressToExit)
        Me.Controls.Add(Me.picBoxRight)
        Me.Controls.Add(Me.picBoxLeft)
        Me.Controls.Add(Me.picBoxBottom)
        Me.Controls.Add(Me.picBoxTop)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox53)
        Me.Controls.Add(Me.PictureBox54)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblFlower2)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainMenu"
        Me.Text = "MiniSydarel"
        Me.ResumeLayout(False)

    End Sub

End Class
