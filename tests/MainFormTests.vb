''' <summary>
''' Drives the program's own main window by filling in and clicking named controls, then reading
''' back the list or the open forms. Both tests share the form that the constructor shows.
''' </summary>
Public Class MainFormTests
	' The window that the program itself starts: My.Application's main form.
	Private ReadOnly form As Possible_Factors.MainForm = Possible_Factors.My.Forms.MainForm

	Public Sub New()
		form.Show()
	End Sub

	Private Function Find(Of T As Control)(owner As Control, name As String) As T
		' Single throws unless exactly one control of that name exists anywhere beneath owner,
		' searched recursively.
		Return DirectCast(owner.Controls.Find(name, True).Single(), T)
	End Function

	Private Function Factors(number As String) As String
		Find(Of TextBox)(form, "txtNumber").Text = number
		Find(Of Button)(form, "btnFind").PerformClick()
		' Joining the items with spaces turns the list for 12 into "1 2 3 4 6 12".
		Return String.Join(" ", Find(Of ListBox)(form, "lstFactors").Items.Cast(Of Object)())
	End Function

	<Fact>
	Public Sub FindListsEachFactorOnceInAscendingOrder()
		Assert.Equal("1 2 3 4 6 12", Factors("12"))
		' 36 checks that the square root 6 is listed only once.
		Assert.Equal("1 2 3 4 6 9 12 18 36", Factors("36"))
		Assert.Equal("1 97", Factors("97"))
	End Sub

	<Fact>
	Public Sub AboutDisablesTheMainWindowUntilTheAboutBoxCloses()
		Find(Of Button)(form, "btnAbout").PerformClick()
		Assert.False(form.Enabled)
		Dim about As Form = Application.OpenForms.OfType(Of Possible_Factors.AboutForm)().Single()
		Assert.Equal("Possible Factors", Find(Of Label)(about, "lblProgramName").Text)
		Assert.Equal("1.0.0", Find(Of Label)(about, "lblProgramVersion").Text)
		Assert.NotEmpty(Find(Of TextBox)(about, "textBox1").Text)
		Find(Of Button)(about, "btnOkay").PerformClick()
		Assert.True(form.Enabled)
		Assert.Empty(Application.OpenForms.OfType(Of Possible_Factors.AboutForm)())
	End Sub
End Class
