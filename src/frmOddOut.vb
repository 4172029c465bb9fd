''' <summary>
''' Four tiles, three alike and one odd. A click on the odd one deals a new round.
''' </summary>
Public Class frmOddOut

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Randomize()
        NewRound()
    End Sub

    Dim fontSydarel As Font = New Font("Sydarel Symbols", ScaleItH(120, Me))
    Dim b As New SolidBrush(Color.White)
    Dim strSymbols As String = "!#%&(-3468EJKNPRTp|"
    Dim strAlike As String
    Dim strOdd As String
    ' The odd tile, 1 to 4: left to right, then top to bottom.
    Dim intOdd As Integer

    Private Sub NewRound()
        Dim strLast As String = strAlike
        ' A new board always shows other symbols than the last.
        Do
            strAlike = Mid(strSymbols, Int(Rnd() * Len(strSymbols)) + 1, 1)
        Loop While strAlike = strLast
        Do
            strOdd = Mid(strSymbols, Int(Rnd() * Len(strSymbols)) + 1, 1)
        Loop While strOdd = strAlike
        intOdd = Int(Rnd() * 4) + 1
    End Sub

    Private Sub frmOddOut_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim i As Integer
        b.Color = Color.White
        e.Graphics.FillRectangle(b, Me.Width \ 2 - 1, 0, 2, Me.Height)
        e.Graphics.FillRectangle(b, 0, Me.Height \ 2 - 1, Me.Width, 2)
        For i = 1 To 4
            DrawTextCenter(e.Graphics, IIf(i = intOdd, strOdd, strAlike), "", fontSydarel, b, _
                Me.Width * (0.25 + 0.5 * ((i - 1) Mod 2)), Me.Height * (0.25 + 0.5 * ((i - 1) \ 2)))
        Next i
    End Sub

    Private Sub frmOddOut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Dim i As Integer = 1 + e.X \ (Me.Width \ 2) + 2 * (e.Y \ (Me.Height \ 2))
        If i = intOdd Then
            PlaySound("GNAEGG1")
            NewRound()
            Me.Refresh()
        Else
            PlaySound("VAND2")
        End If
    End Sub
End Class
