' Shows the digits 0 to 9 as a grid of colored cells in the upper part of the form, with a row of
' symbols below it whose count equals the chosen digit. A mouse click on a cell and a digit key
' press both lead to UpdateNumber. It advances that cell's background color and moves to the next
' symbol and color. It then redraws the cell and the symbol strip and passes the digit to
' PlayNumber. Load must run before any drawing, because it builds the font, the symbol table and
' the palette; the Paint handlers redraw from colColor and intNumber.
Imports MiniSydarel.general
Public Class frmNumbers

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Holds the digits in grid order: cell (i, j) shows the character at position i + (j - 1) *
    ''' intX, so with 5 columns cell (3, 2) shows position 8, the digit 7.
    ''' </summary>
    Dim strDigits = "0123456789"
    ''' <summary>
    ''' The grid is intX columns by intY rows, and intX * intY matches the length of strDigits.
    ''' </summary>
    Dim intX As Integer = 5
    Dim intY As Integer = 2
    Dim intXSize As Long
    Dim intYSize As Long
    Dim intXPos As Long
    Dim intYPos As Long
    Dim f As Font
    Dim b As New SolidBrush(Color.White)
    Dim intBorder As Integer = 50
    Dim p As New Pen(Color.White, 5)
    ''' <summary>
    ''' Holds, for each cell position, a 1-based index into colColors giving that cell's background.
    ''' </summary>
    Dim colColor(40) As Integer
    Dim colColors(10) As Color
    Dim intNumber As Integer
    Dim intPicture As Integer
    Dim intCurrPicture As Integer
    ''' <summary>
    ''' Entries 1 to 6 are used, and intCurrPicture selects which one is drawn.
    ''' </summary>
    Dim Pictures(6) As Picture

    Dim fUpdating As Boolean

    Structure Picture
        Dim Ascii As Integer
        Dim Color As Color
    End Structure

    Private Sub frmNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Every cell starts at palette entry 1, which is black.
        For i = 1 To UBound(colColor)
            colColor(i) = 1
        Next i

        f = New Font("Arial", ScaleItH(58, Me))

        Pictures(1).Ascii = 78
        Pictures(1).Color = Color.FromArgb(&HFF, &H99, &H0)
        Pictures(2).Ascii = 163
        Pictures(2).Color = Color.FromArgb(20, 0, 220)
        Pictures(3).Ascii = 77
        Pictures(3).Color = Color.FromArgb(225, 255, 51)
        Pictures(4).Ascii = 52
        Pictures(4).Color = Color.FromArgb(0, 225, 70)
        Pictures(5).Ascii = 47
        Pictures(5).Color = Color.FromArgb(255, 20, 20)
        Pictures(6).Ascii = 63
        Pictures(6).Color = Color.FromArgb(200, 200, 0)

        intCurrPicture = 1

        colColors(1) = Color.Black
        colColors(2) = Color.Blue
        colColors(3) = Color.Green
        colColors(4) = Color.Gold
        colColors(5) = Color.Purple
        colColors(6) = Color.Red
        colColors(7) = Color.MediumSeaGreen
        colColors(8) = Color.Khaki
        colColors(9) = Color.HotPink
        colColors(10) = Color.RoyalBlue
    End Sub

    Private Sub DrawNumbers()
        Dim g As Graphics = Me.CreateGraphics
        Dim i As Integer
        Dim j As Integer

        intXSize = (Me.Width - ScaleItW(intBorder * 2, Me)) \ intX
        ' The grid spans the form width minus a border on each side, but only the top 60% of the
        ' form height.
        intYSize = (Me.Height * 0.6 - ScaleItH(intBorder * 2, Me)) \ intY

        For i = 1 To intX
            For j = 1 To intY
                Call DrawSingleNumber(g, i, j, Color.White)
            Next j

            ' Draws a 2-pixel divider between columns, shifted by 1 so it is centered on the
            ' boundary.
            If i < intX Then
                g.FillRectangle(b, New Rectangle(intXSize * i + ScaleItW(intBorder, Me) - 1, ScaleItH(intBorder, Me) - 1, 2, Me.Height * 0.6 - ScaleItH(intBorder * 2, Me)))
            End If
        Next i

        For j = 1 To intY - 1
            g.FillRectangle(b, New Rectangle(ScaleItW(intBorder, Me) - 1, intYSize * j + ScaleItH(intBorder, Me) - 1, Me.Width - ScaleItW(intBorder * 2, Me), 2))
        Next j
        g.Dispose()
    End Sub

    Private Sub DrawSingleNumber(ByVal g As Graphics, ByVal i As Long, ByVal j As Long, ByVal c As Color)
        Dim intX2 As Long
        Dim intY2 As Long
        Dim l As Long
        Dim m As Long
        Dim s As String

        s = Mid(strDigits, i + (j - 1) * intX, 1)

        l = g.MeasureString(s, f).Width
        m = g.MeasureString(s, f).Height

        intXPos = intXSize * (i - 1) + ScaleItW(intBorder, Me)
        intYPos = intYSize * (j - 1) + ScaleItH(intBorder, Me)

        intX2 = intXSize * (i - 0.5) - l / 2 + ScaleItW(intBorder, Me)
        intY2 = intYSize * (j - 0.5) - m / 2 + ScaleItH(intBorder, Me)

        b.Color = colColors(colColor(i + (j - 1) * intX))
        ' The fill is inset by 1 pixel on each side so it does not paint over the divider lines.
        g.FillRectangle(b, New Rectangle(intXPos + 1, intYPos + 1, intXSize - 2, intYSize - 2))
        b.Color = c

        g.DrawString(s, f, b, intX2, intY2)
    End Sub

    Private Sub frmNumbers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
    End Sub

    Private Sub frmNumbers_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Dim i As Object
        Dim j As Object

        ' Converts the pointer position into a 1-based cell, then clamps it so a click in the
        ' border picks the nearest edge cell.
        i = 1 + Int((e.X - ScaleItW(intBorder, Me)) / intXSize)
        j = 1 + Int((e.Y - ScaleItH(intBorder, Me)) / intYSize)

        If i > intX Then i = intX
        If j > intY Then j = intY
        If i < 1 Then i = 1
        If j < 1 Then j = 1

        UpdateNumber(i, j)
    End Sub

    Public Sub UpdateNumber(ByVal x As Integer, ByVal y As Integer)
        Dim i As Integer
        Dim g As Graphics

        i = x + intX * (y - 1)

        g = Me.CreateGraphics

        ' Application.DoEvents below lets pending clicks and keys run, so a nested call sees the
        ' flag set and skips the color change and the sound.
        If Not fUpdating Then
            fUpdating = True

            ' Cycles through the palette entries 1 to 10 and then wraps back to 1.
            colColor(i) = colColor(i) + 1
            If colColor(i) > UBound(colColors) Then
                colColor(i) = 1
            End If
            If colColor(i) < 1 Then
                colColor(i) = UBound(colColors)
            End If

            intCurrPicture += 1
            If intCurrPicture > 6 Then intCurrPicture = 1

            DrawSingleNumber(g, x, y, Color.Silver)

            ' The digit value is the cell position minus 1, so cell (3, 2) gives 7 symbols.
            DrawImages(x + (y - 1) * intX - 1)
            intNumber = x + (y - 1) * intX - 1

            PlayNumber(Trim(Str(x + (y - 1) * intX - 1)))

            Application.DoEvents()

            fUpdating = False
        End If
        ' The digit is drawn silver while its number is played, and here it returns to white.
        DrawSingleNumber(g, x, y, Color.White)

        g.Dispose()
    End Sub

    Private Sub DrawImages(ByVal intNrOfImages As Integer)
        Dim i As Integer
        Dim intSpace As Integer
        Dim intStartPos As Integer
        Dim b As New SolidBrush(Color.White)
        Dim f As New Font("Sydarel Symbols", ScaleItH(68, Me))
        Dim g As Graphics = picImages.CreateGraphics

        g.Clear(Color.Black)
        b.Color = Pictures(intCurrPicture).Color
        intSpace = picImages.Width / 10
        ' Centers the row: with a width of 500 and 3 images the spacing is 50 and the start is
        ' 200, giving 200, 250 and 300. For 0 images only the clear is done.
        intStartPos = Int(picImages.Width / 2 - ((intSpace * (intNrOfImages - 1)) / 2))
        For i = 1 To intNrOfImages
            DrawTextCenter(g, Chr(Pictures(intCurrPicture).Ascii), "", f, b, _
                intStartPos + (i - 1) * intSpace, picImages.Height / 2)
        Next i
        b.Dispose() : f.Dispose() : g.Dispose()
    End Sub

    Private Sub frmNumbers_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        DrawNumbers()
    End Sub

    Private Sub picImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picImages.Click
    End Sub

    Private Sub picImages_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picImages.Paint
        DrawImages(intNumber)
    End Sub

    Private Sub frmNumbers_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim i As Integer

        ' InStr gives a 1-based position, so key 7 gives 8, which maps to column (7 Mod 5) + 1 = 3
        ' and row 7 \ 5 + 1 = 2. Any other key gives 0 and is ignored.
        i = InStr(strDigits, UCase(e.KeyChar))

        If i Then
            UpdateNumber((i - 1) Mod intX + 1, (i - 1) \ intX + 1)
        End If
    End Sub
End Class
