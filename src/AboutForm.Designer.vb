Partial Class AboutForm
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Possible_Factors.AboutForm))
		Me.groupBox1 = New System.Windows.Forms.GroupBox
		Me.lblSharpDevelop = New System.Windows.Forms.LinkLabel
		Me.lblWebAddress = New System.Windows.Forms.LinkLabel
		Me.label4 = New System.Windows.Forms.Label
		Me.label3 = New System.Windows.Forms.Label
		Me.label2 = New System.Windows.Forms.Label
		Me.label1 = New System.Windows.Forms.Label
		Me.lblProgramVersion = New System.Windows.Forms.Label
		Me.lblProgramAuthor = New System.Windows.Forms.Label
		Me.lblProgramName = New System.Windows.Forms.Label
		Me.groupBox2 = New System.Windows.Forms.GroupBox
		Me.textBox1 = New System.Windows.Forms.TextBox
		Me.btnOkay = New System.Windows.Forms.Button
		Me.groupBox1.SuspendLayout()
		Me.groupBox2.SuspendLayout()
		Me.SuspendLayout()
		'
		'groupBox1
		'
		Me.groupBox1.Controls.Add(Me.lblSharpDevelop)
		Me.groupBox1.Controls.Add(Me.lblWebAddress)
		Me.groupBox1.Controls.Add(Me.label4)
		Me.groupBox1.Controls.Add(Me.label3)
		Me.groupBox1.Controls.Add(Me.label2)
		Me.groupBox1.Controls.Add(Me.label1)
		Me.groupBox1.Controls.Add(Me.lblProgramVersion)
		Me.groupBox1.Controls.Add(Me.lblProgramAuthor)
		Me.groupBox1.Controls.Add(Me.lblProgramName)
		Me.groupBox1.Location = New System.Drawing.Point(12, 12)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(387, 151)
		Me.groupBox1.TabIndex = 0
		Me.groupBox1.TabStop = False
		'
		'lblSharpDevelop
		'
		Me.lblSharpDevelop.Location = New System.Drawing.Point(69, 120)
		Me.lblSharpDevelop.Name = "lblSharpDevelop"
		Me.lblSharpDevelop.Size = New System.Drawing.Size(151, 18)
		Me.lblSharpDevelop.TabIndex = 3
		Me.lblSharpDevelop.TabStop = True
		Me.lblSharpDevelop.Text = "Created Using SharpDevelop"
		AddHandler Me.lblSharpDevelop.LinkClicked, AddressOf Me.LblSharpDevelopLinkClicked
		'
		'lblWebAddress
		'
		Me.lblWebAddress.Location = New System.Drawing.Point(69, 97)
		Me.lblWebAddress.Name = "lblWebAddress"
		Me.lblWebAddress.Size = New System.Drawing.Size(310, 23)
		Me.lblWebAddress.TabIndex = 8
		Me.lblWebAddress.TabStop = True
		Me.lblWebAddress.Text = "Web Address"
		AddHandler Me.lblWebAddress.LinkClicked, AddressOf Me.LblWebAddressLinkClicked
		'
		'label4
		'
		Me.label4.Location = New System.Drawing.Point(6, 97)
		Me.label4.Name = "label4"
		Me.label4.Size = New System.Drawing.Size(57, 23)
		Me.label4.TabIndex = 7
		Me.label4.Text = "Web:"
		'
		'label3
		'
		Me.label3.Location = New System.Drawing.Point(6, 70)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(57, 23)
		Me.label3.TabIndex = 6
		Me.label3.Text = "Version:"
		'
		'label2
		'
		Me.label2.Location = New System.Drawing.Point(7, 43)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(57, 23)
		Me.label2.TabIndex = 5
		Me.label2.Text = "Author:"
		'
		'label1
		'
		Me.label1.Location = New System.Drawing.Point(6, 16)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(57, 23)
		Me.label1.TabIndex = 4
		Me.label1.Text = "Program:"
		'
		'lblProgramVersion
		'
		Me.lblProgramVersion.Location = New System.Drawing.Point(69, 70)
		Me.lblProgramVersion.Name = "lblProgramVersion"
		Me.lblProgramVersion.Size = New System.Drawing.Size(310, 23)
		Me.lblProgramVersion.TabIndex = 2
		Me.lblProgramVersion.Text = "Program Version"
		'
		'lblProgramAuthor
		'
		Me.lblProgramAuthor.Location = New System.Drawing.Point(69, 43)
		Me.lblProgramAuthor.Name = "lblProgramAuthor"
		Me.lblProgramAuthor.Size = New System.Drawing.Size(310, 23)
		Me.lblProgramAuthor.TabIndex = 1
		Me.lblProgramAuthor.Text = "Program Author(s)"
		'
		'lblProgramName
		'
		Me.lblProgramName.Location = New System.Drawing.Point(69, 16)
		Me.lblProgramName.Name = "lblProgramName"
		Me.lblProgramName.Size = New System.Drawing.Size(310, 23)
		Me.lblProgramName.TabIndex = 0
		Me.lblProgramName.Text = "Program Name"
		'
		'groupBox2
		'
		Me.groupBox2.Controls.Add(Me.textBox1)
		Me.groupBox2.Location = New System.Drawing.Point(12, 169)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(387, 224)
		Me.groupBox2.TabIndex = 1
		Me.groupBox2.TabStop = False
		'
		'textBox1
		'
		Me.textBox1.Location = New System.Drawing.Point(7, 14)
		Me.textBox1.Multiline = True
		Me.textBox1.Name = "textBox1"
		Me.textBox1.ReadOnly = True
		Me.textBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.textBox1.Size = New System.Drawing.Size(372, 204)
		Me.textBox1.TabIndex = 0
		Me.textBox1.Text = resources.GetString("textBox1.Text")
		'
		'btnOkay
		'
		Me.btnOkay.Location = New System.Drawing.Point(157, 399)
		Me.btnOkay.Name = "btnOkay"
		Me.btnOkay.Size = New System.Drawing.Size(75, 23)
		Me.btnOkay.TabIndex = 2
		Me.btnOkay.Text = "&Okay"
		Me.btnOkay.UseVisualStyleBackColor = True
		AddHandler Me.btnOkay.Click, AddressOf Me.BtnOkayClick
		'
		'AboutForm
		'
		Me.AcceptButton = Me.btnOkay
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(407, 431)
		Me.Controls.Add(Me.btnOkay)
		Me.Controls.Add(Me.groupBox2)
		Me.Controls.Add(Me.groupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "AboutForm"
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "About"
		AddHandler Me.Load, AddressOf Me.AboutFormLoad
		AddHandler Me.FormClosing, AddressOf Me.AboutFormFormClosing
		Me.groupBox1.ResumeLayout(False)
		Me.groupBox2.ResumeLayout(False)
		Me.groupBox2.PerformLayout()
		Me.ResumeLayout(False)
	End Sub
	Private textBox1 As System.Windows.Forms.TextBox
	Private groupBox2 As System.Windows.Forms.GroupBox
	Private lblProgramName As System.Windows.Forms.Label
	Private lblProgramVersion As System.Windows.Forms.Label
	Private lblWebAddress As System.Windows.Forms.LinkLabel
	Private label4 As System.Windows.Forms.Label
	Private label3 As System.Windows.Forms.Label
	Private label2 As System.Windows.Forms.Label
	Private label1 As System.Windows.Forms.Label
	Private btnOkay As System.Windows.Forms.Button
	Private lblSharpDevelop As System.Windows.Forms.LinkLabel
	Private lblProgramAuthor As System.Windows.Forms.Label
	Private groupBox1 As System.Windows.Forms.GroupBox
End Class
