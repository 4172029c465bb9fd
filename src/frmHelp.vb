Option Strict On
Option Explicit On 
Public Class frmHelp

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    ''' <summary>
    ''' Text is centred in a fixed 440x192 label.
    ''' </summary>
    Public Sub SetText(ByVal str As String)
        lblHelpText.Text = str
    End Sub

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmHelp_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Closes when another window takes the focus. Disposing instead of hiding means each
        ' showing needs a new frmHelp instance.
        Me.Dispose()
    End Sub
End Class
