<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDistance
	Inherits System.Windows.Forms.Form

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
	Public WithEvents Target As System.Windows.Forms.ListBox
	Public WithEvents From As System.Windows.Forms.ListBox
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdCompute As System.Windows.Forms.Button
	Public WithEvents lblName As System.Windows.Forms.Label
	Public WithEvents lblOutput As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Target = New System.Windows.Forms.ListBox
		Me.From = New System.Windows.Forms.ListBox
		Me.cmdExit = New System.Windows.Forms.Button
		Me.cmdCompute = New System.Windows.Forms.Button
		Me.lblName = New System.Windows.Forms.Label
		Me.lblOutput = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.Target.BackColor = System.Drawing.SystemColors.Window
		Me.Target.Cursor = System.Windows.Forms.Cursors.Default
		Me.Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Target.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Target.Location = New System.Drawing.Point(151, 24)
		Me.Target.Name = "Target"
		Me.Target.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Target.Size = New System.Drawing.Size(137, 173)
		Me.Target.TabIndex = 3
		Me.From.BackColor = System.Drawing.SystemColors.Window
		Me.From.Cursor = System.Windows.Forms.Cursors.Default
		Me.From.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.From.ForeColor = System.Drawing.SystemColors.WindowText
		Me.From.Location = New System.Drawing.Point(8, 24)
		Me.From.Name = "From"
		Me.From.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.From.Size = New System.Drawing.Size(137, 173)
		Me.From.TabIndex = 2
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(296, 72)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(65, 27)
		Me.cmdExit.TabIndex = 1
		Me.cmdExit.Text = "Done"
		Me.cmdExit.UseVisualStyleBackColor = False
		Me.cmdCompute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCompute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCompute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCompute.Location = New System.Drawing.Point(296, 24)
		Me.cmdCompute.Name = "cmdCompute"
		Me.cmdCompute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCompute.Size = New System.Drawing.Size(65, 26)
		Me.cmdCompute.TabIndex = 0
		Me.cmdCompute.Text = "Compute"
		Me.cmdCompute.UseVisualStyleBackColor = False
		Me.lblName.BackColor = System.Drawing.SystemColors.Control
		Me.lblName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.Location = New System.Drawing.Point(16, 0)
		Me.lblName.Name = "lblName"
		Me.lblName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblName.Size = New System.Drawing.Size(345, 17)
		Me.lblName.TabIndex = 5
		Me.lblName.Text = "Distance Calculator for Bluefield Guild Star Trek Universe"
		Me.lblName.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOutput.Location = New System.Drawing.Point(5, 200)
		Me.lblOutput.Name = "lblOutput"
		Me.lblOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOutput.Size = New System.Drawing.Size(361, 54)
		Me.lblOutput.TabIndex = 4
		Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(378, 263)
		Me.Controls.Add(Me.Target)
		Me.Controls.Add(Me.From)
		Me.Controls.Add(Me.cmdExit)
		Me.Controls.Add(Me.cmdCompute)
		Me.Controls.Add(Me.lblName)
		Me.Controls.Add(Me.lblOutput)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "frmDistance"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Star to Star Distances in Light Years"
		Me.ResumeLayout(False)
	End Sub
End Class
