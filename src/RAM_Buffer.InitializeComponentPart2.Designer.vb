Option Strict Off
Option Explicit On
Partial Class RAM_Buffer
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.BufferWindow.Controls.Add(_Cell_411)
		Me.BufferWindow.Controls.Add(_Cell_410)
		Me.BufferWindow.Controls.Add(_Cell_409)
		Me.BufferWindow.Controls.Add(_Cell_408)
		Me.BufferWindow.Controls.Add(_Cell_407)
		Me.BufferWindow.Controls.Add(_Cell_406)
		Me.BufferWindow.Controls.Add(_Cell_405)
		Me.BufferWindow.Controls.Add(_Cell_404)
		Me.BufferWindow.Controls.Add(_Cell_403)
		Me.BufferWindow.Controls.Add(_Cell_402)
		Me.BufferWindow.Controls.Add(_Cell_401)
		Me.BufferWindow.Controls.Add(_Cell_400)
		Me.BufferWindow.Controls.Add(_HexText_24)
		Me.BufferWindow.Controls.Add(_Address_24)
		Me.BufferWindow.Controls.Add(_Cell_399)
		Me.BufferWindow.Controls.Add(_Cell_398)
		Me.BufferWindow.Controls.Add(_Cell_397)
		Me.BufferWindow.Controls.Add(_Cell_396)
		Me.BufferWindow.Controls.Add(_Cell_395)
		Me.BufferWindow.Controls.Add(_Cell_394)
		Me.BufferWindow.Controls.Add(_Cell_393)
		Me.BufferWindow.Controls.Add(_Cell_392)
		Me.BufferWindow.Controls.Add(_Cell_391)
		Me.BufferWindow.Controls.Add(_Cell_390)
		Me.BufferWindow.Controls.Add(_Cell_389)
		Me.BufferWindow.Controls.Add(_Cell_388)
		Me.BufferWindow.Controls.Add(_Cell_387)
		Me.BufferWindow.Controls.Add(_Cell_386)
		Me.BufferWindow.Controls.Add(_Cell_385)
		Me.BufferWindow.Controls.Add(_Cell_384)
		Me.BufferWindow.Controls.Add(_HexText_23)
		Me.BufferWindow.Controls.Add(_Address_23)
		Me.BufferWindow.Controls.Add(_Cell_383)
		Me.BufferWindow.Controls.Add(_Cell_382)
		Me.BufferWindow.Controls.Add(_Cell_381)
		Me.BufferWindow.Controls.Add(_Cell_380)
		Me.BufferWindow.Controls.Add(_Cell_379)
		Me.BufferWindow.Controls.Add(_Cell_378)
		Me.BufferWindow.Controls.Add(_Cell_377)
		Me.BufferWindow.Controls.Add(_Cell_376)
		Me.BufferWindow.Controls.Add(_Cell_375)
		Me.BufferWindow.Controls.Add(_Cell_374)
		Me.BufferWindow.Controls.Add(_Cell_373)
		Me.BufferWindow.Controls.Add(_Cell_372)
		Me.BufferWindow.Controls.Add(_Cell_371)
		Me.BufferWindow.Controls.Add(_Cell_370)
		Me.BufferWindow.Controls.Add(_Cell_369)
		Me.BufferWindow.Controls.Add(_Cell_368)
		Me.BufferWindow.Controls.Add(_HexText_22)
		Me.BufferWindow.Controls.Add(_Address_22)
		Me.BufferWindow.Controls.Add(_Cell_367)
		Me.BufferWindow.Controls.Add(_Cell_366)
		Me.BufferWindow.Controls.Add(_Cell_365)
		Me.BufferWindow.Controls.Add(_Cell_364)
		Me.BufferWindow.Controls.Add(_Cell_363)
		Me.BufferWindow.Controls.Add(_Cell_362)
		Me.BufferWindow.Controls.Add(_Cell_361)
		Me.BufferWindow.Controls.Add(_Cell_360)
		Me.BufferWindow.Controls.Add(_Cell_359)
		Me.BufferWindow.Controls.Add(_Cell_358)
		Me.BufferWindow.Controls.Add(_Cell_357)
		Me.BufferWindow.Controls.Add(_Cell_356)
		Me.BufferWindow.Controls.Add(_Cell_355)
		Me.BufferWindow.Controls.Add(_Cell_354)
		Me.BufferWindow.Controls.Add(_Cell_353)
		Me.BufferWindow.Controls.Add(_Cell_352)
		Me.BufferWindow.Controls.Add(_HexText_21)
		Me.BufferWindow.Controls.Add(_Address_21)
		Me.BufferWindow.Controls.Add(_Cell_351)
		Me.BufferWindow.Controls.Add(_Cell_350)
		Me.BufferWindow.Controls.Add(_Cell_349)
		Me.BufferWindow.Controls.Add(_Cell_348)
		Me.BufferWindow.Controls.Add(_Cell_347)
		Me.BufferWindow.Controls.Add(_Cell_346)
		Me.BufferWindow.Controls.Add(_Cell_345)
		Me.BufferWindow.Controls.Add(_Cell_344)
		Me.BufferWindow.Controls.Add(_Cell_343)
		Me.BufferWindow.Controls.Add(_Cell_342)
		Me.BufferWindow.Controls.Add(_Cell_341)
		Me.BufferWindow.Controls.Add(_Cell_340)
		Me.BufferWindow.Controls.Add(_Cell_339)
		Me.BufferWindow.Controls.Add(_Cell_338)
		Me.BufferWindow.Controls.Add(_Cell_337)
		Me.BufferWindow.Controls.Add(_Cell_336)
		Me.BufferWindow.Controls.Add(_HexText_20)
		Me.BufferWindow.Controls.Add(_Address_20)
		Me.BufferWindow.Controls.Add(_Cell_335)
		Me.BufferWindow.Controls.Add(_Cell_334)
		Me.BufferWindow.Controls.Add(_Cell_333)
		Me.BufferWindow.Controls.Add(_Cell_332)
		Me.BufferWindow.Controls.Add(_Cell_331)
		Me.BufferWindow.Controls.Add(_Cell_330)
		Me.BufferWindow.Controls.Add(_Cell_329)
		Me.BufferWindow.Controls.Add(_Cell_328)
		Me.BufferWindow.Controls.Add(_Cell_327)
		Me.BufferWindow.Controls.Add(_Cell_326)
		Me.BufferWindow.Controls.Add(_Cell_325)
		Me.BufferWindow.Controls.Add(_Cell_324)
		Me.BufferWindow.Controls.Add(_Cell_323)
		Me.BufferWindow.Controls.Add(_Cell_322)
		Me.BufferWindow.Controls.Add(_Cell_321)
		Me.BufferWindow.Controls.Add(_Cell_320)
		Me.BufferWindow.Controls.Add(_HexText_19)
		Me.BufferWindow.Controls.Add(_Address_19)
		Me.BufferWindow.Controls.Add(_Cell_319)
		Me.BufferWindow.Controls.Add(_Cell_318)
		Me.BufferWindow.Controls.Add(_Cell_317)
		Me.BufferWindow.Controls.Add(_Cell_316)
		Me.BufferWindow.Controls.Add(_Cell_315)
		Me.BufferWindow.Controls.Add(_Cell_314)
		Me.BufferWindow.Controls.Add(_Cell_313)
		Me.BufferWindow.Controls.Add(_Cell_312)
		Me.BufferWindow.Controls.Add(_Cell_311)
		Me.BufferWindow.Controls.Add(_Cell_310)
		Me.BufferWindow.Controls.Add(_Cell_309)
		Me.BufferWindow.Controls.Add(_Cell_308)
		Me.BufferWindow.Controls.Add(_Cell_307)
		Me.BufferWindow.Controls.Add(_Cell_306)
		Me.BufferWindow.Controls.Add(_Cell_305)
		Me.BufferWindow.Controls.Add(_Cell_304)
		Me.BufferWindow.Controls.Add(_HexText_18)
		Me.BufferWindow.Controls.Add(_Address_18)
		Me.BufferWindow.Controls.Add(_Cell_303)
		Me.BufferWindow.Controls.Add(_Cell_302)
		Me.BufferWindow.Controls.Add(_Cell_301)
		Me.BufferWindow.Controls.Add(_Cell_300)
		Me.BufferWindow.Controls.Add(_Cell_299)
		Me.BufferWindow.Controls.Add(_Cell_298)
		Me.BufferWindow.Controls.Add(_Cell_297)
		Me.BufferWindow.Controls.Add(_Cell_296)
		Me.BufferWindow.Controls.Add(_Cell_295)
		Me.BufferWindow.Controls.Add(_Cell_294)
		Me.BufferWindow.Controls.Add(_Cell_293)
		Me.BufferWindow.Controls.Add(_Cell_292)
		Me.BufferWindow.Controls.Add(_Cell_291)
		Me.BufferWindow.Controls.Add(_Cell_290)
		Me.BufferWindow.Controls.Add(_Cell_289)
		Me.BufferWindow.Controls.Add(_Cell_288)
		Me.BufferWindow.Controls.Add(_HexText_17)
		Me.BufferWindow.Controls.Add(_Address_17)
		Me.BufferWindow.Controls.Add(_Cell_287)
		Me.BufferWindow.Controls.Add(_Cell_286)
		Me.BufferWindow.Controls.Add(_Cell_285)
		Me.BufferWindow.Controls.Add(_Cell_284)
		Me.BufferWindow.Controls.Add(_Cell_283)
		Me.BufferWindow.Controls.Add(_Cell_282)
		Me.BufferWindow.Controls.Add(_Cell_281)
		Me.BufferWindow.Controls.Add(_Cell_280)
		Me.BufferWindow.Controls.Add(_Cell_279)
		Me.BufferWindow.Controls.Add(_Cell_278)
		Me.BufferWindow.Controls.Add(_Cell_277)
		Me.BufferWindow.Controls.Add(_Cell_276)
		Me.BufferWindow.Controls.Add(_Cell_275)
		Me.BufferWindow.Controls.Add(_Cell_274)
		Me.BufferWindow.Controls.Add(_Cell_273)
		Me.BufferWindow.Controls.Add(_Cell_272)
		Me.BufferWindow.Controls.Add(_HexText_16)
		Me.BufferWindow.Controls.Add(_Address_16)
		Me.BufferWindow.Controls.Add(_Cell_271)
		Me.BufferWindow.Controls.Add(_Cell_270)
		Me.BufferWindow.Controls.Add(_Cell_269)
		Me.BufferWindow.Controls.Add(_Cell_268)
		Me.BufferWindow.Controls.Add(_Cell_267)
		Me.BufferWindow.Controls.Add(_Cell_266)
		Me.BufferWindow.Controls.Add(_Cell_265)
		Me.BufferWindow.Controls.Add(_Cell_264)
		Me.BufferWindow.Controls.Add(_Cell_263)
		Me.BufferWindow.Controls.Add(_Cell_262)
		Me.BufferWindow.Controls.Add(_Cell_261)
		Me.BufferWindow.Controls.Add(_Cell_260)
		Me.BufferWindow.Controls.Add(_Cell_259)
		Me.BufferWindow.Controls.Add(_Cell_258)
		Me.BufferWindow.Controls.Add(_Cell_257)
		Me.BufferWindow.Controls.Add(_Cell_256)
		Me.BufferWindow.Controls.Add(_HexText_15)
		Me.BufferWindow.Controls.Add(_Address_15)
		Me.BufferWindow.Controls.Add(_Cell_255)
		Me.BufferWindow.Controls.Add(_Cell_254)
		Me.BufferWindow.Controls.Add(_Cell_253)
		Me.BufferWindow.Controls.Add(_Cell_252)
		Me.BufferWindow.Controls.Add(_Cell_251)
		Me.BufferWindow.Controls.Add(_Cell_250)
		Me.BufferWindow.Controls.Add(_Cell_249)
		Me.BufferWindow.Controls.Add(_Cell_248)
		Me.BufferWindow.Controls.Add(_Cell_247)
		Me.BufferWindow.Controls.Add(_Cell_246)
		Me.BufferWindow.Controls.Add(_Cell_245)
		Me.BufferWindow.Controls.Add(_Cell_244)
		Me.BufferWindow.Controls.Add(_Cell_243)
		Me.BufferWindow.Controls.Add(_Cell_242)
		Me.BufferWindow.Controls.Add(_Cell_241)
		Me.BufferWindow.Controls.Add(_Cell_240)
		Me.BufferWindow.Controls.Add(_HexText_14)
		Me.BufferWindow.Controls.Add(_Address_14)
		Me.BufferWindow.Controls.Add(_Cell_239)
		Me.BufferWindow.Controls.Add(_Cell_238)
		Me.BufferWindow.Controls.Add(_Cell_237)
		Me.BufferWindow.Controls.Add(_Cell_236)
		Me.BufferWindow.Controls.Add(_Cell_235)
		Me.BufferWindow.Controls.Add(_Cell_234)
		Me.BufferWindow.Controls.Add(_Cell_233)
		Me.BufferWindow.Controls.Add(_Cell_232)
		Me.BufferWindow.Controls.Add(_Cell_231)
		Me.BufferWindow.Controls.Add(_Cell_230)
		Me.BufferWindow.Controls.Add(_Cell_229)
		Me.BufferWindow.Controls.Add(_Cell_228)
		Me.BufferWindow.Controls.Add(_Cell_227)
		Me.BufferWindow.Controls.Add(_Cell_226)
		Me.BufferWindow.Controls.Add(_Cell_225)
		Me.BufferWindow.Controls.Add(_Cell_224)
		Me.BufferWindow.Controls.Add(_HexText_13)
		Me.BufferWindow.Controls.Add(_Address_13)
		Me.BufferWindow.Controls.Add(_Cell_223)
		Me.BufferWindow.Controls.Add(_Cell_222)
		Me.BufferWindow.Controls.Add(_Cell_221)
		Me.BufferWindow.Controls.Add(_Cell_220)
		Me.BufferWindow.Controls.Add(_Cell_219)
		Me.BufferWindow.Controls.Add(_Cell_218)
		Me.BufferWindow.Controls.Add(_Cell_217)
		Me.BufferWindow.Controls.Add(_Cell_216)
		Me.BufferWindow.Controls.Add(_Cell_215)
		Me.BufferWindow.Controls.Add(_Cell_214)
		Me.BufferWindow.Controls.Add(_Cell_213)
		Me.BufferWindow.Controls.Add(_Cell_212)
		Me.BufferWindow.Controls.Add(_Cell_211)
		Me.BufferWindow.Controls.Add(_Cell_210)
		Me.BufferWindow.Controls.Add(_Cell_209)
		Me.BufferWindow.Controls.Add(_Cell_208)
		Me.BufferWindow.Controls.Add(_HexText_12)
		Me.BufferWindow.Controls.Add(_Address_12)
		Me.BufferWindow.Controls.Add(_Cell_207)
		Me.BufferWindow.Controls.Add(_Cell_206)
		Me.BufferWindow.Controls.Add(_Cell_205)
		Me.BufferWindow.Controls.Add(_Cell_204)
		Me.BufferWindow.Controls.Add(_Cell_203)
		Me.BufferWindow.Controls.Add(_Cell_202)
		Me.BufferWindow.Controls.Add(_Cell_201)
		Me.BufferWindow.Controls.Add(_Cell_200)
		Me.BufferWindow.Controls.Add(_Cell_199)
		Me.BufferWindow.Controls.Add(_Cell_198)
		Me.BufferWindow.Controls.Add(_Cell_197)
		Me.BufferWindow.Controls.Add(_Cell_196)
		Me.BufferWindow.Controls.Add(_Cell_195)
		Me.BufferWindow.Controls.Add(_Cell_194)
		Me.BufferWindow.Controls.Add(_Cell_193)
		Me.BufferWindow.Controls.Add(_Cell_192)
		Me.BufferWindow.Controls.Add(_HexText_11)
		Me.BufferWindow.Controls.Add(_Address_11)
		Me.BufferWindow.Controls.Add(_Cell_191)
		Me.BufferWindow.Controls.Add(_Cell_190)
		Me.BufferWindow.Controls.Add(_Cell_189)
		Me.BufferWindow.Controls.Add(_Cell_188)
		Me.BufferWindow.Controls.Add(_Cell_187)
		Me.BufferWindow.Controls.Add(_Cell_186)
		Me.BufferWindow.Controls.Add(_Cell_185)
		Me.BufferWindow.Controls.Add(_Cell_184)
		Me.BufferWindow.Controls.Add(_Cell_183)
		Me.BufferWindow.Controls.Add(_Cell_182)
		Me.BufferWindow.Controls.Add(_Cell_181)
		Me.BufferWindow.Controls.Add(_Cell_180)
		Me.BufferWindow.Controls.Add(_Cell_179)
		Me.BufferWindow.Controls.Add(_Cell_178)
		Me.BufferWindow.Controls.Add(_Cell_177)
		Me.BufferWindow.Controls.Add(_Cell_176)
		Me.BufferWindow.Controls.Add(_HexText_10)
		Me.BufferWindow.Controls.Add(_Address_10)
		Me.BufferWindow.Controls.Add(_Cell_175)
		Me.BufferWindow.Controls.Add(_Cell_174)
		Me.BufferWindow.Controls.Add(_Cell_173)
		Me.BufferWindow.Controls.Add(_Cell_172)
		Me.BufferWindow.Controls.Add(_Cell_171)
		Me.BufferWindow.Controls.Add(_Cell_170)
		Me.BufferWindow.Controls.Add(_Cell_169)
		Me.BufferWindow.Controls.Add(_Cell_168)
		Me.BufferWindow.Controls.Add(_Cell_167)
		Me.BufferWindow.Controls.Add(_Cell_166)
		Me.BufferWindow.Controls.Add(_Cell_165)
		Me.BufferWindow.Controls.Add(_Cell_164)
		Me.BufferWindow.Controls.Add(_Cell_163)
		Me.BufferWindow.Controls.Add(_Cell_162)
		Me.BufferWindow.Controls.Add(_Cell_161)
		Me.BufferWindow.Controls.Add(_Cell_160)
		Me.BufferWindow.Controls.Add(_HexText_9)
		Me.BufferWindow.Controls.Add(_Address_9)
		Me.BufferWindow.Controls.Add(_Cell_159)
		Me.BufferWindow.Controls.Add(_Cell_158)
		Me.BufferWindow.Controls.Add(_Cell_157)
		Me.BufferWindow.Controls.Add(_Cell_156)
		Me.BufferWindow.Controls.Add(_Cell_155)
		Me.BufferWindow.Controls.Add(_Cell_154)
		Me.BufferWindow.Controls.Add(_Cell_153)
		Me.BufferWindow.Controls.Add(_Cell_152)
		Me.BufferWindow.Controls.Add(_Cell_151)
		Me.BufferWindow.Controls.Add(_Cell_150)
		Me.BufferWindow.Controls.Add(_Cell_149)
		Me.BufferWindow.Controls.Add(_Cell_148)
		Me.BufferWindow.Controls.Add(_Cell_147)
		Me.BufferWindow.Controls.Add(_Cell_146)
		Me.BufferWindow.Controls.Add(_Cell_145)
		Me.BufferWindow.Controls.Add(_Cell_144)
		Me.BufferWindow.Controls.Add(_HexText_8)
		Me.BufferWindow.Controls.Add(_Address_8)
		Me.BufferWindow.Controls.Add(_Cell_143)
		Me.BufferWindow.Controls.Add(_Cell_142)
		Me.BufferWindow.Controls.Add(_Cell_141)
		Me.BufferWindow.Controls.Add(_Cell_140)
		Me.BufferWindow.Controls.Add(_Cell_139)
		Me.BufferWindow.Controls.Add(_Cell_138)
		Me.BufferWindow.Controls.Add(_Cell_137)
		Me.BufferWindow.Controls.Add(_Cell_136)
		Me.BufferWindow.Controls.Add(_Cell_135)
		Me.BufferWindow.Controls.Add(_Cell_134)
		Me.BufferWindow.Controls.Add(_Cell_133)
		Me.BufferWindow.Controls.Add(_Cell_132)
		Me.BufferWindow.Controls.Add(_Cell_131)
		Me.BufferWindow.Controls.Add(_Cell_130)
		Me.BufferWindow.Controls.Add(_Cell_129)
		Me.BufferWindow.Controls.Add(_Cell_128)
		Me.BufferWindow.Controls.Add(_HexText_7)
		Me.BufferWindow.Controls.Add(_Address_7)
		Me.BufferWindow.Controls.Add(_Cell_127)
		Me.BufferWindow.Controls.Add(_Cell_126)
		Me.BufferWindow.Controls.Add(_Cell_125)
		Me.BufferWindow.Controls.Add(_Cell_124)
		Me.BufferWindow.Controls.Add(_Cell_123)
		Me.BufferWindow.Controls.Add(_Cell_122)
		Me.BufferWindow.Controls.Add(_Cell_121)
		Me.BufferWindow.Controls.Add(_Cell_120)
		Me.BufferWindow.Controls.Add(_Cell_119)
		Me.BufferWindow.Controls.Add(_Cell_118)
		Me.BufferWindow.Controls.Add(_Cell_117)
		Me.BufferWindow.Controls.Add(_Cell_116)
		Me.BufferWindow.Controls.Add(_Cell_115)
		Me.BufferWindow.Controls.Add(_Cell_114)
		Me.BufferWindow.Controls.Add(_Cell_113)
		Me.BufferWindow.Controls.Add(_Cell_112)
		Me.BufferWindow.Controls.Add(_HexText_6)
		Me.BufferWindow.Controls.Add(_Address_6)
		Me.BufferWindow.Controls.Add(_Cell_111)
		Me.BufferWindow.Controls.Add(_Cell_110)
		Me.BufferWindow.Controls.Add(_Cell_109)
		Me.BufferWindow.Controls.Add(_Cell_108)
		Me.BufferWindow.Controls.Add(_Cell_107)
		Me.BufferWindow.Controls.Add(_Cell_106)
		Me.BufferWindow.Controls.Add(_Cell_105)
		Me.BufferWindow.Controls.Add(_Cell_104)
		Me.BufferWindow.Controls.Add(_Cell_103)
		Me.BufferWindow.Controls.Add(_Cell_102)
		Me.BufferWindow.Controls.Add(_Cell_101)
		Me.BufferWindow.Controls.Add(_Cell_100)
		Me.BufferWindow.Controls.Add(_Cell_99)
		Me.BufferWindow.Controls.Add(_Cell_98)
		Me.BufferWindow.Controls.Add(_Cell_97)
		Me.BufferWindow.Controls.Add(_Cell_96)
		Me.BufferWindow.Controls.Add(_HexText_5)
		Me.BufferWindow.Controls.Add(_Address_5)
		Me.BufferWindow.Controls.Add(_Cell_95)
		Me.BufferWindow.Controls.Add(_Cell_94)
		Me.BufferWindow.Controls.Add(_Cell_93)
		Me.BufferWindow.Controls.Add(_Cell_92)
		Me.BufferWindow.Controls.Add(_Cell_91)
		Me.BufferWindow.Controls.Add(_Cell_90)
		Me.BufferWindow.Controls.Add(_Cell_89)
		Me.BufferWindow.Controls.Add(_Cell_88)
		Me.BufferWindow.Controls.Add(_Cell_87)
		Me.BufferWindow.Controls.Add(_Cell_86)
		Me.BufferWindow.Controls.Add(_Cell_85)
		Me.BufferWindow.Controls.Add(_Cell_84)
		Me.BufferWindow.Controls.Add(_Cell_83)
		Me.BufferWindow.Controls.Add(_Cell_82)
		Me.BufferWindow.Controls.Add(_Cell_81)
		Me.BufferWindow.Controls.Add(_Cell_80)
		Me.BufferWindow.Controls.Add(_HexText_4)
		Me.BufferWindow.Controls.Add(_Address_4)
		Me.BufferWindow.Controls.Add(_Cell_79)
		Me.BufferWindow.Controls.Add(_Cell_78)
		Me.BufferWindow.Controls.Add(_Cell_77)
		Me.BufferWindow.Controls.Add(_Cell_76)
		Me.BufferWindow.Controls.Add(_Cell_75)
		Me.BufferWindow.Controls.Add(_Cell_74)
		Me.BufferWindow.Controls.Add(_Cell_73)
		Me.BufferWindow.Controls.Add(_Cell_72)
		Me.BufferWindow.Controls.Add(_Cell_71)
		Me.BufferWindow.Controls.Add(_Cell_70)
		Me.BufferWindow.Controls.Add(_Cell_69)
		Me.BufferWindow.Controls.Add(_Cell_68)
		Me.BufferWindow.Controls.Add(_Cell_67)
		Me.BufferWindow.Controls.Add(_Cell_66)
		Me.BufferWindow.Controls.Add(_Cell_65)
		Me.BufferWindow.Controls.Add(_Cell_64)
		Me.BufferWindow.Controls.Add(_HexText_3)
		Me.BufferWindow.Controls.Add(_Address_3)
		Me.BufferWindow.Controls.Add(_Cell_63)
		Me.BufferWindow.Controls.Add(_Cell_62)
		Me.BufferWindow.Controls.Add(_Cell_61)
		Me.BufferWindow.Controls.Add(_Cell_60)
		Me.BufferWindow.Controls.Add(_Cell_59)
		Me.BufferWindow.Controls.Add(_Cell_58)
		Me.BufferWindow.Controls.Add(_Cell_57)
		Me.BufferWindow.Controls.Add(_Cell_56)
		Me.BufferWindow.Controls.Add(_Cell_55)
		Me.BufferWindow.Controls.Add(_Cell_54)
		Me.BufferWindow.Controls.Add(_Cell_53)
		Me.BufferWindow.Controls.Add(_Cell_52)
		Me.BufferWindow.Controls.Add(_Cell_51)
		Me.BufferWindow.Controls.Add(_Cell_50)
		Me.BufferWindow.Controls.Add(_Cell_49)
		Me.BufferWindow.Controls.Add(_Cell_48)
		Me.BufferWindow.Controls.Add(_HexText_2)
		Me.BufferWindow.Controls.Add(_Address_2)
		Me.BufferWindow.Controls.Add(_Cell_47)
		Me.BufferWindow.Controls.Add(_Cell_46)
		Me.BufferWindow.Controls.Add(_Cell_45)
		Me.BufferWindow.Controls.Add(_Cell_44)
		Me.BufferWindow.Controls.Add(_Cell_43)
		Me.BufferWindow.Controls.Add(_Cell_42)
		Me.BufferWindow.Controls.Add(_Cell_41)
		Me.BufferWindow.Controls.Add(_Cell_40)
		Me.BufferWindow.Controls.Add(_Cell_39)
		Me.BufferWindow.Controls.Add(_Cell_38)
		Me.BufferWindow.Controls.Add(_Cell_37)
		Me.BufferWindow.Controls.Add(_Cell_36)
		Me.BufferWindow.Controls.Add(_Cell_35)
		Me.BufferWindow.Controls.Add(_Cell_34)
		Me.BufferWindow.Controls.Add(_Cell_33)
		Me.BufferWindow.Controls.Add(_Cell_32)
		Me.BufferWindow.Controls.Add(_HexText_1)
		Me.BufferWindow.Controls.Add(_Address_1)
		Me.BufferWindow.Controls.Add(_Cell_31)
		Me.BufferWindow.Controls.Add(_Cell_30)
		Me.BufferWindow.Controls.Add(_Cell_29)
		Me.BufferWindow.Controls.Add(_Cell_28)
		Me.BufferWindow.Controls.Add(_Cell_27)
		Me.BufferWindow.Controls.Add(_Cell_26)
		Me.BufferWindow.Controls.Add(_Cell_25)
		Me.BufferWindow.Controls.Add(_Cell_24)
		Me.BufferWindow.Controls.Add(_Cell_23)
		Me.BufferWindow.Controls.Add(_Cell_22)
		Me.BufferWindow.Controls.Add(_Cell_21)
		Me.BufferWindow.Controls.Add(_Cell_20)
		Me.BufferWindow.Controls.Add(_Cell_19)
		Me.BufferWindow.Controls.Add(_Cell_18)
		Me.BufferWindow.Controls.Add(_Cell_17)
		Me.BufferWindow.Controls.Add(_Cell_16)
		Me.BufferWindow.Controls.Add(_HexText_0)
		Me.BufferWindow.Controls.Add(_Address_0)
		Me.BufferWindow.Controls.Add(_Cell_15)
		Me.BufferWindow.Controls.Add(_Cell_14)
		Me.BufferWindow.Controls.Add(_Cell_13)
		Me.BufferWindow.Controls.Add(_Cell_12)
		Me.BufferWindow.Controls.Add(_Cell_11)
		Me.BufferWindow.Controls.Add(_Cell_10)
		Me.BufferWindow.Controls.Add(_Cell_9)
		Me.BufferWindow.Controls.Add(_Cell_8)
		Me.BufferWindow.Controls.Add(_Cell_7)
		Me.BufferWindow.Controls.Add(_Cell_6)
		Me.BufferWindow.Controls.Add(_Cell_5)
		Me.BufferWindow.Controls.Add(_Cell_4)
		Me.BufferWindow.Controls.Add(_Cell_3)
		Me.BufferWindow.Controls.Add(_Cell_2)
		Me.BufferWindow.Controls.Add(_Cell_1)
		Me.BufferWindow.Controls.Add(_Cell_0)
		Me.BufferWindow.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BufferWindow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BufferWindow.Location = New System.Drawing.Point(8, 8)
		Me.BufferWindow.Name = "BufferWindow"
		Me.BufferWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BufferWindow.Size = New System.Drawing.Size(657, 537)
		Me.BufferWindow.TabIndex = 24
		Me.BufferWindow.TabStop = False
		Me._HexText_31.AcceptsReturn = True
		Me._HexText_31.BackColor = System.Drawing.SystemColors.Window
		Me._HexText_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._HexText_31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._HexText_31.Enabled = False
		Me._HexText_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HexText.SetIndex(_HexText_31, CType(31, Short))
		Me._HexText_31.Location = New System.Drawing.Point(520, 512)
		Me._HexText_31.MaxLength = 0
		Me._HexText_31.Name = "_HexText_31"
		Me._HexText_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HexText_31.Size = New System.Drawing.Size(145, 13)
		Me._HexText_31.TabIndex = 600
		Me._HexText_31.Text = "................"
		Me._Address_31.AcceptsReturn = True
		Me._Address_31.BackColor = System.Drawing.SystemColors.Window
		Me._Address_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Address_31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Address_31.Enabled = False
		Me._Address_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Address_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Address.SetIndex(_Address_31, CType(31, Short))
		Me._Address_31.Location = New System.Drawing.Point(8, 512)
		Me._Address_31.MaxLength = 0
		Me._Address_31.Name = "_Address_31"
		Me._Address_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Address_31.Size = New System.Drawing.Size(73, 13)
		Me._Address_31.TabIndex = 599
		Me._Address_31.Text = "&H0000 01F0"
		Me._Cell_511.AcceptsReturn = True
		Me._Cell_511.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_511.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_511.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_511.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_511.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_511, CType(511, Short))
		Me._Cell_511.Location = New System.Drawing.Point(480, 512)
		Me._Cell_511.MaxLength = 0
		Me._Cell_511.Name = "_Cell_511"
		Me._Cell_511.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_511.Size = New System.Drawing.Size(25, 13)
		Me._Cell_511.TabIndex = 598
		Me._Cell_511.Text = "00"
		Me._Cell_510.AcceptsReturn = True
		Me._Cell_510.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_510.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_510.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_510.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_510.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_510, CType(510, Short))
		Me._Cell_510.Location = New System.Drawing.Point(456, 512)
		Me._Cell_510.MaxLength = 0
		Me._Cell_510.Name = "_Cell_510"
		Me._Cell_510.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_510.Size = New System.Drawing.Size(25, 13)
		Me._Cell_510.TabIndex = 597
		Me._Cell_510.Text = "00"
		Me._Cell_509.AcceptsReturn = True
		Me._Cell_509.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_509.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_509.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_509.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_509.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_509, CType(509, Short))
		Me._Cell_509.Location = New System.Drawing.Point(432, 512)
		Me._Cell_509.MaxLength = 0
		Me._Cell_509.Name = "_Cell_509"
		Me._Cell_509.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_509.Size = New System.Drawing.Size(25, 13)
		Me._Cell_509.TabIndex = 596
		Me._Cell_509.Text = "00"
		Me._Cell_508.AcceptsReturn = True
		Me._Cell_508.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_508.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_508.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_508.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_508.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_508, CType(508, Short))
		Me._Cell_508.Location = New System.Drawing.Point(408, 512)
		Me._Cell_508.MaxLength = 0
		Me._Cell_508.Name = "_Cell_508"
		Me._Cell_508.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_508.Size = New System.Drawing.Size(25, 13)
		Me._Cell_508.TabIndex = 595
		Me._Cell_508.Text = "00"
		Me._Cell_507.AcceptsReturn = True
		Me._Cell_507.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_507.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_507.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_507.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_507.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_507, CType(507, Short))
		Me._Cell_507.Location = New System.Drawing.Point(376, 512)
		Me._Cell_507.MaxLength = 0
		Me._Cell_507.Name = "_Cell_507"
		Me._Cell_507.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_507.Size = New System.Drawing.Size(25, 13)
		Me._Cell_507.TabIndex = 594
		Me._Cell_507.Text = "00"
		Me._Cell_506.AcceptsReturn = True
		Me._Cell_506.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_506.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_506.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_506.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_506.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_506, CType(506, Short))
		Me._Cell_506.Location = New System.Drawing.Point(352, 512)
		Me._Cell_506.MaxLength = 0
		Me._Cell_506.Name = "_Cell_506"
		Me._Cell_506.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_506.Size = New System.Drawing.Size(25, 13)
		Me._Cell_506.TabIndex = 593
		Me._Cell_506.Text = "00"
		Me._Cell_505.AcceptsReturn = True
		Me._Cell_505.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_505.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_505.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_505.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_505.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_505, CType(505, Short))
		Me._Cell_505.Location = New System.Drawing.Point(328, 512)
		Me._Cell_505.MaxLength = 0
		Me._Cell_505.Name = "_Cell_505"
		Me._Cell_505.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_505.Size = New System.Drawing.Size(25, 13)
		Me._Cell_505.TabIndex = 592
		Me._Cell_505.Text = "00"
		Me._Cell_504.AcceptsReturn = True
		Me._Cell_504.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_504.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_504.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_504.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_504.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_504, CType(504, Short))
		Me._Cell_504.Location = New System.Drawing.Point(304, 512)
		Me._Cell_504.MaxLength = 0
		Me._Cell_504.Name = "_Cell_504"
		Me._Cell_504.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_504.Size = New System.Drawing.Size(25, 13)
		Me._Cell_504.TabIndex = 591
		Me._Cell_504.Text = "00"
		Me._Cell_503.AcceptsReturn = True
		Me._Cell_503.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_503.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_503.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_503.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_503.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_503, CType(503, Short))
		Me._Cell_503.Location = New System.Drawing.Point(272, 512)
		Me._Cell_503.MaxLength = 0
		Me._Cell_503.Name = "_Cell_503"
		Me._Cell_503.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_503.Size = New System.Drawing.Size(25, 13)
		Me._Cell_503.TabIndex = 590
		Me._Cell_503.Text = "00"
		Me._Cell_502.AcceptsReturn = True
		Me._Cell_502.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_502.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_502.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_502.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_502.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_502, CType(502, Short))
		Me._Cell_502.Location = New System.Drawing.Point(248, 512)
		Me._Cell_502.MaxLength = 0
		Me._Cell_502.Name = "_Cell_502"
		Me._Cell_502.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_502.Size = New System.Drawing.Size(25, 13)
		Me._Cell_502.TabIndex = 589
		Me._Cell_502.Text = "00"
		Me._Cell_501.AcceptsReturn = True
		Me._Cell_501.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_501.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_501.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_501.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_501.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_501, CType(501, Short))
		Me._Cell_501.Location = New System.Drawing.Point(224, 512)
		Me._Cell_501.MaxLength = 0
		Me._Cell_501.Name = "_Cell_501"
		Me._Cell_501.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_501.Size = New System.Drawing.Size(25, 13)
		Me._Cell_501.TabIndex = 588
		Me._Cell_501.Text = "00"
		Me._Cell_500.AcceptsReturn = True
		Me._Cell_500.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_500.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_500.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_500.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_500.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_500, CType(500, Short))
		Me._Cell_500.Location = New System.Drawing.Point(200, 512)
		Me._Cell_500.MaxLength = 0
		Me._Cell_500.Name = "_Cell_500"
		Me._Cell_500.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_500.Size = New System.Drawing.Size(25, 13)
		Me._Cell_500.TabIndex = 587
		Me._Cell_500.Text = "00"
		Me._Cell_499.AcceptsReturn = True
		Me._Cell_499.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_499.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_499.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_499.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_499.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_499, CType(499, Short))
		Me._Cell_499.Location = New System.Drawing.Point(168, 512)
		Me._Cell_499.MaxLength = 0
		Me._Cell_499.Name = "_Cell_499"
		Me._Cell_499.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_499.Size = New System.Drawing.Size(25, 13)
		Me._Cell_499.TabIndex = 586
		Me._Cell_499.Text = "00"
		Me._Cell_498.AcceptsReturn = True
		Me._Cell_498.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_498.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_498.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_498.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_498.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_498, CType(498, Short))
		Me._Cell_498.Location = New System.Drawing.Point(144, 512)
		Me._Cell_498.MaxLength = 0
		Me._Cell_498.Name = "_Cell_498"
		Me._Cell_498.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_498.Size = New System.Drawing.Size(25, 13)
		Me._Cell_498.TabIndex = 585
		Me._Cell_498.Text = "00"
		Me._Cell_497.AcceptsReturn = True
		Me._Cell_497.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_497.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_497.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_497.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_497.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_497, CType(497, Short))
		Me._Cell_497.Location = New System.Drawing.Point(120, 512)
		Me._Cell_497.MaxLength = 0
		Me._Cell_497.Name = "_Cell_497"
		Me._Cell_497.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_497.Size = New System.Drawing.Size(25, 13)
		Me._Cell_497.TabIndex = 584
		Me._Cell_497.Text = "00"
		Me._Cell_496.AcceptsReturn = True
		Me._Cell_496.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_496.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_496.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_496.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_496.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_496, CType(496, Short))
		Me._Cell_496.Location = New System.Drawing.Point(96, 512)
		Me._Cell_496.MaxLength = 0
		Me._Cell_496.Name = "_Cell_496"
		Me._Cell_496.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_496.Size = New System.Drawing.Size(25, 13)
		Me._Cell_496.TabIndex = 583
		Me._Cell_496.Text = "00"
		Me._HexText_30.AcceptsReturn = True
		Me._HexText_30.BackColor = System.Drawing.SystemColors.Window
		Me._HexText_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._HexText_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._HexText_30.Enabled = False
		Me._HexText_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HexText.SetIndex(_HexText_30, CType(30, Short))
		Me._HexText_30.Location = New System.Drawing.Point(520, 496)
		Me._HexText_30.MaxLength = 0
		Me._HexText_30.Name = "_HexText_30"
		Me._HexText_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._HexText_30.Size = New System.Drawing.Size(145, 13)
		Me._HexText_30.TabIndex = 582
		Me._HexText_30.Text = "................"
		Me._Address_30.AcceptsReturn = True
		Me._Address_30.BackColor = System.Drawing.SystemColors.Window
		Me._Address_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Address_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Address_30.Enabled = False
		Me._Address_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Address_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Address.SetIndex(_Address_30, CType(30, Short))
		Me._Address_30.Location = New System.Drawing.Point(8, 496)
		Me._Address_30.MaxLength = 0
		Me._Address_30.Name = "_Address_30"
		Me._Address_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Address_30.Size = New System.Drawing.Size(73, 13)
		Me._Address_30.TabIndex = 581
		Me._Address_30.Text = "&H0000 01E0"
		Me._Cell_495.AcceptsReturn = True
		Me._Cell_495.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_495.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_495.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_495.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_495.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_495, CType(495, Short))
		Me._Cell_495.Location = New System.Drawing.Point(480, 496)
		Me._Cell_495.MaxLength = 0
		Me._Cell_495.Name = "_Cell_495"
		Me._Cell_495.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_495.Size = New System.Drawing.Size(25, 13)
		Me._Cell_495.TabIndex = 580
		Me._Cell_495.Text = "00"
		Me._Cell_494.AcceptsReturn = True
		Me._Cell_494.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_494.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_494.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_494.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_494.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_494, CType(494, Short))
		Me._Cell_494.Location = New System.Drawing.Point(456, 496)
		Me._Cell_494.MaxLength = 0
		Me._Cell_494.Name = "_Cell_494"
		Me._Cell_494.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_494.Size = New System.Drawing.Size(25, 13)
		Me._Cell_494.TabIndex = 579
		Me._Cell_494.Text = "00"
		Me._Cell_493.AcceptsReturn = True
		Me._Cell_493.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_493.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_493.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_493.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_493.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_493, CType(493, Short))
		Me._Cell_493.Location = New System.Drawing.Point(432, 496)
		Me._Cell_493.MaxLength = 0
		Me._Cell_493.Name = "_Cell_493"
		Me._Cell_493.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Cell_493.Size = New System.Drawing.Size(25, 13)
		Me._Cell_493.TabIndex = 578
		Me._Cell_493.Text = "00"
		Me._Cell_492.AcceptsReturn = True
		Me._Cell_492.BackColor = System.Drawing.SystemColors.Window
		Me._Cell_492.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Cell_492.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Cell_492.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Cell_492.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cell.SetIndex(_Cell_492, CType(492, Short))
	End Sub
#End Region
End Class
