''' <summary>
''' A form where each of three link labels and a donate image opens its own fixed web page when
''' clicked; the form itself adds no logic beyond the designer setup.
''' </summary>
Public Class frmExit
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' The base Form constructor runs first so the designer code in InitializeComponent has a
        ' constructed form to add its controls to.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmExit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lnkWebAddress_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWebAddress.LinkClicked
        ' Passing a URL to Process.Start hands it to the system's default handler, normally a
        ' browser; any exception from that start is not caught in this handler.
        System.Diagnostics.Process.Start("http://www.softwaremaker.example/software/minisebran")
    End Sub

    Private Sub lnkKidsSoftware_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKidsSoftware.LinkClicked
        System.Diagnostics.Process.Start("http://www.kids-software.com")
    End Sub

    Private Sub lnkEducationalFreeware_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEducationalFreeware.LinkClicked
        System.Diagnostics.Process.Start("http://www.educational-freeware.com")
    End Sub

    Private Sub imgDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDonate.Click
        ' The image click follows the same pattern as the link labels, opening a page rather than
        ' a link target.
        System.Diagnostics.Process.Start("http://www.softwaremaker.example/software/donate.aspx")
    End Sub
End Class
