''' <summary>
''' A letter or digit key shows the symbol that the Sydarel Symbols font holds at that key, large
''' and in a new colour each time.
''' </summary>
Public Class frmSymbols1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim fontSydarel As Font = New Font("Sydarel Symbols", ScaleItH(300, Me))
    Dim b As New SolidBrush(Color.White)
    Dim intColor As Integer

    Private Sub frmSymbols1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If Not Char.IsLetterOrDigit(e.KeyChar) Then Exit Sub

        ' The ten colour keys' colours, one after the other.
        intColor = (intColor + 1) Mod 10
        b.Color = KeyColor(Keys.F2 + intColor)

        Me.Refresh()
        Dim g As Graphics = Me.CreateGraphics
        DrawTextCenter(g, UCase(e.KeyChar), "", fontSydarel, b, Me.Width * 0.5, Me.Height * 0.5)
        g.Dispose()
        PlaySound("PLOPP2")
    End Sub
End Class
