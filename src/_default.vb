''' <summary>
''' The shared window of the program: a black 800 by 600 form without border, centred on the
''' screen. KeyPreview lets the forms' key handlers see keys while a child control has focus.
''' </summary>
Public Class _default
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        Me.BackColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.KeyPreview = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    End Sub
End Class
