''' <summary>
''' Alphabet, Symbols, Odd one out and Press the key.
''' </summary>
Public Class NewExerciseTests
    Public Sub New()
        ' xUnit builds a new instance of the class for every test, so this runs before each one
        ' and no test starts from another's state.
        Reset()
    End Sub

    <Fact>
    Public Sub AlphabetTilesChangeColourAndSayTheirLetter()
        Dim f As frmAlphabet = Shown(New frmAlphabet)
        ' The asserts below read this array after the clicks, so they rely on the form changing
        ' this same array in place.
        Dim colColor() As Integer = Field(f, "colColor")
        ' Tiles are 100 wide and 125 high inside a 50 pixel border: B is tile 2, I is tile 9.
        Assert.Equal({"English/B.wav"}, Played(Sub() MouseDown(f, 160, 100)))
        ' With 7 tiles to a row, (160-50)\100 = 1 and (200-50)\125 = 1 give tile 1*7 + 1 + 1 = 9.
        Assert.Equal({"English/I.wav"}, Played(Sub() MouseDown(f, 160, 200)))
        Assert.Equal({"English/Q.wav"}, Played(Sub() KeyPress(f, "q"c)))
        Assert.Equal({1, 1, 1}, {colColor(2), colColor(9), colColor(17)})
        ' 160,60 lies 10 pixels inside tile B, so colour 1 paints the tile blue.
        Assert.True(SameColor(Color.Blue, Pixel(f, 160, 60)))
    End Sub

    <Fact>
    Public Sub AlphabetIgnoresOtherKeysAndEmptyTilesAndClampsTheBorder()
        Dim f As frmAlphabet = Shown(New frmAlphabet)
        Dim colColor() As Integer = Field(f, "colColor")
        Assert.Empty(Played(Sub() KeyPress(f, "5"c)))
        ' Clamped into the last column and row, this lands on tile 28, past the 26 letters, so
        ' nothing plays.
        Assert.Empty(Played(Sub() MouseDown(f, 790, 590)))
        Assert.Equal({"English/A.wav"}, Played(Sub() MouseDown(f, 0, 0)))
        ' Only A rose, to 1, so the empty tile and the digit changed no entry.
        Assert.Equal(0, colColor.Sum() - 1)
        For i As Integer = 1 To 9
            MouseDown(f, 0, 0)
        Next
        ' Ten hits on A in all, one above and nine here, bring it back to 0, so the colour count
        ' wraps after ten steps.
        Assert.Equal(0, colColor(1))
    End Sub

    <Fact>
    Public Sub SymbolsShowEachKeyInANewColour()
        Dim f As frmSymbols1 = Shown(New frmSymbols1)
        Dim b As SolidBrush = Field(f, "b")
        ' A letter and a digit both play the same sound.
        Assert.Equal({"PLOPP2.wav"}, Played(Sub() KeyPress(f, "M"c)))
        Dim first As Color = b.Color
        Assert.Equal({"PLOPP2.wav"}, Played(Sub() KeyPress(f, "7"c)))
        Assert.NotEqual(first, b.Color)
        ' Enter plays nothing; this check only rules out a return to the first colour, not whether
        ' Enter changed the brush.
        Assert.Empty(Played(Sub() KeyPress(f, ChrW(13))))
        Assert.NotEqual(first, b.Color)
    End Sub

    ' The centre of tile i of the 2 by 2 board.
    Private Sub ClickTile(ByVal f As frmOddOut, ByVal i As Integer)
        ' Tile 3 gives (2 Mod 2, 2 \ 2) = (0, 1), which is the point 200,450, the middle of the
        ' lower left 400 by 300 quarter.
        MouseDown(f, 200 + 400 * ((i - 1) Mod 2), 150 + 300 * ((i - 1) \ 2))
    End Sub

    <Fact>
    Public Sub OddOutDealsANewBoardWhenTheOddTileIsFound()
        Dim f As frmOddOut = Shown(New frmOddOut)
        For round As Integer = 1 To 2
            Dim alike As String = Field(f, "strAlike")
            Assert.NotEqual(alike, Field(f, "strOdd"))
            Assert.Equal({"GNAEGG1.wav"}, Played(Sub() ClickTile(f, Field(f, "intOdd"))))
            ' This holds only if each new deal picks an alike item different from the last one.
            Assert.NotEqual(alike, Field(f, "strAlike"))
        Next
    End Sub

    <Fact>
    Public Sub OddOutKeepsTheBoardOnAWrongTile()
        Dim f As frmOddOut = Shown(New frmOddOut)
        Dim odd As Integer = Field(f, "intOdd")
        Dim alike As String = Field(f, "strAlike")
        ' The next tile, wrapping 4 to 1, is never the odd one: odd 4 clicks tile 1 and odd 2
        ' clicks tile 3.
        Assert.Equal({"VAND2.wav"}, Played(Sub() ClickTile(f, odd Mod 4 + 1)))
        Assert.Equal(odd, Field(f, "intOdd"))
        Assert.Equal(alike, Field(f, "strAlike"))
    End Sub

    <Fact>
    Public Sub PressSaysTheShownLetterAndShowsAnother()
        Dim f As frmPress = Shown(New frmPress)
        For i As Integer = 1 To 2
            Dim letter As String = Field(f, "strLetter")
            ' The letter is held in upper case and sent in lower case: a shown "Q" is typed as "q"
            ' and plays English/Q.wav.
            Assert.Equal({"English/" & letter & ".wav"}, Played(Sub() KeyPress(f, LCase(letter)(0))))
            Assert.NotEqual(letter, Field(f, "strLetter"))
        Next
    End Sub

    <Fact>
    Public Sub PressPlaysVandOnAWrongKey()
        Dim f As frmPress = Shown(New frmPress)
        Dim letter As String = Field(f, "strLetter")
        ' This picks any letter but the shown one, "a" unless A is showing.
        Dim wrong As Char = IIf(letter = "A", "b"c, "a"c)
        Assert.Equal({"VAND2.wav"}, Played(Sub() KeyPress(f, wrong)))
        Assert.Equal(letter, Field(f, "strLetter"))
    End Sub
End Class
