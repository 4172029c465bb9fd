''' <summary>
''' The letters A to Z on a board of tiles. A click on a tile or its key steps the tile's colour
''' and says the letter.
''' </summary>
Public Class frmAlphabet

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim strAlphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Dim intX As Integer = 7
    Dim intY As Integer = 4
    Dim intXSize As Long
    Dim intYSize As Long
    Dim f As Font
    Dim b As New SolidBrush(Color.White)
    Dim intBorder As Integer = 50
    ' Index into colColors of each tile, 1 to 28; tiles start black.
    Dim colColor(28) As Integer
    Dim colColors() As Color = {Color.Black, Color.Blue, Color.Green, Color.Gold, Color.Purple, _
        Color.Red, Color.MediumSeaGreen, Color.Khaki, Color.HotPink, Color.RoyalBlue}

    Private Sub frmAlphabet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        f = New Font("Arial", ScaleItH(58, Me))
        intXSize = (Me.Width - ScaleItW(intBorder * 2, Me)) \ intX
        intYSize = (Me.Height - ScaleItH(intBorder * 2, Me)) \ intY
    End Sub

    Private Sub frmAlphabet_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim n As Integer
        b.Color = Color.White
        e.Graphics.FillRectangle(b, ScaleItW(intBorder, Me) - 1, ScaleItH(intBorder, Me) - 1, intXSize * intX + 2, intYSize * intY + 2)
        For n = 1 To intX * intY
            DrawTile(e.Graphics, n, Color.White)
        Next n
    End Sub

    ''' <summary>
    ''' Fills tile n, numbered left to right then top to bottom, in its colour and draws its
    ''' letter in c. The white board shows between the tiles as lines.
    ''' </summary>
    Private Sub DrawTile(ByVal g As Graphics, ByVal n As Integer, ByVal c As Color)
        Dim intXPos As Long = intXSize * ((n - 1) Mod intX) + ScaleItW(intBorder, Me)
        Dim intYPos As Long = intYSize * ((n - 1) \ intX) + ScaleItH(intBorder, Me)

        b.Color = colColors(colColor(n))
        g.FillRectangle(b, New Rectangle(intXPos + 1, intYPos + 1, intXSize - 2, intYSize - 2))
        b.Color = c
        DrawTextCenter(g, Mid(strAlphabet, n, 1), "", f, b, intXPos + intXSize / 2, intYPos + intYSize / 2)
    End Sub

    Private Sub frmAlphabet_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Dim i As Integer
        Dim j As Integer

        ' Clicks in the border go to the nearest edge tile.
        i = 1 + Int((e.X - ScaleItW(intBorder, Me)) / intXSize)
        j = 1 + Int((e.Y - ScaleItH(intBorder, Me)) / intYSize)
        i = Math.Min(Math.Max(i, 1), intX)
        j = Math.Min(Math.Max(j, 1), intY)

        UpdateLetter(i + intX * (j - 1))
    End Sub

    Private Sub frmAlphabet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' InStr gives 0 for a key that is no letter, and such keys are ignored.
        Dim n As Integer = InStr(strAlphabet, UCase(e.KeyChar))
        If n Then UpdateLetter(n)
    End Sub

    ''' <summary>
    ''' Steps the colour of tile n and draws its letter silver while it is said. Tiles past Z stay
    ''' empty and silent.
    ''' </summary>
    Public Sub UpdateLetter(ByVal n As Integer)
        If n > Len(strAlphabet) Then Exit Sub
        Dim g As Graphics = Me.CreateGraphics

        colColor(n) = (colColor(n) + 1) Mod colColors.Length
        DrawTile(g, n, Color.Silver)
        g.Flush()
        PlayLetter(Mid(strAlphabet, n, 1))
        DrawTile(g, n, Color.White)

        g.Dispose()
    End Sub
End Class
