Imports System.IO

''' <summary>
''' Settings, instruction texts and drawing helpers shared by all forms.
''' </summary>
Module general
    Public strLanguage As String
    Public fSounds As Boolean
    Public fMusic As Boolean
    Public fExitButton As Boolean
    Public htInstructions As New Hashtable

    ''' <summary>
    ''' The folder of the program, where sounds and instructions lie.
    ''' </summary>
    Public Function GetAppPath() As String
        Return Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

    ''' <summary>
    ''' Fills htInstructions from instructions\LANGUAGE.xml, one element per key. False when the
    ''' file can't be read.
    ''' </summary>
    Public Function ReadXMLInstructions() As Boolean
        Dim doc As New System.Xml.XmlDocument
        Try
            doc.Load(Path.Combine(GetAppPath(), "instructions", strLanguage & ".xml"))
        Catch ex As Exception
            Return False
        End Try
        htInstructions = New Hashtable
        For Each node As System.Xml.XmlNode In doc.DocumentElement.ChildNodes
            htInstructions(node.Name) = node.InnerText
        Next
        Return True
    End Function

    ''' <summary>
    ''' Scales a length laid out for a form 800 wide to the form's width.
    ''' </summary>
    Public Function ScaleItW(ByVal v As Single, ByVal frm As Form) As Single
        Return v * frm.Width / 800
    End Function

    ''' <summary>
    ''' Scales a length laid out for a form 600 high to the form's height.
    ''' </summary>
    Public Function ScaleItH(ByVal v As Single, ByVal frm As Form) As Single
        Return v * frm.Height / 600
    End Function

    ''' <summary>
    ''' Draws str centred on the point x, y.
    ''' </summary>
    Public Sub DrawTextCenter(ByVal g As Graphics, ByVal str As String, ByVal strUnused As String, ByVal f As Font, ByVal b As Brush, ByVal x As Single, ByVal y As Single)
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        g.DrawString(str, f, b, x, y, sf)
    End Sub

    ''' <summary>
    ''' The colour of a colour key, F2 to F11; the named Color.Black for every other key. F2's red
    ''' is 245,0,0, as pure red is the see-through TransparencyKey of the drawing forms.
    ''' </summary>
    Public Function KeyColor(ByVal k As Keys) As Color
        Select Case k
            Case Keys.F2 : Return Color.FromArgb(245, 0, 0)
            Case Keys.F3 : Return Color.Orange
            Case Keys.F4 : Return Color.Yellow
            Case Keys.F5 : Return Color.LimeGreen
            Case Keys.F6 : Return Color.Green
            Case Keys.F7 : Return Color.Cyan
            Case Keys.F8 : Return Color.Blue
            Case Keys.F9 : Return Color.Purple
            Case Keys.F10 : Return Color.HotPink
            Case Keys.F11 : Return Color.White
            Case Else : Return Color.Black
        End Select
    End Function
End Module
