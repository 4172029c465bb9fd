' A finger-painting style form: clicking a coloured PictureBox sets the shared pen colour and says
' the colour name, a left-button drag draws thick round-capped strokes straight onto the form, and
' any other button stamps a "!" glyph from the symbol font in a slightly darker shade of the pen
' colour. The pen p, the last point x/Y and fDrawing are shared across the mouse handlers, and
' MouseDown must run before MouseMove draws.
Partial Public Class frmColors

    Dim objHover As System.Windows.Forms.PictureBox
    Dim intX As Long
    Dim intY As Long
    Dim p As New Pen(Color.FromArgb(&HFF&, &HFF&, &HFF&, &HFF&), ScaleItW(130, Me))
    ''' <summary>
    ''' A value of -1 means no previous point yet, and MouseMove skips drawing until x is set.
    ''' </summary>
    Private x As Long = -1, Y As Long = -1
    Private fDrawing As Boolean = False
    Dim strColorname As String
    Dim fontSydarel As New Font("Sydarel Symbols", 55 * Me.Height / 600)
    Dim bFlower As New SolidBrush(Color.FromName("white"))

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmColors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As Control
        For Each c In Me.Controls
            If TypeOf c Is PictureBox Then
                ' Only PictureBoxes placed directly on the form are wired, and not ones inside
                ' containers.
                AddHandler c.Click, AddressOf ClickHandler
            End If
        Next
        p.StartCap = Drawing2D.LineCap.Round
        p.EndCap = Drawing2D.LineCap.Round
    End Sub
    Private Sub Red_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Red.Click

    End Sub

    Private Sub frmColors_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Dim g As Graphics = Me.CreateGraphics
        Dim cColor As Color
        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' A one-pixel line with round caps leaves a dot, so a click without dragging still
            ' marks the form.
            g.DrawLine(p, e.X, e.Y, e.X, e.Y + 1)
            fDrawing = True
            x = e.X
            Y = e.Y
        Else
            cColor = p.Color
            ' Each channel drops by 12 and is clamped at zero, so a pen of 200,5,100 gives
            ' 188,0,88.
            bFlower.Color = Color.FromArgb(&HFF&, DoZero(cColor.R - 12) _
            , DoZero(cColor.G - 12), DoZero(cColor.B - 12))
            general.DrawTextCenter(g, "!", "", fontSydarel, bFlower, e.X, e.Y)

        End If
        PlaySound("VAND2")
        g.Dispose()
    End Sub
    Private Sub ClickHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Static bInside As Boolean
        Dim c As Color
        ' The guard stops a second click, let through by DoEvents, from re-entering while a name
        ' is still playing.
        If bInside Then Exit Sub
        c = CType(sender, PictureBox).BackColor
        ' The black swatch keeps the current pen colour but still plays its name.
        If c.Name <> "Black" Then
            p.Color = Color.FromArgb(&HFF&, c.R, c.G, c.B)
        End If
        bInside = True
        strColorname = sender.name
        PlayColor(strColorname)
        Application.DoEvents()
        bInside = False
    End Sub
    Private Sub frmColors_MouseMove(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button <> MouseButtons.Left Then Return
        If x <> -1 And fDrawing Then
            ' After the first drag, the width stays at this value, so later press dots use it
            ' rather than the starting width.
            p.Width = ScaleItW(100, Me)
            p.StartCap = Drawing2D.LineCap.Round
            p.EndCap = p.StartCap
            Dim g As Graphics = Me.CreateGraphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.DrawLine(p, x, Y, e.X, e.Y)
            g.Dispose()
        End If
        ' The last point is updated even when no segment was drawn.
        x = e.X
        Y = e.Y
    End Sub
    ''' <summary>
    ''' Clamps negatives to 0 and passes other values through unchanged, with no upper limit.
    ''' </summary>
    Function DoZero(ByVal int)
        If int < 0 Then
            DoZero = 0
        Else
            DoZero = int
        End If
    End Function

    Private Sub frmColors_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        PlaySound("DROPP5")
    End Sub
End Class
