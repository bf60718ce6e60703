Partial Friend Class RAM_Buffer
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
		Dim resources As System.ComponentModel.ComponentResourceManager
		resources = New System.ComponentModel.ComponentResourceManager(GetType(RAM_Buffer))
		Me._Cell_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(Me._Cell_6, CType(6, Short))
		Me._Cell_6.Location = New System.Drawing.Point(248, 16)
		Me._Cell_6.MaxLength = 0
		Me._Cell_6.Name = "_Cell_6"
		Me._Cell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_6.Size = New System.Drawing.Size(25, 13)
		Me._Cell_6.TabIndex = 31
		Me._Cell_6.Text = "00"
		Me._Cell_5.AcceptsReturn = True
		Me._Cell_5.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(Me._Cell_5, CType(5, Short))
		Me._Cell_5.Location = New System.Drawing.Point(224, 16)
		Me._Cell_5.MaxLength = 0
		Me._Cell_5.Name = "_Cell_5"
		Me._Cell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_5.Size = New System.Drawing.Size(25, 13)
		Me._Cell_5.TabIndex = 30
		Me._Cell_5.Text = "00"
		Me._Cell_4.AcceptsReturn = True
		Me._Cell_4.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(Me._Cell_4, CType(4, Short))
		Me._Cell_4.Location = New System.Drawing.Point(200, 16)
		Me._Cell_4.MaxLength = 0
		Me._Cell_4.Name = "_Cell_4"
		Me._Cell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_4.Size = New System.Drawing.Size(25, 13)
		Me._Cell_4.TabIndex = 29
		Me._Cell_4.Text = "00"
		Me._Cell_3.AcceptsReturn = True
		Me._Cell_3.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(Me._Cell_3, CType(3, Short))
		Me._Cell_3.Location = New System.Drawing.Point(168, 16)
		Me._Cell_3.MaxLength = 0
		Me._Cell_3.Name = "_Cell_3"
		Me._Cell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_3.Size = New System.Drawing.Size(25, 13)
		Me._Cell_3.TabIndex = 28
		Me._Cell_3.Text = "00"
		Me._Cell_2.AcceptsReturn = True
		Me._Cell_2.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(Me._Cell_2, CType(2, Short))
		Me._Cell_2.Location = New System.Drawing.Point(144, 16)
		Me._Cell_2.MaxLength = 0
		Me._Cell_2.Name = "_Cell_2"
		Me._Cell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_2.Size = New System.Drawing.Size(25, 13)
		Me._Cell_2.TabIndex = 27
		Me._Cell_2.Text = "00"
		Me._Cell_1.AcceptsReturn = True
		Me._Cell_1.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(Me._Cell_1, CType(1, Short))
		Me._Cell_1.Location = New System.Drawing.Point(120, 16)
		Me._Cell_1.MaxLength = 0
		Me._Cell_1.Name = "_Cell_1"
		Me._Cell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_1.Size = New System.Drawing.Size(25, 13)
		Me._Cell_1.TabIndex = 26
		Me._Cell_1.Text = "00"
		Me._Cell_0.AcceptsReturn = True
		Me._Cell_0.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(Me._Cell_0, CType(0, Short))
		Me._Cell_0.Location = New System.Drawing.Point(96, 16)
		Me._Cell_0.MaxLength = 0
		Me._Cell_0.Name = "_Cell_0"
		Me._Cell_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_0.Size = New System.Drawing.Size(25, 13)
		Me._Cell_0.TabIndex = 25
		Me._Cell_0.Text = "00"
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Run_Button)
		Me.Frame2.Controls.Add(RunAddress)
		Me.Frame2.Controls.Add(_ExeMode_0)
		Me.Frame2.Controls.Add(_ExeMode_1)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 592)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(241, 65)
		Me.Frame2.TabIndex = 19
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Code Execution"
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(BufferStart)
		Me.Frame1.Controls.Add(BufferEnd)
		Me.Frame1.Controls.Add(_RangeOption_0)
		Me.Frame1.Controls.Add(_RangeOption_1)
		Me.Frame1.Controls.Add(Label1)
		Me.Frame1.Controls.Add(Label2)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(256, 592)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(321, 65)
		Me.Frame1.TabIndex = 12
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Address Range"
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(144, 19)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(57, 17)
		Me.Label1.TabIndex = 18
		Me.Label1.Text = "Start:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(144, 43)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(57, 17)
		Me.Label2.TabIndex = 17
		Me.Label2.Text = "End:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.VScroll1.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll1.LargeChange = 32
		Me.VScroll1.Location = New System.Drawing.Point(664, 8)
		Me.VScroll1.Maximum = 32798
		Me.VScroll1.Name = "VScroll1"
		Me.VScroll1.Size = New System.Drawing.Size(20, 537)
		Me.VScroll1.TabIndex = 4
		Me.VScroll1.TabStop = True
		Me.ProgressBar1.Location = New System.Drawing.Point(72, 664)
		Me.ProgressBar1.Name = "ProgressBar1"
		Me.ProgressBar1.Size = New System.Drawing.Size(609, 25)
		Me.ProgressBar1.TabIndex = 5
		Me.ProgressBar1.Visible = False
		Me.StatusBar1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me._StatusBar1_Panel1})
		Me.StatusBar1.Location = New System.Drawing.Point(0, 690)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Size = New System.Drawing.Size(687, 25)
		Me.StatusBar1.TabIndex = 8
		Me._StatusBar1_Panel1.AutoSize = False
		Me._StatusBar1_Panel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._StatusBar1_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._StatusBar1_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me._StatusBar1_Panel1.Name = "_StatusBar1_Panel1"
		Me._StatusBar1_Panel1.Size = New System.Drawing.Size(96, 25)
		Me._StatusBar1_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(576, 595)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(73, 17)
		Me.Label3.TabIndex = 11
		Me.Label3.Text = "Fill Value:"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(16, 669)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(49, 17)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "Progress:"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label4.Visible = False
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(216, 664)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(289, 25)
		Me.Label5.TabIndex = 6
		Me.Label5.Text = "LPC2xxx Flash Utility"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(687, 715)
		Me.Controls.Add(BufferWindow)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(FillButton)
		Me.Controls.Add(FillVal)
		Me.Controls.Add(VScroll1)
		Me.Controls.Add(LoadButton)
		Me.Controls.Add(UploadButton)
		Me.Controls.Add(DownloadButton)
		Me.Controls.Add(SaveButton)
		Me.Controls.Add(ProgressBar1)
		Me.Controls.Add(StatusBar1)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label5)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(175, 22)
		Me.MaximizeBox = False
		Me.Name = "RAM_Buffer"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Flash Utility - RAM Buffer"
		Me.BufferWindow.ResumeLayout(False)
		Me.BufferWindow.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.StatusBar1.ResumeLayout(False)
		Me.StatusBar1.PerformLayout()
		CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Cell, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ExeMode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HexText, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RangeOption, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
