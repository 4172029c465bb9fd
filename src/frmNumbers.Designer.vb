Partial Class frmNumbers
    Inherits MiniSydarel.exerciseform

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
    Friend WithEvents picImages As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.picImages = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'picImages
        '
        Me.picImages.BackColor = System.Drawing.Color.Black
        Me.picImages.Location = New System.Drawing.Point(24, 360)
        Me.picImages.Name = "picImages"
        Me.picImages.Size = New System.Drawing.Size(760, 128)
        Me.picImages.TabIndex = 1000
        Me.picImages.TabStop = False
        '
        'frmNumbers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.picImages)
        Me.Name = "frmNumbers"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.picImages, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
