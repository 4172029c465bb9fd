''' <summary>
''' Doodle, Numbers, Letters and Colours as a child uses them, and what every exercise shares.
''' </summary>
Public Class ExerciseTests
    ''' <summary>
    ''' Reset disposes every open form and restores the first-start settings and module values, so
    ''' each test begins with English, sounds and music on and a fresh instruction table, whatever
    ''' the test before it left behind.
    ''' </summary>
    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub DoodleTakesSwatchesAndSymbolsAndDraws()
        ' Shown pumps the message loop for 400 ms after showing, so Load and the first Paint have
        ' run before any assert.
        Dim f As frmDoodle = Shown(New frmDoodle)
        Dim red As PictureBox = f.PictureBox25
        Click(red)
        Assert.Equal(New Rectangle(79, 24, 16, 15), f.picSelected.Bounds)
        Click(f.PictureBox3)
        ' The selection frame does not move for PictureBox3, so the test expects that click to
        ' change nothing.
        Assert.Equal(New Rectangle(79, 24, 16, 15), f.picSelected.Bounds)

        ' Symbol 1 draws a thin line while dragging, in the swatch colour.
        MouseDown(f.picSymbols, 5, 5)
        ' Field walks up the base types, so it finds a private field declared on the form or on
        ' any class it inherits.
        Assert.Equal(1, Field(f, "intImageNr"))
        MouseDown(f, 300, 300)
        ' Raise calls the protected On... methods directly, so the handlers run without a real
        ' pointer; the moves come in the order a drag would send them.
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 300, 300, 0))
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 400, 300, 0))
        Raise(f, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 400, 300, 0))
        ' Pixel pumps 100 ms and then reads one pixel from the screen, so this checks what is
        ' drawn, halfway along the line from x 300 to 400; SameColor compares ARGB values, not
        ' colour names.
        Assert.True(SameColor(red.BackColor, Pixel(f, 350, 300)))

        ' A right drag draws black over it.
        MouseDown(f, 350, 250, MouseButtons.Right)
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Right, 0, 350, 250, 0))
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Right, 0, 350, 350, 0))
        ' The vertical right drag from y 250 to 350 crosses the red line at (350, 300).
        Assert.True(SameColor(Color.Black, Pixel(f, 350, 300)))

        ' A click without moving leaves a dot.
        MouseDown(f, 500, 500)
        Raise(f, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 500, 500, 0))
        Assert.True(SameColor(red.BackColor, Pixel(f, 500, 500)))
    End Sub

    <Fact>
    Public Sub DoodleSymbolNumberFollowsTheClickedCell()
        Dim f As frmDoodle = Shown(New frmDoodle)
        Dim w As Integer = f.picSymbols.Width
        Dim h As Integer = f.picSymbols.Height
        ' The first point lies in the right half at a quarter of the height; h - 1 keeps the
        ' second point inside the control's bottom row.
        MouseDown(f.picSymbols, w * 3 \ 4, h * 5 \ 20)
        Assert.Equal(6, Field(f, "intImageNr"))
        Assert.Equal("|", Field(f, "strImage"))
        MouseDown(f.picSymbols, w \ 4, h - 1)
        Assert.Equal(19, Field(f, "intImageNr"))
    End Sub

    <Fact>
    Public Sub NumbersStepTheTileAndSayTheDigit()
        Dim f As frmNumbers = Shown(New frmNumbers)
        ' The array is fetched once; as an array is a reference type, the reads below see the
        ' form's later changes.
        Dim colColor() As Integer = Field(f, "colColor")
        ' Tile 8 (column 3, row 2) holds the digit 7.
        Assert.Equal({"English/7.wav"}, Played(Sub() MouseDown(f, 400, 250)))
        Assert.Equal(2, colColor(8))
        Assert.Equal(7, Field(f, "intNumber"))
        Assert.Equal({"English/7.wav"}, Played(Sub() KeyPress(f, "7"c)))
        Assert.Equal(3, colColor(8))
        ' A key that is no digit plays nothing and leaves the current number as it was.
        Assert.Empty(Played(Sub() KeyPress(f, "x"c)))
        Assert.Equal(7, Field(f, "intNumber"))
    End Sub

    <Fact>
    Public Sub NumbersClampBorderClicksAndWrapTheColours()
        Dim f As frmNumbers = Shown(New frmNumbers)
        Dim colColor() As Integer = Field(f, "colColor")
        ' The test expects a click in the border to go to the nearest corner tile: (2, 2) to the 0
        ' and (799, 599) to the 9.
        Assert.Equal({"English/0.wav"}, Played(Sub() MouseDown(f, 2, 2)))
        Assert.Equal({"English/9.wav"}, Played(Sub() MouseDown(f, 799, 599)))
        ' One click above and nine here make ten steps on tile 10, which bring its index back to
        ' 1, so the colours wrap.
        For i As Integer = 1 To 9
            MouseDown(f, 799, 599)
        Next
        Assert.Equal(1, colColor(10))
    End Sub

    <Fact>
    Public Sub LettersSayAndDrawTheKeyAndRecolourOnColourKeys()
        ' Opened from the menu's cell 4, it types A for itself.
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        Dim sounds As List(Of String) = Played(Sub()
                                                   MouseDown(menu, 200, 300)
                                                   ' The extra second gives the menu time to open the
                                                   ' exercise and give it its A.
                                                   Pump(1000)
                                               End Sub)
        Assert.Equal({"PLOPP2.wav", "English/A.wav"}, sounds)
        ' Single fails when no frmLetters1, or more than one, is open.
        Dim f As frmLetters1 = Application.OpenForms.OfType(Of frmLetters1)().Single()
        Dim b As SolidBrush = Field(f, "b")
        Pump(300)
        Assert.Equal({"English/5.wav"}, Played(Sub() KeyPress(f, "5"c)))
        Pump(300)
        Assert.Equal({"English/B.wav"}, Played(Sub() KeyPress(f, "b"c)))
        ' The lower-case key is kept as upper case.
        Assert.Equal("B", Field(f, "strOldChar"))

        KeyDown(f, Keys.F2)
        Assert.Equal(KeyColor(Keys.F2), b.Color)
        ' A brush in the TransparencyKey colour would draw see-through text.
        Assert.NotEqual(f.TransparencyKey.ToArgb, b.Color.ToArgb)
        KeyDown(f, Keys.X)
        Assert.Equal(KeyColor(Keys.F2), b.Color)
    End Sub

    <Fact>
    Public Sub KeyColorGivesTenColoursAndBlackForOtherKeys()
        Dim colours As New List(Of Color)
        For k As Keys = Keys.F2 To Keys.F11
            ' ToString is compared because Color equality also checks the name: a FromArgb black
            ' prints as "Color [A=255, R=0, G=0, B=0]", not "Color [Black]".
            Assert.NotEqual("Color [Black]", KeyColor(k).ToString)
            colours.Add(KeyColor(k))
        Next
        ' Distinct uses Color equality, so no two colour keys share a colour.
        Assert.Equal(10, colours.Distinct().Count())
        Assert.Equal("Color [Black]", KeyColor(Keys.F1).ToString)
        Assert.Equal("Color [Black]", KeyColor(Keys.A).ToString)
    End Sub

    <Fact>
    Public Sub LettersMouseDrawsInTheSwatchColour()
        Dim f As frmLetters1 = Shown(New frmLetters1)
        ' No swatch is the form's see-through colour.
        For Each c As Control In f.Controls
            Assert.NotEqual(f.TransparencyKey.ToArgb, c.BackColor.ToArgb)
        Next
        Click(f.PictureBox13)
        Assert.Equal(f.PictureBox13.Left + 16, f.picSelected.Left)
        MouseDown(f, 150, 500)
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 150, 500, 0))
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 250, 500, 0))
        Raise(f, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 250, 500, 0))
        Assert.True(SameColor(Color.LimeGreen, Pixel(f, 200, 500)))
    End Sub

    <Fact>
    Public Sub ColoursSayTheSwatchAndPaintWithIt()
        Dim f As frmColors = Shown(New frmColors)
        Dim p As Pen = Field(f, "p")
        Assert.Equal({"English/Red.wav"}, Played(Sub() Click(f.Red)))
        Assert.True(SameColor(Color.Firebrick, p.Color))
        ' PictureBox15 is expected to say nothing and leave the pen as it was.
        Assert.Empty(Played(Sub() Click(f.PictureBox15)))
        Assert.True(SameColor(Color.Firebrick, p.Color))

        MouseDown(f, 100, 500)
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 100, 500, 0))
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 300, 500, 0))
        ' No mouse up is sent; the pixel at x 200 lies midway along the drag.
        Assert.True(SameColor(Color.Firebrick, Pixel(f, 200, 500)))

        ' The flower is 12 darker per channel than the pen.
        MouseDown(f, 600, 500, MouseButtons.Right)
        Dim flower As SolidBrush = Field(f, "bFlower")
        ' Firebrick is 178, 34, 34; less 12 per channel gives 166, 22, 22.
        Assert.Equal(Color.FromArgb(166, 22, 22), flower.Color)
    End Sub

    <Theory>
    <InlineData(GetType(frmDoodle))>
    <InlineData(GetType(frmNumbers))>
    <InlineData(GetType(frmLetters1))>
    <InlineData(GetType(frmColors))>
    <InlineData(GetType(frmAlphabet))>
    <InlineData(GetType(frmSymbols1))>
    <InlineData(GetType(frmOddOut))>
    <InlineData(GetType(frmPress))>
    Public Sub F1ShowsTheHelpAndAltF4BringsBackTheMenu(ByVal form As Type)
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        Dim m As MidiFile = Field(menu, "m")
        Dim f As Form = Shown(CType(Activator.CreateInstance(form), Form))
        ' The music is expected to pause while an exercise is shown.
        Assert.True(m.Paused)

        KeyDown(f, Keys.F1)
        Pump()
        Dim help As frmHelp = Application.OpenForms.OfType(Of frmHelp)().Single()
        Assert.Equal(htInstructions(f.Name), help.lblHelpText.Text)
        f.Activate()
        Pump()
        ' The help form is expected to close once the exercise takes the focus back.
        Assert.True(help.IsDisposed)

        ' AltF4 calls ProcessCmdKey with Alt+F4, the path exerciseform's override uses to close.
        AltF4(f)
        Pump(100)
        Assert.True(f.IsDisposed)
        ' Once the exercise is closed, the menu's timer runs again and the music plays on.
        Assert.True(menu.tmrTimer.Enabled)
        Assert.False(m.Paused)
    End Sub
End Class
