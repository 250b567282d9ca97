' Shows the program's name and version, plus fixed author and web text, opens web pages from two
' link labels, and re-enables the main form on closing, so callers can disable it while the dialog
' is open.
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Windows.Forms

Public Partial Class AboutForm
	Public Sub New()
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		Me.InitializeComponent()
	End Sub
	Sub AboutFormLoad(sender As Object, e As EventArgs)
		lblProgramName.Text = Application.ProductName
		lblProgramAuthor.Text = "Jane Doe (author@mail.example)"
		lblProgramVersion.Text = Application.ProductVersion
		lblWebAddress.Text = "http://projects.example/factors"
	End Sub
	Sub LblWebAddressLinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
		' Starting a URL hands it to the default browser; any failure shows a warning box instead
		' of an unhandled exception.
		Try
			Process.Start("http://projects.example/factors")
		Catch ex As Exception
			MsgBox("Unable to open web browser.", MsgBoxStyle.Exclamation, "Error")
		End Try
	End Sub
	Sub LblSharpDevelopLinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
		Try
			Process.Start("http://icsharpcode.net/OpenSource/SD/")
		Catch ex As Exception
			MsgBox("Unable to open web browser.", MsgBoxStyle.Exclamation, "Error")
		End Try
	End Sub

	Sub BtnOkayClick(sender As Object, e As EventArgs)
		Me.Close()
	End Sub
	Sub AboutFormFormClosing(sender As Object, e As FormClosingEventArgs)
		' Runs on every close path, not only the OK button.
		MainForm.Enabled = True
	End Sub
End Class
