''' <summary>
''' A drawing canvas form with a color palette and a two-column grid of symbol glyphs. When the
''' first or second grid entry is selected, left-button drags draw freehand lines in the chosen
''' color. When any later entry is selected, a left click stamps that entry's glyph centered at the
''' cursor. A right-button drag draws a wide black line in any mode. MouseDown arms drawing,
''' MouseMove joins successive points through the shared x/y fields, and MouseUp finishes the action
''' and clears x. All drawing goes straight onto the form through CreateGraphics rather than through
''' a Paint handler.
''' </summary>
Public Class frmDoodle
    Inherits exerciseform

    Dim fDrawing As Boolean
    Dim fDrawn As Boolean
    Dim bFlower As SolidBrush = New SolidBrush(Color.FromArgb(255, 0, 255, 255))
    Dim d As Pen = New Pen(Color.Black, 20)
    Dim p As Pen = New Pen(Color.White, 20)

    Dim fontSydarel As Font = New Font("Sydarel Symbols", ScaleItH(45, Me))
    ''' <summary>
    ''' An x of -1 means there is no previous point, so MouseMove stores the point without drawing a
    ''' segment; MouseUp sets it back to -1 so a new stroke never joins the last one.
    ''' </summary>
    Dim x As Integer = -1
    Dim y As Integer = -1
    ''' <summary>
    ''' Each character is one glyph in the symbol font, and intImageNr is a 1-based position into
    ''' this string.
    ''' </summary>
    Dim strImages = "pp8EK|;T3-" & Chr(34) & "J64NP(R!%#&"
    Dim strImage = "!"
    ''' <summary>
    ''' Values 1 and 2 select the thin and thick freehand pens; 3 and above select glyph stamping.
    ''' </summary>
    Dim intImageNr = 1
    Dim xStart As Integer
    Dim yStart As Integer

    Private Sub frmDoodle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As Control
        For Each c In Controls
            If TypeOf c Is PictureBox Then
                AddHandler c.Click, AddressOf ClickHandler
            End If
        Next
        ' Pen widths scale with form height: at a height of 600 px, d is 15, the thin pen is 3 and
        ' the thick pen is 10.
        d.Width = 15 * Height / 600
        d.StartCap = Drawing2D.LineCap.Round
        d.EndCap = d.StartCap

        SelectColor(pic1)
    End Sub

    Private Sub frmDoodle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Dim g As Graphics
        g = CreateGraphics()

        ' A click without movement still leaves a round dot, because the segment is only one pixel
        ' long.
        If intImageNr <= 2 And e.Button = Windows.Forms.MouseButtons.Left Then

            If intImageNr = 1 Then
                p.Width = 3 * Height / 600
            Else
                p.Width = 10 * Height / 600
            End If
            p.StartCap = Drawing2D.LineCap.Round
            p.EndCap = p.StartCap
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.DrawLine(p, e.X + 1, e.Y, e.X, e.Y)
            playsound2.PlaySound("DROPP5")

        ElseIf intImageNr > 2 And e.Button = Windows.Forms.MouseButtons.Left Then
            Dim f As Font
            fDrawn = True
            f = New Font("Sydarel Symbols", ScaleItW(80, Me))
            DrawTextCenter(g, strImage, "", f, bFlower, e.X, e.Y)
            f.Dispose()
        End If

        fDrawing = False
        x = -1

        g.Dispose()

    End Sub

    Private Sub frmDoodle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Dim g As Graphics
        ' The x/y point is also tracked while hovering in pen mode, but a segment is drawn only
        ' after MouseDown has set fDrawing.
        If e.Button = Windows.Forms.MouseButtons.Right Or intImageNr <= 2 Then
            If (x <> -1) And fDrawing Then
                fDrawn = True
                If intImageNr = 1 Then
                    p.Width = 3 * Height / 600
                Else
                    p.Width = 10 * Height / 600
                End If
                p.StartCap = Drawing2D.LineCap.Round
                p.EndCap = p.StartCap
                g = CreateGraphics()
                g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                If e.Button = Windows.Forms.MouseButtons.Right Then
                    g.DrawLine(d, x, y, e.X, e.Y)
                Else
                    g.DrawLine(p, x, y, e.X, e.Y)
                End If
                g.Dispose()
            End If
            x = e.X
            y = e.Y
        End If

    End Sub

    Private Sub frmDoodle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        fDrawing = True
        fDrawn = False
        xStart = e.X
        yStart = e.Y
        playsound2.PlaySound("VAND2")
    End Sub

    Private Sub picSymbols_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSymbols.Click

    End Sub

    Private Sub ClickHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Dim c As Color
        c = CType(sender, PictureBox).BackColor
        ' Black swatches are ignored; the colors are compared by their string form.
        If c.ToString() = Color.Black.ToString() Then
            Exit Sub
        End If
        SelectColor(sender)
    End Sub

    Private Sub SelectColor(ByVal pic As PictureBox)
        Dim c As Color = pic.BackColor
        p.Color = c
        bFlower.Color = c
        ' The grid is repainted so the highlighted glyph shows the new color.
        picSymbols.Refresh()

        ' The picSelected marker covers the middle third of the chosen swatch.
        picSelected.Left = pic.Left + pic.Width / 3
        picSelected.Width = pic.Width / 3
        picSelected.Top = pic.Top + pic.Height / 3
        picSelected.Height = pic.Height / 3
    End Sub

    Private Sub picSymbols_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picSymbols.Paint
        Dim f1, f, fInt, fSymbol As Font
        Dim b As SolidBrush = New SolidBrush(Color.FromArgb(255, 40, 40, 40))
        Dim i As Integer
        f1 = New Font("Sydarel Symbols", ScaleItW(50, Me))
        f = New Font("Sydarel Symbols", ScaleItW(45, Me))
        fInt = New Font("Sydarel Symbols", ScaleItW(25, Me))
        ' Entry 0 uses the smallest font, entries 1 and 6 the medium font, and all others the
        ' large font.
        For i = 0 To 19
            If i = 0 Then
                fSymbol = fInt
            ElseIf i = 1 Or i = 6 Then
                fSymbol = f
            Else
                fSymbol = f1
            End If
            If intImageNr = (i + 1) Then
                ' Cell centers: the column (i Mod 2) sets x at 1/4 or 3/4 of the width, and the
                ' row (i \ 2) sets y at (row + 0.5)/10 of the height. For example, with i = 5, a
                ' width of 200 and a height of 1000, the center is (150, 250).
                DrawTextCenter(e.Graphics, Mid(strImages, i + 1, 1), "", fSymbol, bFlower, CLng((0.5 + i Mod 2) * picSymbols.Width) \ 2, CLng((0.5 + i \ 2) * picSymbols.Height) \ 10)
            Else
                DrawTextCenter(e.Graphics, Mid(strImages, i + 1, 1), "", fSymbol, b, CLng((0.5 + i Mod 2) * picSymbols.Width) \ 2, CLng((0.5 + i \ 2) * picSymbols.Height) \ 10)
            End If
        Next
        f1.Dispose() : f.Dispose() : fInt.Dispose() : b.Dispose()
    End Sub

    Private Sub picSymbols_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSymbols.MouseDown
        Dim i As Integer
        ' This reverses the layout used in Paint. With a width of 200 and a height of 1000, a
        ' click at (150, 260) gives 1 + 1 + 2*2 = 6, the same cell as i = 5.
        i = 1 + Int(e.X / (picSymbols.Width \ 2)) + 2 * Int(e.Y / (picSymbols.Height / 10))
        strImage = Mid(strImages, i, 1)
        intImageNr = i
        picSymbols.Refresh()
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox25.Click

    End Sub
End Class
