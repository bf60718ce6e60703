Partial Class Flash_Buffer
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Flash_Buffer))
		_Cell_12.Size = New System.Drawing.Size(25, 13)
		_Cell_12.TabIndex = 13
		_Cell_12.Text = "00"
		_Cell_11.AcceptsReturn = True
		_Cell_11.BackColor = System.Drawing.SystemColors.Window
		_Cell_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_11.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_11.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_11, CType(11, Short))
        _Cell_11.Location = New System.Drawing.Point(376, 16)
		_Cell_11.MaxLength = 0
		_Cell_11.Name = "_Cell_11"
		_Cell_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_11.Size = New System.Drawing.Size(25, 13)
		_Cell_11.TabIndex = 12
		_Cell_11.Text = "00"
		_Cell_10.AcceptsReturn = True
		_Cell_10.BackColor = System.Drawing.SystemColors.Window
		_Cell_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_10.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_10.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_10, CType(10, Short))
        _Cell_10.Location = New System.Drawing.Point(352, 16)
		_Cell_10.MaxLength = 0
		_Cell_10.Name = "_Cell_10"
		_Cell_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_10.Size = New System.Drawing.Size(25, 13)
		_Cell_10.TabIndex = 11
		_Cell_10.Text = "00"
		_Cell_9.AcceptsReturn = True
		_Cell_9.BackColor = System.Drawing.SystemColors.Window
		_Cell_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_9.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_9.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_9, CType(9, Short))
        _Cell_9.Location = New System.Drawing.Point(328, 16)
		_Cell_9.MaxLength = 0
		_Cell_9.Name = "_Cell_9"
		_Cell_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_9.Size = New System.Drawing.Size(25, 13)
		_Cell_9.TabIndex = 10
		_Cell_9.Text = "00"
		_Cell_8.AcceptsReturn = True
		_Cell_8.BackColor = System.Drawing.SystemColors.Window
		_Cell_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_8.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_8.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_8, CType(8, Short))
        _Cell_8.Location = New System.Drawing.Point(304, 16)
		_Cell_8.MaxLength = 0
		_Cell_8.Name = "_Cell_8"
		_Cell_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_8.Size = New System.Drawing.Size(25, 13)
		_Cell_8.TabIndex = 9
		_Cell_8.Text = "00"
		_Cell_7.AcceptsReturn = True
		_Cell_7.BackColor = System.Drawing.SystemColors.Window
		_Cell_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_7.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_7.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_7, CType(7, Short))
        _Cell_7.Location = New System.Drawing.Point(272, 16)
		_Cell_7.MaxLength = 0
		_Cell_7.Name = "_Cell_7"
		_Cell_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_7.Size = New System.Drawing.Size(25, 13)
		_Cell_7.TabIndex = 8
		_Cell_7.Text = "00"
		_Cell_6.AcceptsReturn = True
		_Cell_6.BackColor = System.Drawing.SystemColors.Window
		_Cell_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_6.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_6.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_6, CType(6, Short))
        _Cell_6.Location = New System.Drawing.Point(248, 16)
		_Cell_6.MaxLength = 0
		_Cell_6.Name = "_Cell_6"
		_Cell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_6.Size = New System.Drawing.Size(25, 13)
		_Cell_6.TabIndex = 7
		_Cell_6.Text = "00"
		_Cell_5.AcceptsReturn = True
		_Cell_5.BackColor = System.Drawing.SystemColors.Window
		_Cell_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_5.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_5.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_5, CType(5, Short))
        _Cell_5.Location = New System.Drawing.Point(224, 16)
		_Cell_5.MaxLength = 0
		_Cell_5.Name = "_Cell_5"
		_Cell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_5.Size = New System.Drawing.Size(25, 13)
		_Cell_5.TabIndex = 6
		_Cell_5.Text = "00"
		_Cell_4.AcceptsReturn = True
		_Cell_4.BackColor = System.Drawing.SystemColors.Window
		_Cell_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_4.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_4.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_4, CType(4, Short))
        _Cell_4.Location = New System.Drawing.Point(200, 16)
		_Cell_4.MaxLength = 0
		_Cell_4.Name = "_Cell_4"
		_Cell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_4.Size = New System.Drawing.Size(25, 13)
		_Cell_4.TabIndex = 5
		_Cell_4.Text = "00"
		_Cell_3.AcceptsReturn = True
		_Cell_3.BackColor = System.Drawing.SystemColors.Window
		_Cell_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_3.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_3.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_3, CType(3, Short))
        _Cell_3.Location = New System.Drawing.Point(168, 16)
		_Cell_3.MaxLength = 0
		_Cell_3.Name = "_Cell_3"
		_Cell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_3.Size = New System.Drawing.Size(25, 13)
		_Cell_3.TabIndex = 4
		_Cell_3.Text = "00"
		_Cell_2.AcceptsReturn = True
		_Cell_2.BackColor = System.Drawing.SystemColors.Window
		_Cell_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_2.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_2.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_2, CType(2, Short))
        _Cell_2.Location = New System.Drawing.Point(144, 16)
		_Cell_2.MaxLength = 0
		_Cell_2.Name = "_Cell_2"
		_Cell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_2.Size = New System.Drawing.Size(25, 13)
		_Cell_2.TabIndex = 3
		_Cell_2.Text = "00"
		_Cell_1.AcceptsReturn = True
		_Cell_1.BackColor = System.Drawing.SystemColors.Window
		_Cell_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_1.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_1.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_1, CType(1, Short))
        _Cell_1.Location = New System.Drawing.Point(120, 16)
		_Cell_1.MaxLength = 0
		_Cell_1.Name = "_Cell_1"
		_Cell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_1.Size = New System.Drawing.Size(25, 13)
		_Cell_1.TabIndex = 2
		_Cell_1.Text = "00"
		_Cell_0.AcceptsReturn = True
		_Cell_0.BackColor = System.Drawing.SystemColors.Window
		_Cell_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        _Cell_0.Cursor = Windows.Forms.Cursors.IBeam
		_Cell_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_0.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_0, CType(0, Short))
        _Cell_0.Location = New System.Drawing.Point(96, 16)
		_Cell_0.MaxLength = 0
		_Cell_0.Name = "_Cell_0"
		_Cell_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_0.Size = New System.Drawing.Size(25, 13)
		_Cell_0.TabIndex = 1
		_Cell_0.Text = "00"
		ProgressBar1.Location = New System.Drawing.Point(72, 664)
		ProgressBar1.Name = "ProgressBar1"
		ProgressBar1.Size = New System.Drawing.Size(609, 25)
		ProgressBar1.TabIndex = 594
		ProgressBar1.Visible = False
		StatusBar1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {StatusBarLabel})
		StatusBar1.Location = New System.Drawing.Point(0, 693)
		StatusBar1.Name = "StatusBar1"
		StatusBar1.Size = New System.Drawing.Size(687, 22)
		StatusBar1.TabIndex = 597
		StatusBarLabel.Name = "StatusBarLabel"
		StatusBarLabel.Size = New System.Drawing.Size(60, 17)
		StatusBarLabel.Text = "Welcome..."
		Label5.BackColor = System.Drawing.SystemColors.Control
		Label5.Cursor = System.Windows.Forms.Cursors.Default
		Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.Location = New System.Drawing.Point(216, 664)
		Label5.Name = "Label5"
		Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label5.Size = New System.Drawing.Size(289, 25)
		Label5.TabIndex = 596
		Label5.Text = "LPC2xxx Flash Utility"
		Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label4.BackColor = System.Drawing.SystemColors.Control
		Label4.Cursor = System.Windows.Forms.Cursors.Default
		Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Label4.Location = New System.Drawing.Point(16, 669)
		Label4.Name = "Label4"
		Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label4.Size = New System.Drawing.Size(49, 17)
		Label4.TabIndex = 595
		Label4.Text = "Progress:"
		Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label4.Visible = False
		Label3.BackColor = System.Drawing.SystemColors.Control
		Label3.Cursor = System.Windows.Forms.Cursors.Default
		Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Label3.Location = New System.Drawing.Point(576, 596)
		Label3.Name = "Label3"
		Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3.Size = New System.Drawing.Size(73, 17)
		Label3.TabIndex = 593
		Label3.Text = "Fill Value:"
		Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(687, 715)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(FillVal)
		Me.Controls.Add(FillButton)
		Me.Controls.Add(SaveButton)
		Me.Controls.Add(DownloadButton)
		Me.Controls.Add(UploadButton)
		Me.Controls.Add(CalcButton)
		Me.Controls.Add(LoadButton)
		Me.Controls.Add(VScroll1)
		Me.Controls.Add(BufferWindow)
		Me.Controls.Add(ProgressBar1)
		Me.Controls.Add(StatusBar1)
		Me.Controls.Add(Label5)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label3)
        Me.Cursor = Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(261, 39)
		Me.MaximizeBox = False
		Me.Name = "Flash_Buffer"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Flash Utility - Flash Buffer"
		Frame2.ResumeLayout(False)
		Frame2.PerformLayout()
		Frame1.ResumeLayout(False)
		Frame1.PerformLayout()
		BufferWindow.ResumeLayout(False)
		BufferWindow.PerformLayout()
		StatusBar1.ResumeLayout(False)
		StatusBar1.PerformLayout()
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
