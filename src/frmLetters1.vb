' Shows the last typed character, in uppercase, large in the middle of the form and plays its
' spoken sound, while the mouse draws freehand lines over it. KeyPress and tmrTimer work together
' to throttle input: KeyPress enables the timer and ignores further presses until Tick disables it
' again. KeyDown repaints the current character in a colour chosen by general.KeyColor. MouseDown,
' MouseMove and MouseUp share x, y and fDrawing to join segments into strokes. fDrawn tells the
' next key press to clear those strokes with Refresh. Clicking a PictureBox swatch sets the pen
' colour through SelectColor.
Option Explicit On 

Imports System.Drawing.Drawing2D

Partial Public Class frmLetters1

    ''' <summary>
    ''' x and y hold the last mouse position; x = -1 means there is no previous point, so the next
    ''' segment is not joined to an old stroke.
    ''' </summary>
    Dim x As Long
    Dim y As Long
    Dim f As Font
    Dim fontSydarel As Font
    Dim strOldChar As String
    Dim fDrawing As Boolean
    Dim b As New SolidBrush(Color.FromName("white"))
    Dim bFlower As New SolidBrush(Color.FromName("white"))
    Dim p As New Pen(Color.FromArgb(255, 0, 100, 255))
    Dim pBlack As New Pen(Color.FromArgb(255, 0, 0, 0))

    Dim fontOld As Font
    Dim fontOld2 As Font
    ''' <summary>
    ''' Set by any mouse movement, so the next key press repaints the form and erases lines drawn
    ''' with CreateGraphics.
    ''' </summary>
    Dim fDrawn As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Letters1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        f = New Font("Arial", general.ScaleItH(350, Me))
        fontSydarel = New Font("Sydarel Symbols", general.ScaleItH(55, Me))
        x = -1
        y = -1
        fDrawing = False
        Dim c As Control
        For Each c In Me.Controls
            ' Every PictureBox becomes a colour swatch handled by ClickHandler.
            If TypeOf c Is PictureBox Then AddHandler c.Click, AddressOf ClickHandler
        Next

        SelectColor(pic1)
        ' Simulates pressing A, so the form opens already showing a letter.
        SendKeys.Send("A")

        ' Pen width scales with form height: 7 pixels at 600 high, 14 at 1200.
        p.Width = 7 * Me.Height / 600
        p.StartCap = LineCap.Round
        p.EndCap = p.StartCap

        pBlack.Width = 7 * Me.Height / 600
        pBlack.StartCap = LineCap.Round
        pBlack.EndCap = p.StartCap


    End Sub

    Private Sub frmLetters1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If tmrTimer.Enabled Then Exit Sub
        tmrTimer.Enabled = True

        ' The form is cleared only when something was drawn or the character changed; pressing the
        ' same key again draws over the existing character.
        If fDrawn Or Not (UCase(e.KeyChar) = strOldChar) Then
            Me.Refresh()
            fDrawn = False
        End If
        Dim g As Graphics
        g = Me.CreateGraphics
        general.DrawTextCenter(g, UCase(e.KeyChar), "", f, b, Me.Width * 0.5, Me.Height * 0.55)

        ' InStr returns a position above zero for a digit, which counts as True.
        If InStr("0123456789", UCase(e.KeyChar)) Then
            playsound2.PlayNumber(UCase(e.KeyChar))
        Else
            playsound2.PlayLetter(UCase(e.KeyChar))
        End If

        strOldChar = UCase(e.KeyChar)
        g.Dispose()

    End Sub

    Private Sub frmLetters1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' general.KeyColor returning black means the key has no colour, so nothing is redrawn.
        If Not (general.KeyColor(e.KeyCode).ToString = "Color [Black]") Then
            b.Color = general.KeyColor(e.KeyCode)
            Dim g As Graphics
            g = Me.CreateGraphics
            general.DrawTextCenter(g, strOldChar, "", f, b, Me.Width * 0.5, Me.Height * 0.55)
            g.Dispose()

        End If
    End Sub

    Private Sub lblSymbol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub frmLetters1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Dim pDraw As Pen
        If e.Button = Windows.Forms.MouseButtons.Left Then
            pDraw = p
        Else
            pDraw = pBlack
        End If

        If Not x = -1 And fDrawing Then
            fDrawn = True
            Dim g As Graphics
            g = Me.CreateGraphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.DrawLine(pDraw, x, y, e.X, e.Y)
            g.Dispose()
        End If
        x = e.X
        y = e.Y
        fDrawn = True

    End Sub

    Private Sub frmLetters1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        fDrawing = True
        fDrawn = False
        playsound2.PlaySound("VAND2")
    End Sub

    Private Sub frmLetters1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Dim g As Graphics = Me.CreateGraphics
        Dim pDraw As Pen
        If e.Button = Windows.Forms.MouseButtons.Left Then
            pDraw = p
        Else
            pDraw = pBlack
        End If

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' A one-pixel line with round caps leaves a dot, so a click without movement still marks
        ' the form.
        g.DrawLine(pDraw, e.X + 1, e.Y, e.X, e.Y)

        g.Dispose()

        fDrawing = False
        ' Resetting x keeps the next stroke from joining this one.
        x = -1
        playsound2.PlaySound("DROPP5")


    End Sub

    Private Sub ColorClickHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        p.Color = CType(sender, Label).ForeColor
    End Sub
    Private Sub ClickHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim c As Color
        c = CType(sender, PictureBox).BackColor
        ' Black swatches cannot be selected.
        If Not (c.ToString = Color.Black.ToString) Then

            SelectColor(CType(sender, PictureBox))
        End If

    End Sub
    Private Sub SelectColor(ByVal pic As PictureBox)
        Dim c As Color
        c = pic.BackColor
        p.Color = c
        bFlower.Color = c
        ' The marker covers the middle third of the swatch; a 60-pixel swatch at left 100 gives a
        ' marker at left 120, 20 wide.
        picSelected.Left = pic.Left + pic.Width / 3
        picSelected.Width = pic.Width / 3
        picSelected.Top = pic.Top + pic.Height / 3
        picSelected.Height = pic.Height / 3

    End Sub
    Private Sub tmrTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTimer.Tick
        ' Ends the throttle window and accepts key presses again.
        tmrTimer.Enabled = False
    End Sub
End Class
