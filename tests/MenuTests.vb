''' <summary>
''' The main menu: start, language fallback, hover, the exercise cells, picSydarel and the exit.
''' </summary>
Public Class MenuTests
    ''' <summary>
    ''' Reset restores the first-start settings before each test.
    ''' </summary>
    Public Sub New()
        Reset()
    End Sub

    ' Starts the program itself, as the README's start command does, and waits for its menu.
    Private Function StartProgram() As Process
        ' Standard error is redirected so the test can read the program's trace lines.
        Dim psi As New ProcessStartInfo("mono", "MiniSydarel.exe")
        psi.WorkingDirectory = GetAppPath()
        psi.UseShellExecute = False
        psi.RedirectStandardError = True
        Dim p As Process = Process.Start(psi)
        ' The test waits up to 60 × 0.5 s = 30 s for the window to appear, then 1.5 s more for it
        ' to settle.
        For i As Integer = 1 To 60
            If WindowShown("MiniSydarel") Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Threading.Thread.Sleep(1500)
        Return p
    End Function

    Private Function WindowShown(ByVal title As String) As Boolean
        ' The ^ and $ make the search match the exact window title; any output means a visible
        ' window was found.
        Dim search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ^" & title & "$") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return search.StandardOutput.ReadToEnd().Trim() <> ""
    End Function

    Private Sub XdoKey(ByVal key As String)
        Process.Start("xdotool", "key " & key).WaitForExit()
        ' The pause gives the program time to react to the key.
        Threading.Thread.Sleep(1500)
    End Sub

    <Fact>
    Public Sub StartOpensAndPlaysTheMusic()
        Dim p As Process = StartProgram()
        p.Kill()
        ' ReadToEnd returns only when the stream ends, so the process is killed first.
        Dim err As String = p.StandardError.ReadToEnd()
        ' The open of DIDELI.mid has to come before the play.
        Assert.Matches("MCI: open "".*DIDELI.mid"" type sequencer alias music\s+MCI: play music", err)
    End Sub

    <Fact>
    Public Sub AltF4ShowsTheExitScreenAndItsCloseButtonEndsTheProgram()
        Dim p As Process = StartProgram()
        Try
            XdoKey("alt+F4")
            ' Alt+F4 on the menu shows an exit screen and does not end the program.
            Assert.False(p.HasExited)
            Assert.True(WindowShown("Minisebran"))
            XdoKey("Return")
            Assert.True(p.WaitForExit(5000))
        Finally
            ' The program is killed if still running, so no window is left open for later tests.
            If Not p.HasExited Then p.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ALanguageWithoutAFileFallsBackToEnglish()
        SaveSetting("MiniSydarel", "Settings", "Language", "Klingon")
        Dim told As Boolean
        ' The handler is set up before the menu is shown because the message box is modal and
        ' would block Shown; the timer ticks inside the modal loop, finds the box and closes it.
        WhenShown(Of Form)("MessageBoxForm", Sub(box)
                                                 told = True
                                                 box.Close()
                                             End Sub)
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        Assert.True(told)
        Assert.Equal("English", strLanguage)
        Assert.Equal("Press alt + F4 to exit", menu.lblPressToExit.Text)
        Assert.Equal("Press alt + F2 for options", menu.lblPressForOptions.Text)
    End Sub

    <Fact>
    Public Sub HoverMovesTheFrameAndGrowsTheLabelsOfTheCell()
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        ' The point (650, 300) is expected to put the frame's left at 500, its right at 700 and
        ' its bottom at 399.
        Raise(menu, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 650, 300, 0))
        Assert.True(menu.picBoxTop.Visible)
        Assert.Equal(New Point(500, 399), New Point(menu.picBoxTop.Left, menu.picBoxBottom.Top))
        Assert.Equal(700, menu.picBoxRight.Left)

        ' Label13 and Label12 are the "1" and "2" of cell 3; Label15 lies in cell 2.
        Dim size As Single = menu.Label12.Font.Size
        Raise(menu.Label13, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(size + 1, menu.Label12.Font.Size)
        Assert.Equal(size + 1, menu.Label13.Font.Size)
        ' Label15 lies in another cell, so it keeps its size of 70.
        Assert.Equal(70.0F, menu.Label15.Font.Size)
        Raise(menu.Label13, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(size, menu.Label12.Font.Size)

        Raise(menu, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 50, 450, 0))
        ' (50, 450) lies outside every frame, so the frame is expected to hide.
        Assert.False(menu.picBoxTop.Visible)
    End Sub

    <Theory>
    <InlineData(2, GetType(frmDoodle))>
    <InlineData(3, GetType(frmNumbers))>
    <InlineData(4, GetType(frmLetters1))>
    <InlineData(9, GetType(frmColors))>
    Public Sub ACellOpensItsExerciseWithASoundAndPausesTheMusic(ByVal nr As Integer, ByVal form As Type)
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        Dim m As MidiFile = Field(menu, "m")
        Assert.False(m.Paused)
        Dim sounds As List(Of String) = Played(Sub()
                                                   ' Cells are 200 apart: nr 9 gives (8 Mod 3, 8 \ 3) =
                                                   ' (2, 2), so x = 600 and y = 500; nr 2 gives x = 400
                                                   ' and y = 100.
                                                   MouseDown(menu, 200 + 200 * ((nr - 1) Mod 3), 100 + 200 * ((nr - 1) \ 3))
                                                   Pump()
                                               End Sub)
        Assert.Equal("PLOPP2.wav", sounds(0))
        ' Single fails unless exactly one form of the expected type has opened.
        Dim exercise As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is form)
        Assert.True(m.Paused)
    End Sub

    <Fact>
    Public Sub PicSydarelPlaysGnaegg()
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        Assert.Equal({"GNAEGG1.wav"}, Played(Sub() Click(menu.picSydarel)))
    End Sub
End Class
