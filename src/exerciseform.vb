''' <summary>
''' The window of every exercise: Alt+F4 closes it and F1 shows its help, the instruction text
''' kept under the form's Name.
''' </summary>
Public Class exerciseform
    Inherits _default

    ' Alt+F4 is taken before the key events, so no exercise handles a key of a closed form.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = (Keys.Alt Or Keys.F4) Then
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub exerciseform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            Dim frmHelp As New frmHelp
            frmHelp.SetText(htInstructions(Me.Name))
            frmHelp.Show()
        End If
    End Sub
End Class
