<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScoreboard
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents btnComp As System.Windows.Forms.Button
    Public WithEvents lblHalf As System.Windows.Forms.Label
	Public WithEvents lblHome As System.Windows.Forms.Label
	Public WithEvents lblVisitor As System.Windows.Forms.Label
	Public WithEvents lblUserClicks As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.btnComp = New System.Windows.Forms.Button
		Me.lblHalf = New System.Windows.Forms.Label
		Me.lblHome = New System.Windows.Forms.Label
		Me.lblVisitor = New System.Windows.Forms.Label
		Me.lblUserClicks = New System.Windows.Forms.Label
		Me.W1 = New System.Windows.Forms.CheckBox
		Me.W2 = New System.Windows.Forms.CheckBox
		Me.W3 = New System.Windows.Forms.CheckBox
		Me.W4 = New System.Windows.Forms.CheckBox
		Me.W5 = New System.Windows.Forms.CheckBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.B1 = New System.Windows.Forms.ComboBox
		Me.B2 = New System.Windows.Forms.ComboBox
		Me.B3 = New System.Windows.Forms.ComboBox
		Me.B4 = New System.Windows.Forms.ComboBox
		Me.B5 = New System.Windows.Forms.ComboBox
		Me.St1 = New System.Windows.Forms.TextBox
		Me.St2 = New System.Windows.Forms.TextBox
		Me.St3 = New System.Windows.Forms.TextBox
		Me.St4 = New System.Windows.Forms.TextBox
		Me.St5 = New System.Windows.Forms.TextBox
		Me.D1 = New System.Windows.Forms.TextBox
		Me.D2 = New System.Windows.Forms.TextBox
		Me.D3 = New System.Windows.Forms.TextBox
		Me.D4 = New System.Windows.Forms.TextBox
		Me.D5 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.lblAdCost = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.btnReset = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.btnComp.BackColor = System.Drawing.SystemColors.Control
		Me.btnComp.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnComp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnComp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnComp.Location = New System.Drawing.Point(205, 236)
		Me.btnComp.Name = "btnComp"
		Me.btnComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnComp.Size = New System.Drawing.Size(89, 35)
		Me.btnComp.TabIndex = 4
		Me.btnComp.Text = "Compute"
		Me.btnComp.UseVisualStyleBackColor = False
		Me.lblHalf.BackColor = System.Drawing.Color.White
		Me.lblHalf.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHalf.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHalf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblHalf.Location = New System.Drawing.Point(368, 342)
		Me.lblHalf.Name = "lblHalf"
		Me.lblHalf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHalf.Size = New System.Drawing.Size(49, 33)
		Me.lblHalf.TabIndex = 10
		Me.lblHalf.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblHome.BackColor = System.Drawing.Color.White
		Me.lblHome.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHome.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblHome.Location = New System.Drawing.Point(144, 144)
		Me.lblHome.Name = "lblHome"
		Me.lblHome.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHome.Size = New System.Drawing.Size(121, 25)
		Me.lblHome.TabIndex = 2
		Me.lblHome.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblVisitor.BackColor = System.Drawing.Color.White
		Me.lblVisitor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVisitor.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVisitor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblVisitor.Location = New System.Drawing.Point(144, 48)
		Me.lblVisitor.Name = "lblVisitor"
		Me.lblVisitor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVisitor.Size = New System.Drawing.Size(53, 25)
		Me.lblVisitor.TabIndex = 1
		Me.lblVisitor.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblUserClicks.BackColor = System.Drawing.Color.White
		Me.lblUserClicks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblUserClicks.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUserClicks.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUserClicks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblUserClicks.Location = New System.Drawing.Point(232, 289)
		Me.lblUserClicks.Name = "lblUserClicks"
		Me.lblUserClicks.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUserClicks.Size = New System.Drawing.Size(130, 33)
		Me.lblUserClicks.TabIndex = 0
		Me.lblUserClicks.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.W1.AutoSize = True
		Me.W1.Location = New System.Drawing.Point(148, 55)
		Me.W1.Name = "W1"
		Me.W1.Size = New System.Drawing.Size(42, 18)
		Me.W1.TabIndex = 13
		Me.W1.Text = "W1"
		Me.W1.UseVisualStyleBackColor = True
		Me.W2.AutoSize = True
		Me.W2.Location = New System.Drawing.Point(212, 54)
		Me.W2.Name = "W2"
		Me.W2.Size = New System.Drawing.Size(42, 18)
		Me.W2.TabIndex = 14
		Me.W2.Text = "W2"
		Me.W2.UseVisualStyleBackColor = True
		Me.W3.AutoSize = True
		Me.W3.Location = New System.Drawing.Point(269, 54)
		Me.W3.Name = "W3"
		Me.W3.Size = New System.Drawing.Size(42, 18)
		Me.W3.TabIndex = 15
		Me.W3.Text = "W3"
		Me.W3.UseVisualStyleBackColor = True
		Me.W4.AutoSize = True
		Me.W4.Location = New System.Drawing.Point(331, 54)
		Me.W4.Name = "W4"
		Me.W4.Size = New System.Drawing.Size(42, 18)
		Me.W4.TabIndex = 16
		Me.W4.Text = "W4"
		Me.W4.UseVisualStyleBackColor = True
		Me.W5.AutoSize = True
		Me.W5.Location = New System.Drawing.Point(393, 54)
		Me.W5.Name = "W5"
		Me.W5.Size = New System.Drawing.Size(42, 18)
		Me.W5.TabIndex = 17
		Me.W5.Text = "W5"
		Me.W5.UseVisualStyleBackColor = True
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Window
		Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(22, 51)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(81, 22)
		Me.Label1.TabIndex = 18
		Me.Label1.Text = "Website"
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.SystemColors.Window
		Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(22, 103)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(70, 22)
		Me.Label2.TabIndex = 19
		Me.Label2.Text = "Banner"
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.SystemColors.Window
		Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(22, 158)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(96, 22)
		Me.Label3.TabIndex = 20
		Me.Label3.Text = "Start Time"
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.SystemColors.Window
		Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(23, 202)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(80, 22)
		Me.Label4.TabIndex = 21
		Me.Label4.Text = "Duration"
		Me.B1.FormattingEnabled = True
		Me.B1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
		Me.B1.Location = New System.Drawing.Point(148, 103)
		Me.B1.Name = "B1"
		Me.B1.Size = New System.Drawing.Size(31, 22)
		Me.B1.TabIndex = 23
		Me.B2.FormattingEnabled = True
		Me.B2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
		Me.B2.Location = New System.Drawing.Point(212, 103)
		Me.B2.Name = "B2"
		Me.B2.Size = New System.Drawing.Size(31, 22)
		Me.B2.TabIndex = 24
		Me.B3.FormattingEnabled = True
		Me.B3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
		Me.B3.Location = New System.Drawing.Point(269, 103)
		Me.B3.Name = "B3"
		Me.B3.Size = New System.Drawing.Size(31, 22)
		Me.B3.TabIndex = 25
		Me.B4.FormattingEnabled = True
		Me.B4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
		Me.B4.Location = New System.Drawing.Point(331, 103)
		Me.B4.Name = "B4"
		Me.B4.Size = New System.Drawing.Size(31, 22)
		Me.B4.TabIndex = 26
		Me.B5.FormattingEnabled = True
		Me.B5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
		Me.B5.Location = New System.Drawing.Point(393, 103)
		Me.B5.Name = "B5"
		Me.B5.Size = New System.Drawing.Size(31, 22)
		Me.B5.TabIndex = 27
		Me.St1.Location = New System.Drawing.Point(141, 158)
		Me.St1.Name = "St1"
		Me.St1.Size = New System.Drawing.Size(49, 20)
		Me.St1.TabIndex = 28
		Me.St2.Location = New System.Drawing.Point(205, 158)
		Me.St2.Name = "St2"
		Me.St2.Size = New System.Drawing.Size(49, 20)
		Me.St2.TabIndex = 28
		Me.St3.Location = New System.Drawing.Point(269, 158)
		Me.St3.Name = "St3"
		Me.St3.Size = New System.Drawing.Size(49, 20)
		Me.St3.TabIndex = 28
		Me.St4.Location = New System.Drawing.Point(331, 158)
		Me.St4.Name = "St4"
		Me.St4.Size = New System.Drawing.Size(49, 20)
		Me.St4.TabIndex = 28
		Me.St5.Location = New System.Drawing.Point(393, 158)
		Me.St5.Name = "St5"
		Me.St5.Size = New System.Drawing.Size(49, 20)
		Me.St5.TabIndex = 28
		Me.D1.Location = New System.Drawing.Point(141, 202)
		Me.D1.Name = "D1"
		Me.D1.Size = New System.Drawing.Size(49, 20)
		Me.D1.TabIndex = 28
		Me.D2.Location = New System.Drawing.Point(205, 202)
		Me.D2.Name = "D2"
		Me.D2.Size = New System.Drawing.Size(49, 20)
		Me.D2.TabIndex = 28
		Me.D3.Location = New System.Drawing.Point(269, 202)
		Me.D3.Name = "D3"
		Me.D3.Size = New System.Drawing.Size(49, 20)
		Me.D3.TabIndex = 28
		Me.D4.Location = New System.Drawing.Point(331, 202)
		Me.D4.Name = "D4"
		Me.D4.Size = New System.Drawing.Size(49, 20)
		Me.D4.TabIndex = 28
		Me.D5.Location = New System.Drawing.Point(393, 204)
		Me.D5.Name = "D5"
		Me.D5.Size = New System.Drawing.Size(49, 20)
		Me.D5.TabIndex = 28
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Label5.Location = New System.Drawing.Point(40, 9)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(446, 22)
		Me.Label5.TabIndex = 29
		Me.Label5.Text = "Enter the Advertising Plan to Compute User Clicks..."
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.SystemColors.Window
		Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(102, 293)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(111, 22)
		Me.Label6.TabIndex = 21
		Me.Label6.Text = "User Clicks:"
		Me.lblAdCost.BackColor = System.Drawing.Color.White
		Me.lblAdCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblAdCost.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAdCost.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAdCost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblAdCost.Location = New System.Drawing.Point(232, 342)
		Me.lblAdCost.Name = "lblAdCost"
		Me.lblAdCost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAdCost.Size = New System.Drawing.Size(130, 33)
		Me.lblAdCost.TabIndex = 30
		Me.lblAdCost.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.SystemColors.Window
		Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(102, 346)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(84, 22)
		Me.Label8.TabIndex = 21
		Me.Label8.Text = "Ad Cost:"
		Me.btnReset.BackColor = System.Drawing.SystemColors.Control
		Me.btnReset.Location = New System.Drawing.Point(331, 236)
		Me.btnReset.Name = "btnReset"
		Me.btnReset.Size = New System.Drawing.Size(86, 35)
		Me.btnReset.TabIndex = 31
		Me.btnReset.Text = "Reset"
		Me.btnReset.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.ClientSize = New System.Drawing.Size(526, 401)
		Me.Controls.Add(Me.btnReset)
		Me.Controls.Add(Me.lblAdCost)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.St5)
		Me.Controls.Add(Me.St4)
		Me.Controls.Add(Me.St3)
		Me.Controls.Add(Me.St2)
		Me.Controls.Add(Me.D5)
		Me.Controls.Add(Me.D4)
		Me.Controls.Add(Me.D3)
		Me.Controls.Add(Me.D2)
		Me.Controls.Add(Me.D1)
		Me.Controls.Add(Me.St1)
		Me.Controls.Add(Me.B5)
		Me.Controls.Add(Me.B4)
		Me.Controls.Add(Me.B3)
		Me.Controls.Add(Me.B2)
		Me.Controls.Add(Me.B1)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.W5)
		Me.Controls.Add(Me.W4)
		Me.Controls.Add(Me.W3)
		Me.Controls.Add(Me.W2)
		Me.Controls.Add(Me.W1)
		Me.Controls.Add(Me.btnComp)
		Me.Controls.Add(Me.lblHalf)
		Me.Controls.Add(Me.lblHome)
		Me.Controls.Add(Me.lblVisitor)
		Me.Controls.Add(Me.lblUserClicks)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(263, 198)
		Me.Name = "frmScoreboard"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Online Ads"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents W1 As System.Windows.Forms.CheckBox
	Friend WithEvents W2 As System.Windows.Forms.CheckBox
	Friend WithEvents W3 As System.Windows.Forms.CheckBox
	Friend WithEvents W4 As System.Windows.Forms.CheckBox
	Friend WithEvents W5 As System.Windows.Forms.CheckBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents B1 As System.Windows.Forms.ComboBox
	Friend WithEvents B2 As System.Windows.Forms.ComboBox
	Friend WithEvents B3 As System.Windows.Forms.ComboBox
	Friend WithEvents B4 As System.Windows.Forms.ComboBox
	Friend WithEvents B5 As System.Windows.Forms.ComboBox
	Friend WithEvents St1 As System.Windows.Forms.TextBox
	Friend WithEvents St2 As System.Windows.Forms.TextBox
	Friend WithEvents St3 As System.Windows.Forms.TextBox
	Friend WithEvents St4 As System.Windows.Forms.TextBox
	Friend WithEvents St5 As System.Windows.Forms.TextBox
	Friend WithEvents D1 As System.Windows.Forms.TextBox
	Friend WithEvents D2 As System.Windows.Forms.TextBox
	Friend WithEvents D3 As System.Windows.Forms.TextBox
	Friend WithEvents D4 As System.Windows.Forms.TextBox
	Friend WithEvents D5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblAdCost As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
#End Region 
End Class
