Partial Class RAM_Buffer
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		'
		'_Cell_330
		'
		Me._Cell_330.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_330.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_330.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_330.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_330.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_330, CType(330, Short))
		Me._Cell_330.Location = New System.Drawing.Point(352, 336)
		Me._Cell_330.MaxLength = 0
		Me._Cell_330.Name = "_Cell_330"
		Me._Cell_330.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_330.Size = New System.Drawing.Size(25, 13)
		Me._Cell_330.TabIndex = 395
		Me._Cell_330.Text = "00"
		'
		'_Cell_329
		'
		Me._Cell_329.AcceptsReturn = True
		Me._Cell_329.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_329.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_329.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_329.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_329.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_329, CType(329, Short))
		Me._Cell_329.Location = New System.Drawing.Point(328, 336)
		Me._Cell_329.MaxLength = 0
		Me._Cell_329.Name = "_Cell_329"
		Me._Cell_329.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_329.Size = New System.Drawing.Size(25, 13)
		Me._Cell_329.TabIndex = 394
		Me._Cell_329.Text = "00"
		'
		'_Cell_328
		'
		Me._Cell_328.AcceptsReturn = True
		Me._Cell_328.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_328.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_328.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_328.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_328.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_328, CType(328, Short))
		Me._Cell_328.Location = New System.Drawing.Point(304, 336)
		Me._Cell_328.MaxLength = 0
		Me._Cell_328.Name = "_Cell_328"
		Me._Cell_328.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_328.Size = New System.Drawing.Size(25, 13)
		Me._Cell_328.TabIndex = 393
		Me._Cell_328.Text = "00"
		'
		'_Cell_327
		'
		Me._Cell_327.AcceptsReturn = True
		Me._Cell_327.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_327.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_327.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_327.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_327.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_327, CType(327, Short))
		Me._Cell_327.Location = New System.Drawing.Point(272, 336)
		Me._Cell_327.MaxLength = 0
		Me._Cell_327.Name = "_Cell_327"
		Me._Cell_327.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_327.Size = New System.Drawing.Size(25, 13)
		Me._Cell_327.TabIndex = 392
		Me._Cell_327.Text = "00"
		'
		'_Cell_326
		'
		Me._Cell_326.AcceptsReturn = True
		Me._Cell_326.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_326.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_326.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_326.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_326.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_326, CType(326, Short))
		Me._Cell_326.Location = New System.Drawing.Point(248, 336)
		Me._Cell_326.MaxLength = 0
		Me._Cell_326.Name = "_Cell_326"
		Me._Cell_326.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_326.Size = New System.Drawing.Size(25, 13)
		Me._Cell_326.TabIndex = 391
		Me._Cell_326.Text = "00"
		'
		'_Cell_325
		'
		Me._Cell_325.AcceptsReturn = True
		Me._Cell_325.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_325.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_325.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_325.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_325.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_325, CType(325, Short))
		Me._Cell_325.Location = New System.Drawing.Point(224, 336)
		Me._Cell_325.MaxLength = 0
		Me._Cell_325.Name = "_Cell_325"
		Me._Cell_325.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_325.Size = New System.Drawing.Size(25, 13)
		Me._Cell_325.TabIndex = 390
		Me._Cell_325.Text = "00"
		'
		'_Cell_324
		'
		Me._Cell_324.AcceptsReturn = True
		Me._Cell_324.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_324.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_324.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_324.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_324.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_324, CType(324, Short))
		Me._Cell_324.Location = New System.Drawing.Point(200, 336)
		Me._Cell_324.MaxLength = 0
		Me._Cell_324.Name = "_Cell_324"
		Me._Cell_324.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_324.Size = New System.Drawing.Size(25, 13)
		Me._Cell_324.TabIndex = 389
		Me._Cell_324.Text = "00"
		'
		'_Cell_323
		'
		Me._Cell_323.AcceptsReturn = True
		Me._Cell_323.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_323.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_323.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_323.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_323.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_323, CType(323, Short))
		Me._Cell_323.Location = New System.Drawing.Point(168, 336)
		Me._Cell_323.MaxLength = 0
		Me._Cell_323.Name = "_Cell_323"
		Me._Cell_323.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_323.Size = New System.Drawing.Size(25, 13)
		Me._Cell_323.TabIndex = 388
		Me._Cell_323.Text = "00"
		'
		'_Cell_322
		'
		Me._Cell_322.AcceptsReturn = True
		Me._Cell_322.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_322.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_322.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_322.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_322.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_322, CType(322, Short))
		Me._Cell_322.Location = New System.Drawing.Point(144, 336)
		Me._Cell_322.MaxLength = 0
		Me._Cell_322.Name = "_Cell_322"
		Me._Cell_322.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_322.Size = New System.Drawing.Size(25, 13)
		Me._Cell_322.TabIndex = 387
		Me._Cell_322.Text = "00"
		'
		'_Cell_321
		'
		Me._Cell_321.AcceptsReturn = True
		Me._Cell_321.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_321.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_321.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_321.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_321.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_321, CType(321, Short))
		Me._Cell_321.Location = New System.Drawing.Point(120, 336)
		Me._Cell_321.MaxLength = 0
		Me._Cell_321.Name = "_Cell_321"
		Me._Cell_321.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_321.Size = New System.Drawing.Size(25, 13)
		Me._Cell_321.TabIndex = 386
		Me._Cell_321.Text = "00"
		'
		'_Cell_320
		'
		Me._Cell_320.AcceptsReturn = True
		Me._Cell_320.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_320.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_320.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_320.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_320.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_320, CType(320, Short))
		Me._Cell_320.Location = New System.Drawing.Point(96, 336)
		Me._Cell_320.MaxLength = 0
		Me._Cell_320.Name = "_Cell_320"
		Me._Cell_320.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_320.Size = New System.Drawing.Size(25, 13)
		Me._Cell_320.TabIndex = 385
		Me._Cell_320.Text = "00"
		'
		'_HexText_19
		'
		Me._HexText_19.AcceptsReturn = True
		Me._HexText_19.BackColor = System.Drawing.SystemColors.Window
		Me._HexText_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._HexText_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._HexText_19.Enabled = False
		Me._HexText_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HexText.SetIndex(_HexText_19, CType(19, Short))
		Me._HexText_19.Location = New System.Drawing.Point(520, 320)
		Me._HexText_19.MaxLength = 0
		Me._HexText_19.Name = "_HexText_19"
		Me._HexText_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HexText_19.Size = New System.Drawing.Size(145, 13)
		Me._HexText_19.TabIndex = 384
		Me._HexText_19.Text = "................"
		'
		'_Address_19
		'
		Me._Address_19.AcceptsReturn = True
		Me._Address_19.BackColor = System.Drawing.SystemColors.Window
		Me._Address_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Address_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Address_19.Enabled = False
		Me._Address_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Address_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Address.SetIndex(_Address_19, CType(19, Short))
		Me._Address_19.Location = New System.Drawing.Point(8, 320)
		Me._Address_19.MaxLength = 0
		Me._Address_19.Name = "_Address_19"
		Me._Address_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Address_19.Size = New System.Drawing.Size(73, 13)
		Me._Address_19.TabIndex = 383
		Me._Address_19.Text = "&H0000 0130"
		'
		'_Cell_319
		'
		Me._Cell_319.AcceptsReturn = True
		Me._Cell_319.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_319.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_319.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_319.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_319.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_319, CType(319, Short))
		Me._Cell_319.Location = New System.Drawing.Point(480, 320)
		Me._Cell_319.MaxLength = 0
		Me._Cell_319.Name = "_Cell_319"
		Me._Cell_319.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_319.Size = New System.Drawing.Size(25, 13)
		Me._Cell_319.TabIndex = 382
		Me._Cell_319.Text = "00"
		'
		'_Cell_318
		'
		Me._Cell_318.AcceptsReturn = True
		Me._Cell_318.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_318.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_318.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_318.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_318.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_318, CType(318, Short))
		Me._Cell_318.Location = New System.Drawing.Point(456, 320)
		Me._Cell_318.MaxLength = 0
		Me._Cell_318.Name = "_Cell_318"
		Me._Cell_318.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_318.Size = New System.Drawing.Size(25, 13)
		Me._Cell_318.TabIndex = 381
		Me._Cell_318.Text = "00"
		'
		'_Cell_317
		'
		Me._Cell_317.AcceptsReturn = True
		Me._Cell_317.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_317.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_317.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_317.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_317.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_317, CType(317, Short))
		Me._Cell_317.Location = New System.Drawing.Point(432, 320)
		Me._Cell_317.MaxLength = 0
		Me._Cell_317.Name = "_Cell_317"
		Me._Cell_317.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_317.Size = New System.Drawing.Size(25, 13)
		Me._Cell_317.TabIndex = 380
		Me._Cell_317.Text = "00"
		'
		'_Cell_316
		'
		Me._Cell_316.AcceptsReturn = True
		Me._Cell_316.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_316.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_316.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_316.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_316.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_316, CType(316, Short))
		Me._Cell_316.Location = New System.Drawing.Point(408, 320)
		Me._Cell_316.MaxLength = 0
		Me._Cell_316.Name = "_Cell_316"
		Me._Cell_316.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_316.Size = New System.Drawing.Size(25, 13)
		Me._Cell_316.TabIndex = 379
		Me._Cell_316.Text = "00"
		'
		'_Cell_315
		'
		Me._Cell_315.AcceptsReturn = True
		Me._Cell_315.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_315.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_315.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_315.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_315.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_315, CType(315, Short))
		Me._Cell_315.Location = New System.Drawing.Point(376, 320)
		Me._Cell_315.MaxLength = 0
		Me._Cell_315.Name = "_Cell_315"
		Me._Cell_315.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_315.Size = New System.Drawing.Size(25, 13)
		Me._Cell_315.TabIndex = 378
		Me._Cell_315.Text = "00"
		'
		'_Cell_314
		'
		Me._Cell_314.AcceptsReturn = True
		Me._Cell_314.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_314.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_314.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_314.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_314.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_314, CType(314, Short))
		Me._Cell_314.Location = New System.Drawing.Point(352, 320)
		Me._Cell_314.MaxLength = 0
		Me._Cell_314.Name = "_Cell_314"
		Me._Cell_314.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_314.Size = New System.Drawing.Size(25, 13)
		Me._Cell_314.TabIndex = 377
		Me._Cell_314.Text = "00"
		'
		'_Cell_313
		'
		Me._Cell_313.AcceptsReturn = True
		Me._Cell_313.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_313.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_313.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_313.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_313.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_313, CType(313, Short))
		Me._Cell_313.Location = New System.Drawing.Point(328, 320)
		Me._Cell_313.MaxLength = 0
		Me._Cell_313.Name = "_Cell_313"
		Me._Cell_313.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_313.Size = New System.Drawing.Size(25, 13)
		Me._Cell_313.TabIndex = 376
		Me._Cell_313.Text = "00"
		'
		'_Cell_312
		'
		Me._Cell_312.AcceptsReturn = True
		Me._Cell_312.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_312.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_312.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_312.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_312.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_312, CType(312, Short))
		Me._Cell_312.Location = New System.Drawing.Point(304, 320)
		Me._Cell_312.MaxLength = 0
		Me._Cell_312.Name = "_Cell_312"
		Me._Cell_312.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_312.Size = New System.Drawing.Size(25, 13)
		Me._Cell_312.TabIndex = 375
		Me._Cell_312.Text = "00"
		'
		'_Cell_311
		'
		Me._Cell_311.AcceptsReturn = True
		Me._Cell_311.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_311.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_311.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_311.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_311.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_311, CType(311, Short))
		Me._Cell_311.Location = New System.Drawing.Point(272, 320)
		Me._Cell_311.MaxLength = 0
		Me._Cell_311.Name = "_Cell_311"
		Me._Cell_311.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_311.Size = New System.Drawing.Size(25, 13)
		Me._Cell_311.TabIndex = 374
		Me._Cell_311.Text = "00"
		'
		'_Cell_310
		'
		Me._Cell_310.AcceptsReturn = True
		Me._Cell_310.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_310.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_310.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_310.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_310.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_310, CType(310, Short))
		Me._Cell_310.Location = New System.Drawing.Point(248, 320)
		Me._Cell_310.MaxLength = 0
		Me._Cell_310.Name = "_Cell_310"
		Me._Cell_310.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_310.Size = New System.Drawing.Size(25, 13)
		Me._Cell_310.TabIndex = 373
		Me._Cell_310.Text = "00"
		'
		'_Cell_309
		'
		Me._Cell_309.AcceptsReturn = True
		Me._Cell_309.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_309.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_309.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_309.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_309.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_309, CType(309, Short))
		Me._Cell_309.Location = New System.Drawing.Point(224, 320)
		Me._Cell_309.MaxLength = 0
		Me._Cell_309.Name = "_Cell_309"
		Me._Cell_309.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_309.Size = New System.Drawing.Size(25, 13)
		Me._Cell_309.TabIndex = 372
		Me._Cell_309.Text = "00"
		'
		'_Cell_308
		'
		Me._Cell_308.AcceptsReturn = True
		Me._Cell_308.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_308.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_308.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_308.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_308.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_308, CType(308, Short))
		Me._Cell_308.Location = New System.Drawing.Point(200, 320)
		Me._Cell_308.MaxLength = 0
		Me._Cell_308.Name = "_Cell_308"
		Me._Cell_308.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_308.Size = New System.Drawing.Size(25, 13)
		Me._Cell_308.TabIndex = 371
		Me._Cell_308.Text = "00"
		'
		'_Cell_307
		'
		Me._Cell_307.AcceptsReturn = True
		Me._Cell_307.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_307.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_307.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_307.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_307.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_307, CType(307, Short))
		Me._Cell_307.Location = New System.Drawing.Point(168, 320)
		Me._Cell_307.MaxLength = 0
		Me._Cell_307.Name = "_Cell_307"
		Me._Cell_307.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_307.Size = New System.Drawing.Size(25, 13)
		Me._Cell_307.TabIndex = 370
		Me._Cell_307.Text = "00"
		'
		'_Cell_306
		'
		Me._Cell_306.AcceptsReturn = True
		Me._Cell_306.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_306.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_306.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_306.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_306.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_306, CType(306, Short))
		Me._Cell_306.Location = New System.Drawing.Point(144, 320)
		Me._Cell_306.MaxLength = 0
		Me._Cell_306.Name = "_Cell_306"
		Me._Cell_306.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_306.Size = New System.Drawing.Size(25, 13)
		Me._Cell_306.TabIndex = 369
		Me._Cell_306.Text = "00"
		'
		'_Cell_305
		'
		Me._Cell_305.AcceptsReturn = True
		Me._Cell_305.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_305.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_305.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_305.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_305.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_305, CType(305, Short))
		Me._Cell_305.Location = New System.Drawing.Point(120, 320)
		Me._Cell_305.MaxLength = 0
		Me._Cell_305.Name = "_Cell_305"
		Me._Cell_305.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_305.Size = New System.Drawing.Size(25, 13)
		Me._Cell_305.TabIndex = 368
		Me._Cell_305.Text = "00"
		'
		'_Cell_304
		'
		Me._Cell_304.AcceptsReturn = True
		Me._Cell_304.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_304.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_304.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_304.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_304.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_304, CType(304, Short))
		Me._Cell_304.Location = New System.Drawing.Point(96, 320)
		Me._Cell_304.MaxLength = 0
		Me._Cell_304.Name = "_Cell_304"
		Me._Cell_304.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_304.Size = New System.Drawing.Size(25, 13)
		Me._Cell_304.TabIndex = 367
		Me._Cell_304.Text = "00"
		'
		'_HexText_18
		'
		Me._HexText_18.AcceptsReturn = True
		Me._HexText_18.BackColor = System.Drawing.SystemColors.Window
		Me._HexText_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._HexText_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._HexText_18.Enabled = False
		Me._HexText_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HexText.SetIndex(_HexText_18, CType(18, Short))
		Me._HexText_18.Location = New System.Drawing.Point(520, 304)
		Me._HexText_18.MaxLength = 0
		Me._HexText_18.Name = "_HexText_18"
		Me._HexText_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HexText_18.Size = New System.Drawing.Size(145, 13)
		Me._HexText_18.TabIndex = 366
		Me._HexText_18.Text = "................"
		'
		'_Address_18
		'
		Me._Address_18.AcceptsReturn = True
		Me._Address_18.BackColor = System.Drawing.SystemColors.Window
		Me._Address_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Address_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Address_18.Enabled = False
		Me._Address_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Address_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Address.SetIndex(_Address_18, CType(18, Short))
		Me._Address_18.Location = New System.Drawing.Point(8, 304)
		Me._Address_18.MaxLength = 0
		Me._Address_18.Name = "_Address_18"
		Me._Address_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Address_18.Size = New System.Drawing.Size(73, 13)
		Me._Address_18.TabIndex = 365
		Me._Address_18.Text = "&H0000 0120"
		'
		'_Cell_303
		'
		Me._Cell_303.AcceptsReturn = True
		Me._Cell_303.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_303.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_303.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_303.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_303.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_303, CType(303, Short))
		Me._Cell_303.Location = New System.Drawing.Point(480, 304)
		Me._Cell_303.MaxLength = 0
		Me._Cell_303.Name = "_Cell_303"
		Me._Cell_303.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_303.Size = New System.Drawing.Size(25, 13)
		Me._Cell_303.TabIndex = 364
		Me._Cell_303.Text = "00"
		'
		'_Cell_302
		'
		Me._Cell_302.AcceptsReturn = True
		Me._Cell_302.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_302.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_302.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_302.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_302.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_302, CType(302, Short))
		Me._Cell_302.Location = New System.Drawing.Point(456, 304)
		Me._Cell_302.MaxLength = 0
		Me._Cell_302.Name = "_Cell_302"
		Me._Cell_302.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_302.Size = New System.Drawing.Size(25, 13)
		Me._Cell_302.TabIndex = 363
		Me._Cell_302.Text = "00"
		'
		'_Cell_301
		'
		Me._Cell_301.AcceptsReturn = True
		Me._Cell_301.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_301.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_301.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_301.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_301.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_301, CType(301, Short))
		Me._Cell_301.Location = New System.Drawing.Point(432, 304)
		Me._Cell_301.MaxLength = 0
		Me._Cell_301.Name = "_Cell_301"
		Me._Cell_301.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_301.Size = New System.Drawing.Size(25, 13)
		Me._Cell_301.TabIndex = 362
		Me._Cell_301.Text = "00"
		'
		'_Cell_300
		'
		Me._Cell_300.AcceptsReturn = True
		Me._Cell_300.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_300.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_300.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_300, CType(300, Short))
		Me._Cell_300.Location = New System.Drawing.Point(408, 304)
		Me._Cell_300.MaxLength = 0
		Me._Cell_300.Name = "_Cell_300"
		Me._Cell_300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_300.Size = New System.Drawing.Size(25, 13)
		Me._Cell_300.TabIndex = 361
		Me._Cell_300.Text = "00"
		'
		'_Cell_299
		'
		Me._Cell_299.AcceptsReturn = True
		Me._Cell_299.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_299.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_299.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_299.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_299.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_299, CType(299, Short))
		Me._Cell_299.Location = New System.Drawing.Point(376, 304)
		Me._Cell_299.MaxLength = 0
		Me._Cell_299.Name = "_Cell_299"
		Me._Cell_299.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_299.Size = New System.Drawing.Size(25, 13)
		Me._Cell_299.TabIndex = 360
		Me._Cell_299.Text = "00"
		'
		'_Cell_298
		'
		Me._Cell_298.AcceptsReturn = True
		Me._Cell_298.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_298.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_298.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_298.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_298.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_298, CType(298, Short))
		Me._Cell_298.Location = New System.Drawing.Point(352, 304)
		Me._Cell_298.MaxLength = 0
		Me._Cell_298.Name = "_Cell_298"
		Me._Cell_298.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_298.Size = New System.Drawing.Size(25, 13)
		Me._Cell_298.TabIndex = 359
		Me._Cell_298.Text = "00"
		'
		'_Cell_297
		'
		Me._Cell_297.AcceptsReturn = True
		Me._Cell_297.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_297.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_297.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_297.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_297.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_297, CType(297, Short))
		Me._Cell_297.Location = New System.Drawing.Point(328, 304)
		Me._Cell_297.MaxLength = 0
		Me._Cell_297.Name = "_Cell_297"
		Me._Cell_297.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_297.Size = New System.Drawing.Size(25, 13)
		Me._Cell_297.TabIndex = 358
		Me._Cell_297.Text = "00"
		'
		'_Cell_296
		'
		Me._Cell_296.AcceptsReturn = True
		Me._Cell_296.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_296.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_296.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_296.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_296.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_296, CType(296, Short))
		Me._Cell_296.Location = New System.Drawing.Point(304, 304)
		Me._Cell_296.MaxLength = 0
		Me._Cell_296.Name = "_Cell_296"
		Me._Cell_296.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_296.Size = New System.Drawing.Size(25, 13)
		Me._Cell_296.TabIndex = 357
		Me._Cell_296.Text = "00"
		'
		'_Cell_295
		'
		Me._Cell_295.AcceptsReturn = True
		Me._Cell_295.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_295.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_295.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_295.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_295.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_295, CType(295, Short))
		Me._Cell_295.Location = New System.Drawing.Point(272, 304)
		Me._Cell_295.MaxLength = 0
		Me._Cell_295.Name = "_Cell_295"
		Me._Cell_295.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_295.Size = New System.Drawing.Size(25, 13)
		Me._Cell_295.TabIndex = 356
		Me._Cell_295.Text = "00"
		'
		'_Cell_294
		'
		Me._Cell_294.AcceptsReturn = True
		Me._Cell_294.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_294.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_294.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_294.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_294.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_294, CType(294, Short))
		Me._Cell_294.Location = New System.Drawing.Point(248, 304)
		Me._Cell_294.MaxLength = 0
		Me._Cell_294.Name = "_Cell_294"
		Me._Cell_294.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_294.Size = New System.Drawing.Size(25, 13)
		Me._Cell_294.TabIndex = 355
		Me._Cell_294.Text = "00"
		'
		'_Cell_293
		'
		Me._Cell_293.AcceptsReturn = True
		Me._Cell_293.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_293.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_293.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_293.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_293.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_293, CType(293, Short))
		Me._Cell_293.Location = New System.Drawing.Point(224, 304)
		Me._Cell_293.MaxLength = 0
		Me._Cell_293.Name = "_Cell_293"
		Me._Cell_293.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_293.Size = New System.Drawing.Size(25, 13)
		Me._Cell_293.TabIndex = 354
		Me._Cell_293.Text = "00"
		'
		'_Cell_292
		'
		Me._Cell_292.AcceptsReturn = True
		Me._Cell_292.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_292.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_292.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_292.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_292.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_292, CType(292, Short))
		Me._Cell_292.Location = New System.Drawing.Point(200, 304)
		Me._Cell_292.MaxLength = 0
		Me._Cell_292.Name = "_Cell_292"
		Me._Cell_292.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_292.Size = New System.Drawing.Size(25, 13)
		Me._Cell_292.TabIndex = 353
		Me._Cell_292.Text = "00"
		'
		'_Cell_291
		'
		Me._Cell_291.AcceptsReturn = True
		Me._Cell_291.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_291.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_291.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_291.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_291.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_291, CType(291, Short))
		Me._Cell_291.Location = New System.Drawing.Point(168, 304)
		Me._Cell_291.MaxLength = 0
		Me._Cell_291.Name = "_Cell_291"
		Me._Cell_291.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_291.Size = New System.Drawing.Size(25, 13)
		Me._Cell_291.TabIndex = 352
		Me._Cell_291.Text = "00"
		'
		'_Cell_290
		'
		Me._Cell_290.AcceptsReturn = True
		Me._Cell_290.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_290.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_290.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_290.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_290.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_290, CType(290, Short))
		Me._Cell_290.Location = New System.Drawing.Point(144, 304)
		Me._Cell_290.MaxLength = 0
		Me._Cell_290.Name = "_Cell_290"
		Me._Cell_290.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_290.Size = New System.Drawing.Size(25, 13)
		Me._Cell_290.TabIndex = 351
		Me._Cell_290.Text = "00"
		'
		'_Cell_289
		'
		Me._Cell_289.AcceptsReturn = True
		Me._Cell_289.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_289.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_289.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_289.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_289.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_289, CType(289, Short))
		Me._Cell_289.Location = New System.Drawing.Point(120, 304)
		Me._Cell_289.MaxLength = 0
		Me._Cell_289.Name = "_Cell_289"
		Me._Cell_289.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_289.Size = New System.Drawing.Size(25, 13)
		Me._Cell_289.TabIndex = 350
		Me._Cell_289.Text = "00"
		'
		'_Cell_288
		'
		Me._Cell_288.AcceptsReturn = True
		Me._Cell_288.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_288.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_288.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_288.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_288.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_288, CType(288, Short))
		Me._Cell_288.Location = New System.Drawing.Point(96, 304)
		Me._Cell_288.MaxLength = 0
		Me._Cell_288.Name = "_Cell_288"
		Me._Cell_288.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_288.Size = New System.Drawing.Size(25, 13)
		Me._Cell_288.TabIndex = 349
		Me._Cell_288.Text = "00"
		'
		'_HexText_17
		'
		Me._HexText_17.AcceptsReturn = True
		Me._HexText_17.BackColor = System.Drawing.SystemColors.Window
		Me._HexText_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._HexText_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._HexText_17.Enabled = False
		Me._HexText_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HexText.SetIndex(_HexText_17, CType(17, Short))
		Me._HexText_17.Location = New System.Drawing.Point(520, 288)
		Me._HexText_17.MaxLength = 0
		Me._HexText_17.Name = "_HexText_17"
		Me._HexText_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HexText_17.Size = New System.Drawing.Size(145, 13)
		Me._HexText_17.TabIndex = 348
		Me._HexText_17.Text = "................"
		'
		'_Address_17
		'
		Me._Address_17.AcceptsReturn = True
		Me._Address_17.BackColor = System.Drawing.SystemColors.Window
		Me._Address_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Address_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Address_17.Enabled = False
		Me._Address_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Address_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Address.SetIndex(_Address_17, CType(17, Short))
		Me._Address_17.Location = New System.Drawing.Point(8, 288)
		Me._Address_17.MaxLength = 0
		Me._Address_17.Name = "_Address_17"
		Me._Address_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Address_17.Size = New System.Drawing.Size(73, 13)
		Me._Address_17.TabIndex = 347
		Me._Address_17.Text = "&H0000 0110"
		'
		'_Cell_287
		'
		Me._Cell_287.AcceptsReturn = True
		Me._Cell_287.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_287.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_287.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_287.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_287.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_287, CType(287, Short))
		Me._Cell_287.Location = New System.Drawing.Point(480, 288)
		Me._Cell_287.MaxLength = 0
		Me._Cell_287.Name = "_Cell_287"
		Me._Cell_287.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_287.Size = New System.Drawing.Size(25, 13)
		Me._Cell_287.TabIndex = 346
		Me._Cell_287.Text = "00"
		'
		'_Cell_286
		'
		Me._Cell_286.AcceptsReturn = True
		Me._Cell_286.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_286.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_286.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_286.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_286.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_286, CType(286, Short))
		Me._Cell_286.Location = New System.Drawing.Point(456, 288)
		Me._Cell_286.MaxLength = 0
		Me._Cell_286.Name = "_Cell_286"
		Me._Cell_286.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_286.Size = New System.Drawing.Size(25, 13)
		Me._Cell_286.TabIndex = 345
		Me._Cell_286.Text = "00"
		'
		'_Cell_285
		'
		Me._Cell_285.AcceptsReturn = True
		Me._Cell_285.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_285.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_285.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_285.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_285.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_285, CType(285, Short))
		Me._Cell_285.Location = New System.Drawing.Point(432, 288)
		Me._Cell_285.MaxLength = 0
		Me._Cell_285.Name = "_Cell_285"
		Me._Cell_285.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_285.Size = New System.Drawing.Size(25, 13)
		Me._Cell_285.TabIndex = 344
		Me._Cell_285.Text = "00"
		'
		'_Cell_284
		'
		Me._Cell_284.AcceptsReturn = True
		Me._Cell_284.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_284.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_284.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_284.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_284.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_284, CType(284, Short))
		Me._Cell_284.Location = New System.Drawing.Point(408, 288)
		Me._Cell_284.MaxLength = 0
		Me._Cell_284.Name = "_Cell_284"
		Me._Cell_284.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_284.Size = New System.Drawing.Size(25, 13)
		Me._Cell_284.TabIndex = 343
		Me._Cell_284.Text = "00"
		'
		'_Cell_283
		'
		Me._Cell_283.AcceptsReturn = True
		Me._Cell_283.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_283.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_283.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_283.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_283.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_283, CType(283, Short))
		Me._Cell_283.Location = New System.Drawing.Point(376, 288)
		Me._Cell_283.MaxLength = 0
		Me._Cell_283.Name = "_Cell_283"
		Me._Cell_283.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_283.Size = New System.Drawing.Size(25, 13)
		Me._Cell_283.TabIndex = 342
		Me._Cell_283.Text = "00"
		'
		'_Cell_282
		'
		Me._Cell_282.AcceptsReturn = True
		Me._Cell_282.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_282.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_282.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_282.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_282.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_282, CType(282, Short))
		Me._Cell_282.Location = New System.Drawing.Point(352, 288)
		Me._Cell_282.MaxLength = 0
		Me._Cell_282.Name = "_Cell_282"
		Me._Cell_282.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_282.Size = New System.Drawing.Size(25, 13)
		Me._Cell_282.TabIndex = 341
		Me._Cell_282.Text = "00"
		'
		'_Cell_281
		'
		Me._Cell_281.AcceptsReturn = True
		Me._Cell_281.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_281.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_281.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_281.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_281.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_281, CType(281, Short))
		Me._Cell_281.Location = New System.Drawing.Point(328, 288)
		Me._Cell_281.MaxLength = 0
		Me._Cell_281.Name = "_Cell_281"
		Me._Cell_281.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_281.Size = New System.Drawing.Size(25, 13)
		Me._Cell_281.TabIndex = 340
		Me._Cell_281.Text = "00"
		'
		'_Cell_280
		'
		Me._Cell_280.AcceptsReturn = True
		Me._Cell_280.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_280.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_280.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_280.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_280.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_280, CType(280, Short))
		Me._Cell_280.Location = New System.Drawing.Point(304, 288)
		Me._Cell_280.MaxLength = 0
		Me._Cell_280.Name = "_Cell_280"
		Me._Cell_280.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_280.Size = New System.Drawing.Size(25, 13)
		Me._Cell_280.TabIndex = 339
		Me._Cell_280.Text = "00"
		'
		'_Cell_279
		'
		Me._Cell_279.AcceptsReturn = True
		Me._Cell_279.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_279.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_279.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_279.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_279.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_279, CType(279, Short))
		Me._Cell_279.Location = New System.Drawing.Point(272, 288)
		Me._Cell_279.MaxLength = 0
		Me._Cell_279.Name = "_Cell_279"
		Me._Cell_279.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_279.Size = New System.Drawing.Size(25, 13)
		Me._Cell_279.TabIndex = 338
		Me._Cell_279.Text = "00"
		'
		'_Cell_278
		'
		Me._Cell_278.AcceptsReturn = True
		Me._Cell_278.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_278.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_278.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_278.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_278.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_278, CType(278, Short))
		Me._Cell_278.Location = New System.Drawing.Point(248, 288)
		Me._Cell_278.MaxLength = 0
		Me._Cell_278.Name = "_Cell_278"
		Me._Cell_278.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_278.Size = New System.Drawing.Size(25, 13)
		Me._Cell_278.TabIndex = 337
		Me._Cell_278.Text = "00"
		'
		'_Cell_277
		'
		Me._Cell_277.AcceptsReturn = True
		Me._Cell_277.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_277.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_277.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_277.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_277.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_277, CType(277, Short))
		Me._Cell_277.Location = New System.Drawing.Point(224, 288)
		Me._Cell_277.MaxLength = 0
		Me._Cell_277.Name = "_Cell_277"
		Me._Cell_277.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_277.Size = New System.Drawing.Size(25, 13)
		Me._Cell_277.TabIndex = 336
		Me._Cell_277.Text = "00"
		'
		'_Cell_276
		'
		Me._Cell_276.AcceptsReturn = True
		Me._Cell_276.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_276.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_276.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_276.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_276.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_276, CType(276, Short))
	End Sub
#End Region 
End Class
