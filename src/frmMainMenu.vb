''' <summary>
''' The main menu form, which divides its area into a three-by-three grid of exercise cells. On load
''' it reads the saved settings, starts the MIDI music and loads the instruction texts, falling back
''' to English if the chosen language fails. ExerciseNr maps any point to a cell number. Mouse
''' movement draws a four-box frame around the hovered cell, and a click opens that cell's exercise
''' form. Every child control forwards its mouse events, shifted into form coordinates, so that
''' labels and pictures react like the form surface. Activation and deactivation resume and pause
''' the music, and a short timer blocks clicks just after activation.
''' </summary>
Public Class frmMainMenu
    Inherits _default

    Private fontOld As System.Drawing.Font
    ''' <summary>
    ''' Cell number seen by the last mouse move, so the frame is only moved when the pointer crosses
    ''' into another cell.
    ''' </summary>
    Private intCurrExercise As Integer
    ''' <summary>
    ''' MIDI player created in Load even when music is off, because Deactivate and the Alt+F2
    ''' handler use it without a null check.
    ''' </summary>
    Private m As MidiFile

    Private Sub MainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flags are stored as strings and converted back with CBool. Defaults are English, sounds
        ' on, music on and no exit button.
        strLanguage = GetSetting("MiniSydarel", "Settings", "Language", "English")
        fSounds = CBool(GetSetting("MiniSydarel", "Settings", "Sounds", CStr(True)))
        fMusic = CBool(GetSetting("MiniSydarel", "Settings", "Music", CStr(True)))
        fExitButton = CBool(GetSetting("MiniSydarel", "Settings", "Exitbutton", CStr(False)))

        Dim strMusic As String
        Dim ctrl As Control

        'Startmusic
        strMusic = GetAppPath() & "\sounds\DIDELI.mid"
        m = New MidiFile(strMusic)
        If fMusic Then m.Play()


        ' If the chosen language fails, strLanguage is set to English and the read is retried. A
        ' second failure raises error 8, which aborts Load.
        If Not ReadXMLInstructions() Then
            MsgBox("Could not read instructions in " & strLanguage & ". Switching to English language.")
            strLanguage = "English"
            If Not ReadXMLInstructions() Then
                Err.Raise(8, "Minisebran", "Could not read English XML instructions. The program will terminate.")
            End If
        End If

        ' htInstructions is filled by ReadXMLInstructions, so this must come after the read above.
        lblPressForOptions.Text = htInstructions("Press_Options")


        CreateExitButton()


        ' Only labels get the enter and leave handlers that enlarge the font. Every control gets
        ' the mouse forwarding, so a click on a label still opens its cell's exercise.
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is Label Then
                AddHandler ctrl.MouseEnter, AddressOf MouseEnterHandler
                AddHandler ctrl.MouseLeave, AddressOf MouseLeaveHandler
            End If
            AddHandler ctrl.MouseDown, AddressOf MouseDownHandler 'handling inherited controls outside this class
            AddHandler ctrl.MouseMove, AddressOf MouseMoveHandler 'handling inherited controls outside this class
        Next


    End Sub

    Private Sub MainMenu_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub


    Private Sub MainMenu_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' tmrTimer is enabled in Activated and switches itself off on its first tick, so clicks in
        ' that window are ignored, for example right after an exercise form closes.
        If tmrTimer.Enabled Then Exit Sub 'Supress clicking too fast

        ' Cells 0 (outside the columns) and 5 (centre) open nothing and play no sound.
        Dim nr As Object = ExerciseNr(e.X, e.Y)
        Dim f1 As frmAlphabet
        Dim f2 As frmDoodle
        Dim f3 As frmNumbers
        Dim f4 As frmLetters1
        Dim f5 As frmSymbols1
        Dim f6 As frmOddOut
        Dim f7 As frmPress
        Dim f8 As frmColors

        If nr = 1 Or nr = 2 Or nr = 3 Or nr = 4 Or nr = 6 Or nr = 7 Or nr = 8 Or nr = 9 Then
            playsound2.PlaySound("PLOPP2")
        End If

        Select Case nr
            Case 1 'Alfabetet
                ' Each click creates a new, non-modal form. The menu stays open, and its
                ' Deactivate handler pauses the music.
                f1 = New frmAlphabet
                f1.Show()
            Case 2 'Doodle
                f2 = New frmDoodle
                f2.Show()
            Case 3 'Talbilden 1-3
                f3 = New frmNumbers
                f3.Show()
            Case 4 'Bokstäverna 1-3
                f4 = New frmLetters1
                f4.Show()
            Case 6 'Symboler 1-3
                f5 = New frmSymbols1
                f5.Show()
            Case 7 'OddOut
                f6 = New frmOddOut
                f6.Show()
            Case 8 'Press
                f7 = New frmPress
                f7.Show()
            Case 9 'Färger1
                f8 = New frmColors
                f8.Show()

        End Select

    End Sub

    Private Sub frmMainMenu_Closing(ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub MouseMoveHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Translates the child's local point into form coordinates. A label at Left 100, Top 50
        ' with the mouse at (10, 5) gives (110, 55).
        Dim newEventArgs As _
                New System.Windows.Forms.MouseEventArgs _
                (e.Button, e.Clicks, e.X + CType(sender, Control).Left, e.Y + CType(sender, Control).Top, 0)
        frmMainMenu_MouseMove(Me, newEventArgs)
    End Sub
    Private Sub MouseDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim newEventArgs As _
                New System.Windows.Forms.MouseEventArgs _
                (e.Button, e.Clicks, e.X + CType(sender, Control).Left, e.Y + CType(sender, Control).Top, 0)
        MainMenu_MouseDown(Me, newEventArgs)
    End Sub
    Private Sub MouseEnterHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nr As Integer
        Dim num As Integer
        Dim ctr As Control
        Dim fntNew As System.Drawing.Font

        ' Labels whose top left corner lies in the same grid cell as the sender's grow together.
        nr = ExerciseNr(CType(sender, Control).Left, CType(sender, Control).Top)
        For Each ctr In Controls
            If TypeOf ctr Is Label Then
                num = ExerciseNr(ctr.Left, ctr.Top)
                If nr = num Then
                    'Font intro här:
                    fntNew = New System.Drawing.Font(ctr.Font.Name, ctr.Font.Size + 1)
                    fontOld = ctr.Font
                    ctr.Font = fntNew
                End If
            End If
        Next
    End Sub
    Private Sub MouseLeaveHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nr As Integer
        Dim num As Integer
        Dim ctr As Control
        Dim fntNew As System.Drawing.Font

        nr = ExerciseNr(CType(sender, Control).Left, CType(sender, Control).Top)
        For Each ctr In Controls
            If TypeOf ctr Is Label Then
                num = ExerciseNr(ctr.Left, ctr.Top)
                If nr = num Then
                    'Font intro här:
                    fntNew = New System.Drawing.Font(ctr.Font.Name, ctr.Font.Size - 1)
                    fontOld = ctr.Font
                    ctr.Font = fntNew
                End If
            End If
        Next
    End Sub

    Private Sub frmMainMenu_MouseMove(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' Shares the grid mapping with MainMenu_MouseDown, so the highlighted cell is the one a
        ' click would open.
        Dim nr As Object = ExerciseNr(e.X, e.Y)
        Select Case nr
            Case 1, 2, 3, 4, 6, 7, 8, 9 'This applies to all kind-of "basic" exercises
                If Not nr = intCurrExercise Then
                    Me.Cursor = Cursors.Hand
                    ' Column c = (nr-1) Mod 3, row r = (nr-1) \ 3. The left and right boxes sit at
                    ' the cell's left edge Width/8*(2c+1) and right edge Width/8*(2c+3). For nr 6
                    ' and Width 800, c is 2, so they sit at 500 and 700.
                    picBoxRight.Left = Width / 8 * (2 * ((nr - 1) Mod 3) + 3)
                    picBoxLeft.Left = Width / 8 * (2 * ((nr - 1) Mod 3) + 1)
                    ' Row edges are (Height-1)/3 apart. With nr 6, r is 1 and Height is 601, so
                    ' the top box sits at 200 and the bottom box at 400.
                    picBoxRight.Top = (Height - 1) / 6 * (2 * ((nr - 1) \ 3))
                    picBoxLeft.Top = (Height - 1) / 6 * (2 * ((nr - 1) \ 3))
                    picBoxRight.Visible = True
                    picBoxLeft.Visible = True

                    picBoxTop.Left = Width / 8 * (2 * ((nr - 1) Mod 3) + 1)
                    picBoxTop.Top = (Height - 1) / 6 * (2 * ((nr - 1) \ 3))
                    picBoxTop.Visible = True
                    picBoxBottom.Left = Width / 8 * (2 * ((nr - 1) Mod 3) + 1)
                    picBoxBottom.Top = (Height - 1) / 6 * (2 * ((nr - 1) \ 3) + 2)
                    picBoxBottom.Visible = True
                End If
            Case 0, 5
                ' Outside the basic cells the hand cursor appears only over a visible exit button,
                ' and the frame is hidden.
                If ((e.X > cmdExit.Left And e.X < cmdExit.Left + cmdExit.Width) _
                And (e.Y > cmdExit.Top And e.Y < cmdExit.Top + cmdExit.Height)) _
                And cmdExit.Visible = True Then
                    Me.Cursor = Cursors.Hand
                Else
                    Me.Cursor = Cursors.Arrow
                End If
                picBoxRight.Visible = False
                picBoxLeft.Visible = False
                picBoxTop.Visible = False
                picBoxBottom.Visible = False
        End Select
        ' Stored for 0 and 5 as well, so moving back into a basic cell redraws its frame.
        intCurrExercise = nr


    End Sub

    ''' <summary>
    ''' Columns lie strictly between Width/8 and 7*Width/8, each Width/4 wide, and rows are Height/3
    ''' tall. With Width 800, Height 600 and the point (450, 350): nx = 1 + 350\200 = 2, ny = 1 +
    ''' 350\200 = 2, so n = 2 + 3 = 5. A point in either side margin gives 0.
    ''' </summary>
    Private Function ExerciseNr(ByVal x As Long, ByVal y As Long) As Object
        Dim n As Long, nx As Long, ny As Long
        'nx = 1 vänster
        'nx = 2 mitten
        'nx = 3 höger
        'ny = 1 högst upp
        'ny = 2 mitten
        'ny = 3 nedersta raden
        If x > Width / 8 And x < 7 * Width / 8 Then
            nx = 1 + (x - Width / 8) \ (Width / 4)
        Else
            nx = 0
        End If
        ny = 1 + y \ (Height / 3)
        If nx = 0 Then
            n = 0
        Else
            n = nx + 3 * (ny - 1)
        End If
        ExerciseNr = n
    End Function

    Private Sub frmMainMenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F2 opens the options modally. Afterwards the music state and the exit controls are
        ' set again from the settings the dialog may have changed.
        If e.Alt And e.KeyCode = Keys.F2 Then
            Dim frmOpt As frmOptions
            frmOpt = New frmOptions
            frmOpt.ShowDialog()
            ' Mono neither deactivates nor activates the menu around a modal dialog, so the music
            ' follows the Music setting here.
            m.Paused = Not fMusic
            CreateExitButton()
        ElseIf e.Alt And e.KeyCode = Keys.F4 Then
            ' Alt+F4 takes the same exit path as the button.
            cmdExit_Click(sender, e)
        End If
    End Sub

    Private Sub picSydarel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSydarel.Click
        playsound2.PlaySound("GNAEGG1")
    End Sub

    Private Sub frmMainMenu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus

    End Sub

    Private Sub tmrTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTimer.Tick
        ' One-shot: the timer only marks the short period after activation.
        tmrTimer.Enabled = False
    End Sub

    Private Sub frmMainMenu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus

    End Sub
    ''' <summary>
    ''' Public and called from Load, Activated and after the options dialog. It sets the texts from
    ''' htInstructions, and exactly one of the exit label and the exit button is visible, chosen by
    ''' fExitButton.
    ''' </summary>
    Public Sub CreateExitButton()
        'Option explanation text and Exit button
        lblPressForOptions.Text = htInstructions("Press_Options")
        lblPressToExit.Text = htInstructions("Press_Exit")
        cmdExit.Text = htInstructions("Exit")

        If fExitButton Then
            lblPressToExit.Visible = False
            cmdExit.Visible = True
        Else
            lblPressToExit.Visible = True
            cmdExit.Visible = False
        End If

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' The menu is hidden while the exit form runs modally, and End then terminates the program
        ' whatever the dialog returns.
        Me.Visible = False
        Dim frmExit As frmExit

        frmExit = New frmExit
        frmExit.ShowDialog()
        End
    End Sub

    Private Sub cmdExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.MouseHover

    End Sub

    Private Sub cmdExit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdExit.MouseMove
        ' The form's MouseMove does not run over the button itself, so the hand cursor is set
        ' here.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub frmMainMenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        tmrTimer.Enabled = True
        ' Resumes only when music is enabled. Deactivate below pauses unconditionally.
        If Not IsNothing(m) And fMusic Then m.Paused = False
        CreateExitButton()
    End Sub

    Private Sub frmMainMenu_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        m.Paused = True
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click

    End Sub
End Class
