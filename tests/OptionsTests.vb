''' <summary>
''' The options dialog, opened from the menu with Alt+F2.
''' </summary>
Public Class OptionsTests
    Public Sub New()
        ' CancelChangesNothing expects English, with sounds and music on and no exit button, so it
        ' relies on this running before each test.
        Reset()
    End Sub

    ' Alt+F2 on the menu, with change done to the dialog before OK or Cancel.
    Private Sub ChangeOptions(ByVal menu As frmMainMenu, ByVal change As Action(Of frmOptions), Optional ByVal ok As Boolean = True)
        ' The handler is set up before Alt+F2 is sent, so it is in place when the dialog appears;
        ' it applies the change and then closes the dialog.
        WhenShown(Of frmOptions)("frmOptions", Sub(o)
                                                   Pump(1000)
                                                   change(o)
                                                   ' Only OK should let the change reach the menu and
                                                   ' the saved settings.
                                                   If ok Then o.cmdOK.PerformClick() Else o.cmdCancel.PerformClick()
                                               End Sub)
        ' The modifier flag is ORed with the key code, the same way WinForms key data carries
        ' Alt+F2.
        KeyDown(menu, Keys.Alt Or Keys.F2)
        Pump(1000)
    End Sub

    <Fact>
    Public Sub SwedishChangesTheMenuAndIsKeptForTheNextStart()
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        ChangeOptions(menu, Sub(o) o.cboLanguage.SelectedItem = "Swedish")
        Assert.Equal("Tryck alt + F2 för inställningar", menu.lblPressForOptions.Text)
        Assert.Equal("Tryck alt + F4 för att avsluta", menu.lblPressToExit.Text)
        Assert.Equal("AVSLUTA", menu.cmdExit.Text)

        ' Putting strLanguage back to English before a fresh menu shows that Swedish comes back
        ' from the saved settings, not from the old variable.
        menu.Dispose()
        strLanguage = "English"
        menu = Shown(New frmMainMenu)
        Assert.Equal("Swedish", strLanguage)
        Assert.Equal("Tryck alt + F2 för inställningar", menu.lblPressForOptions.Text)
    End Sub

    <Fact>
    Public Sub TheExitButtonTakesThePlaceOfTheText()
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        ChangeOptions(menu, Sub(o) o.chkExitButton.Checked = True)
        Assert.True(menu.cmdExit.Visible)
        Assert.False(menu.lblPressToExit.Visible)
        ' The flag is saved as the text "True" under MiniSydarel, Settings.
        Assert.Equal("True", GetSetting("MiniSydarel", "Settings", "Exitbutton"))
        ChangeOptions(menu, Sub(o) o.chkExitButton.Checked = False)
        Assert.False(menu.cmdExit.Visible)
        Assert.True(menu.lblPressToExit.Visible)
    End Sub

    <Fact>
    Public Sub MusicOffStaysPausedAndOnPlaysOn()
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        Dim m As MidiFile = Field(menu, "m")
        ChangeOptions(menu, Sub(o) o.chkMusic.Checked = False)
        Assert.True(m.Paused)
        ' The menu being activated again must not resume music that is switched off.
        Raise(menu, "OnActivated", EventArgs.Empty)
        Assert.True(m.Paused)
        ChangeOptions(menu, Sub(o) o.chkMusic.Checked = True)
        Assert.False(m.Paused)
    End Sub

    <Fact>
    Public Sub SoundsOffSilencesExercisesAndLetters()
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        Pump()
        ChangeOptions(menu, Sub(o) o.chkSounds.Checked = False)
        Pump()
        Assert.Empty(Played(Sub()
                                ' The click opens the alphabet exercise, and Single fails unless
                                ' exactly one frmAlphabet is open; neither that step nor the
                                ' letter key may make a sound.
                                MouseDown(menu, 200, 100)
                                KeyPress(Application.OpenForms.OfType(Of frmAlphabet)().Single(), "b"c)
                            End Sub))
        Assert.Equal("False", GetSetting("MiniSydarel", "Settings", "Sounds"))
    End Sub

    <Fact>
    Public Sub CancelChangesNothing()
        Dim menu As frmMainMenu = Shown(New frmMainMenu)
        ' Every option is changed and the dialog is then cancelled.
        ChangeOptions(menu, Sub(o)
                                o.cboLanguage.SelectedItem = "Swedish"
                                o.chkSounds.Checked = False
                                o.chkMusic.Checked = False
                                o.chkExitButton.Checked = True
                            End Sub, False)
        Assert.Equal("English", strLanguage)
        ' All three flags must still hold their starting values.
        Assert.True(fSounds And fMusic And Not fExitButton)
        Assert.Equal("English", GetSetting("MiniSydarel", "Settings", "Language"))
        Assert.Equal("True", GetSetting("MiniSydarel", "Settings", "Sounds"))
        ' The label keeps its English text, so Cancel did not reapply the language.
        Assert.Equal("Press alt + F4 to exit", menu.lblPressToExit.Text)
    End Sub
End Class
