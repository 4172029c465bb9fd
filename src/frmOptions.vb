Imports System.IO

''' <summary>
''' The options dialog: language, sounds, music and the exit button. OK saves the choices with
''' SaveSetting; Cancel changes nothing.
''' </summary>
Public Class frmOptions

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFile As String
        ' A language is offered when it has an instruction file.
        For Each strFile In Directory.GetFiles(Path.Combine(GetAppPath(), "instructions"), "*.xml")
            cboLanguage.Items.Add(Path.GetFileNameWithoutExtension(strFile))
        Next
        cboLanguage.SelectedItem = strLanguage
        chkSounds.Checked = fSounds
        chkMusic.Checked = fMusic
        chkExitButton.Checked = fExitButton
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        strLanguage = cboLanguage.SelectedItem
        fSounds = chkSounds.Checked
        fMusic = chkMusic.Checked
        fExitButton = chkExitButton.Checked
        SaveSetting("MiniSydarel", "Settings", "Language", strLanguage)
        SaveSetting("MiniSydarel", "Settings", "Sounds", CStr(fSounds))
        SaveSetting("MiniSydarel", "Settings", "Music", CStr(fMusic))
        SaveSetting("MiniSydarel", "Settings", "Exitbutton", CStr(fExitButton))
        ReadXMLInstructions()
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
