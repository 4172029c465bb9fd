''' <summary>
''' The window of every exercise: Alt+F4 closes it and F1 shows its help, the instruction text
''' kept under the form's Name.
''' </summary>
Public Class exerciseform
    Inherits _default

    Private Sub exerciseform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Alt And e.KeyCode = Keys.F4 Then
            Me.Close()
        ElseIf e.KeyCode = Keys.F1 Then
            Dim frmHelp As New frmHelp
            frmHelp.SetText(htInstructions(Me.Name))
            frmHelp.Show()
        End If
    End Sub
End Class
