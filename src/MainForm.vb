Public Partial Class MainForm
	Public Sub New()
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		Me.InitializeComponent()
	End Sub
	Sub BtnFindClick(sender As Object, e As EventArgs)
		Dim number As Long
		lstFactors.Items.Clear()
		If Not Long.TryParse(txtNumber.Text, number) OrElse number < 1 Then
			MsgBox("Please enter a whole number of 1 or more.", MsgBoxStyle.Exclamation, "Error")
			Exit Sub
		End If
		' Divisors up to the square root come in ascending order; their partners, collected
		' in reverse, follow them. The root of a perfect square is added once.
		Dim partners As New List(Of Long)
		Dim divisor As Long = 1
		Do
			Dim partner As Long = number \ divisor
			If divisor > partner Then Exit Do
			If divisor * partner = number Then
				lstFactors.Items.Add(divisor)
				If divisor <> partner Then partners.Insert(0, partner)
			End If
			divisor += 1
		Loop
		For Each partner As Long In partners
			lstFactors.Items.Add(partner)
		Next
	End Sub
	Sub BtnAboutClick(sender As Object, e As EventArgs)
		Me.Enabled = False
		Dim about As New AboutForm
		about.Show()
	End Sub
End Class
