Partial Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If components IsNot Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	''' <summary>
	''' This method is required for Windows Forms designer support.
	''' Do not change the method contents inside the source code editor. The Forms designer might
	''' not be able to load this method if it was changed manually.
	''' </summary>
	Private Sub InitializeComponent()
		Me.label1 = New System.Windows.Forms.Label
		Me.txtNumber = New System.Windows.Forms.TextBox
		Me.btnFind = New System.Windows.Forms.Button
		Me.lstFactors = New System.Windows.Forms.ListBox
		Me.btnAbout = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'label1
		'
		Me.label1.Location = New System.Drawing.Point(12, 15)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(57, 23)
		Me.label1.TabIndex = 0
		Me.label1.Text = "Number:"
		'
		'txtNumber
		'
		Me.txtNumber.Location = New System.Drawing.Point(75, 12)
		Me.txtNumber.Name = "txtNumber"
		Me.txtNumber.Size = New System.Drawing.Size(145, 20)
		Me.txtNumber.TabIndex = 1
		'
		'btnFind
		'
		Me.btnFind.Location = New System.Drawing.Point(226, 10)
		Me.btnFind.Name = "btnFind"
		Me.btnFind.Size = New System.Drawing.Size(75, 23)
		Me.btnFind.TabIndex = 2
		Me.btnFind.Text = "&Find"
		Me.btnFind.UseVisualStyleBackColor = True
		AddHandler Me.btnFind.Click, AddressOf Me.BtnFindClick
		'
		'lstFactors
		'
		Me.lstFactors.Location = New System.Drawing.Point(12, 41)
		Me.lstFactors.Name = "lstFactors"
		Me.lstFactors.Size = New System.Drawing.Size(289, 199)
		Me.lstFactors.TabIndex = 3
		'
		'btnAbout
		'
		Me.btnAbout.Location = New System.Drawing.Point(226, 248)
		Me.btnAbout.Name = "btnAbout"
		Me.btnAbout.Size = New System.Drawing.Size(75, 23)
		Me.btnAbout.TabIndex = 4
		Me.btnAbout.Text = "&About"
		Me.btnAbout.UseVisualStyleBackColor = True
		AddHandler Me.btnAbout.Click, AddressOf Me.BtnAboutClick
		'
		'MainForm
		'
		Me.AcceptButton = Me.btnFind
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(313, 283)
		Me.Controls.Add(Me.btnAbout)
		Me.Controls.Add(Me.lstFactors)
		Me.Controls.Add(Me.btnFind)
		Me.Controls.Add(Me.txtNumber)
		Me.Controls.Add(Me.label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "MainForm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Possible Factors"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Private btnAbout As System.Windows.Forms.Button
	Private lstFactors As System.Windows.Forms.ListBox
	Private btnFind As System.Windows.Forms.Button
	Private txtNumber As System.Windows.Forms.TextBox
	Private label1 As System.Windows.Forms.Label
End Class
