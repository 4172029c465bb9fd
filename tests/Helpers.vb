Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as the message loop would, and hears which sounds play.
''' </summary>
Module Helpers
    ''' <summary>
    ''' The settings and module values of a first start: English, sounds and music on.
    ''' </summary>
    Public Sub Reset()
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            f.Dispose()
        Next
        SaveSetting("MiniSydarel", "Settings", "Language", "English")
        SaveSetting("MiniSydarel", "Settings", "Sounds", "True")
        SaveSetting("MiniSydarel", "Settings", "Music", "True")
        SaveSetting("MiniSydarel", "Settings", "Exitbutton", "False")
        strLanguage = "English"
        fSounds = True
        fMusic = True
        fExitButton = False
        ReadXMLInstructions()
    End Sub

    ''' <summary>
    ''' Runs the message loop for ms milliseconds.
    ''' </summary>
    Public Sub Pump(Optional ByVal ms As Integer = 400)
        Dim t As DateTime = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < t
    End Sub

    Public Function Shown(Of T As Form)(ByVal f As T) As T
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>
    ''' Calls a control's protected On... method, which raises the event to its handlers.
    ''' </summary>
    Public Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
    End Sub

    Public Sub MouseDown(ByVal c As Control, ByVal x As Integer, ByVal y As Integer, Optional ByVal b As MouseButtons = MouseButtons.Left)
        Raise(c, "OnMouseDown", New MouseEventArgs(b, 1, x, y, 0))
    End Sub

    Public Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub KeyPress(ByVal c As Control, ByVal ch As Char)
        Raise(c, "OnKeyPress", New KeyPressEventArgs(ch))
    End Sub

    Public Sub KeyDown(ByVal c As Control, ByVal k As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>
    ''' Alt+F4 as the form's key processing gets it.
    ''' </summary>
    Public Sub AltF4(ByVal f As Form)
        Dim m As Message = Message.Create(f.Handle, &H104, New IntPtr(Keys.F4), IntPtr.Zero)
        f.GetType().GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, New Object() {m, Keys.Alt Or Keys.F4})
    End Sub

    ''' <summary>
    ''' A private field of the form, as its own code keeps it.
    ''' </summary>
    Public Function Field(ByVal o As Object, ByVal name As String) As Object
        Dim t As Type = o.GetType()
        Do
            Dim fi As FieldInfo = t.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If fi IsNot Nothing Then Return fi.GetValue(o)
            t = t.BaseType
        Loop
    End Function

    ''' <summary>
    ''' The colour on the screen at a point of the form.
    ''' </summary>
    Public Function Pixel(ByVal f As Form, ByVal x As Integer, ByVal y As Integer) As Color
        Pump(100)
        Dim bmp As New Bitmap(1, 1)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(f.PointToScreen(New Point(x, y)), Point.Empty, New Size(1, 1))
        End Using
        Return bmp.GetPixel(0, 0)
    End Function

    Public Function SameColor(ByVal a As Color, ByVal b As Color) As Boolean
        Return a.ToArgb() = b.ToArgb()
    End Function

    ''' <summary>
    ''' The sound files that play while act runs, as "NAME.wav" or "LANGUAGE/NAME.wav".
    ''' </summary>
    Public Function Played(ByVal act As Action) As List(Of String)
        Dim listener As New SoundListener
        Trace.Listeners.Add(listener)
        Try
            act()
        Finally
            Trace.Listeners.Remove(listener)
        End Try
        Return listener.Files
    End Function

    Private Class SoundListener
        Inherits TraceListener
        Public Files As New List(Of String)
        Public Overrides Sub Write(ByVal message As String)
        End Sub
        Public Overrides Sub WriteLine(ByVal message As String)
            Dim root As String = IO.Path.Combine(GetAppPath(), "sounds") & IO.Path.DirectorySeparatorChar
            Files.Add(message.Replace("Sound: " & root, "").Replace("\", "/"))
        End Sub
    End Class

    ''' <summary>
    ''' Runs act on the first open form of type T named name once a modal loop shows it.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal name As String, ByVal act As Action(Of T))
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.GetType().Name = name)
                                 If f Is Nothing Then Exit Sub
                                 tmr.Dispose()
                                 act(f)
                             End Sub
        tmr.Start()
    End Sub
End Module
