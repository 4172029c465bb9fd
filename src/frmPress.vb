''' <summary>
''' Shows a letter, capital and small; pressing its key says it and shows another.
''' </summary>
Public Class frmPress

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Randomize()
        NewLetter()
    End Sub

    Dim f As Font = New Font("Arial", ScaleItH(200, Me))
    Dim b As New SolidBrush(Color.White)
    Dim strLetter As String

    Private Sub NewLetter()
        Dim strLast As String = strLetter
        Do
            strLetter = Chr(Asc("A") + Int(Rnd() * 26))
        Loop While strLetter = strLast
    End Sub

    Private Sub frmPress_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        DrawTextCenter(e.Graphics, strLetter & LCase(strLetter), "", f, b, Me.Width * 0.5, Me.Height * 0.5)
    End Sub

    Private Sub frmPress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If UCase(e.KeyChar) = strLetter Then
            PlayLetter(strLetter)
            NewLetter()
            Me.Refresh()
        Else
            PlaySound("VAND2")
        End If
    End Sub
End Class
