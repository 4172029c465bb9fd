Partial Class frmDoodle
    Inherits MiniSydarel.exerciseform

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picColors As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents picSymbols As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelected As System.Windows.Forms.PictureBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.picColors = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.picSymbols = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.picSelected = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'picColors
        '
        Me.picColors.Location = New System.Drawing.Point(0, 0)
        Me.picColors.Name = "picColors"
        Me.picColors.Size = New System.Drawing.Size(120, 600)
        Me.picColors.TabIndex = 1000
        Me.picColors.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(120, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(3, 600)
        Me.PictureBox2.TabIndex = 1001
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(668, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(3, 600)
        Me.PictureBox1.TabIndex = 1002
        Me.PictureBox1.TabStop = False
        '
        'picSymbols
        '
        Me.picSymbols.Location = New System.Drawing.Point(678, 0)
        Me.picSymbols.Name = "picSymbols"
        Me.picSymbols.Size = New System.Drawing.Size(129, 600)
        Me.picSymbols.TabIndex = 1003
        Me.picSymbols.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Location = New System.Drawing.Point(7, 225)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox8.TabIndex = 1008
        Me.PictureBox8.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox4.Location = New System.Drawing.Point(7, 171)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox4.TabIndex = 1007
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.DarkOrange
        Me.PictureBox5.Location = New System.Drawing.Point(7, 117)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox5.TabIndex = 1006
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Salmon
        Me.PictureBox6.Location = New System.Drawing.Point(7, 63)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox6.TabIndex = 1005
        Me.PictureBox6.TabStop = False
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.Firebrick
        Me.pic1.Location = New System.Drawing.Point(7, 9)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(48, 45)
        Me.pic1.TabIndex = 1004
        Me.pic1.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Violet
        Me.PictureBox9.Location = New System.Drawing.Point(8, 495)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox9.TabIndex = 1013
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.MediumPurple
        Me.PictureBox10.Location = New System.Drawing.Point(8, 441)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox10.TabIndex = 1012
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
        Me.PictureBox11.Location = New System.Drawing.Point(8, 387)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox11.TabIndex = 1011
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Green
        Me.PictureBox12.Location = New System.Drawing.Point(8, 333)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox12.TabIndex = 1010
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox13.Location = New System.Drawing.Point(8, 279)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox13.TabIndex = 1009
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Pink
        Me.PictureBox14.Location = New System.Drawing.Point(8, 549)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(48, 40)
        Me.PictureBox14.TabIndex = 1014
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox15.Location = New System.Drawing.Point(64, 549)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(48, 40)
        Me.PictureBox15.TabIndex = 1025
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.DarkMagenta
        Me.PictureBox16.Location = New System.Drawing.Point(64, 495)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox16.TabIndex = 1024
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.PictureBox17.Location = New System.Drawing.Point(64, 441)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox17.TabIndex = 1023
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Teal
        Me.PictureBox18.Location = New System.Drawing.Point(64, 387)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox18.TabIndex = 1022
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.PictureBox19.Location = New System.Drawing.Point(64, 333)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox19.TabIndex = 1021
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.GreenYellow
        Me.PictureBox20.Location = New System.Drawing.Point(64, 279)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox20.TabIndex = 1020
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.SlateGray
        Me.PictureBox21.Location = New System.Drawing.Point(63, 225)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox21.TabIndex = 1019
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.PictureBox22.Location = New System.Drawing.Point(63, 171)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox22.TabIndex = 1018
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Gold
        Me.PictureBox23.Location = New System.Drawing.Point(63, 117)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox23.TabIndex = 1017
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Chocolate
        Me.PictureBox24.Location = New System.Drawing.Point(63, 63)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox24.TabIndex = 1016
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.FromArgb(245, 0, 0)
        Me.PictureBox25.Location = New System.Drawing.Point(63, 9)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox25.TabIndex = 1015
        Me.PictureBox25.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(671, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 600)
        Me.PictureBox3.TabIndex = 1038
        Me.PictureBox3.TabStop = False
        '
        'picSelected
        '
        Me.picSelected.Location = New System.Drawing.Point(25, 24)
        Me.picSelected.Name = "picSelected"
        Me.picSelected.Size = New System.Drawing.Size(13, 14)
        Me.picSelected.TabIndex = 1040
        Me.picSelected.TabStop = False
        '
        'frmDoodle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.picSelected)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.picColors)
        Me.Controls.Add(Me.picSymbols)
        Me.Controls.Add(Me.PictureBox3)
        Me.Name = "frmDoodle"
        Me.TransparencyKey = System.Drawing.Color.Red
        Me.Controls.SetChildIndex(Me.PictureBox3, 0)
        Me.Controls.SetChildIndex(Me.picSymbols, 0)
        Me.Controls.SetChildIndex(Me.picColors, 0)
        Me.Controls.SetChildIndex(Me.PictureBox2, 0)
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.Controls.SetChildIndex(Me.pic1, 0)
        Me.Controls.SetChildIndex(Me.PictureBox6, 0)
        Me.Controls.SetChildIndex(Me.PictureBox5, 0)
        Me.Controls.SetChildIndex(Me.PictureBox4, 0)
        Me.Controls.SetChildIndex(Me.PictureBox8, 0)
        Me.Controls.SetChildIndex(Me.PictureBox13, 0)
        Me.Controls.SetChildIndex(Me.PictureBox12, 0)
        Me.Controls.SetChildIndex(Me.PictureBox11, 0)
        Me.Controls.SetChildIndex(Me.PictureBox10, 0)
        Me.Controls.SetChildIndex(Me.PictureBox9, 0)
        Me.Controls.SetChildIndex(Me.PictureBox14, 0)
        Me.Controls.SetChildIndex(Me.PictureBox25, 0)
        Me.Controls.SetChildIndex(Me.PictureBox24, 0)
        Me.Controls.SetChildIndex(Me.PictureBox23, 0)
        Me.Controls.SetChildIndex(Me.PictureBox22, 0)
        Me.Controls.SetChildIndex(Me.PictureBox21, 0)
        Me.Controls.SetChildIndex(Me.PictureBox20, 0)
        Me.Controls.SetChildIndex(Me.PictureBox19, 0)
        Me.Controls.SetChildIndex(Me.PictureBox18, 0)
        Me.Controls.SetChildIndex(Me.PictureBox17, 0)
        Me.Controls.SetChildIndex(Me.PictureBox16, 0)
        Me.Controls.SetChildIndex(Me.PictureBox15, 0)
        Me.Controls.SetChildIndex(Me.picSelected, 0)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
