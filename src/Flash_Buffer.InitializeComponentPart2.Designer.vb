Option Strict Off
Option Explicit On
Partial Friend Class Flash_Buffer
	Inherits System.Windows.Forms.Form
	
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		
		'Part 2 of InitializeComponent() code. This had to be done because there was a file
		' size limit on the controls placed on a form.  See note at the top of Form 1 code.
		
		BufferWindow.Controls.Add(_Cell_473)
		BufferWindow.Controls.Add(_Cell_472)
		BufferWindow.Controls.Add(_Cell_471)
		BufferWindow.Controls.Add(_Cell_470)
		BufferWindow.Controls.Add(_Cell_469)
		BufferWindow.Controls.Add(_Cell_468)
		BufferWindow.Controls.Add(_Cell_467)
		BufferWindow.Controls.Add(_Cell_466)
		BufferWindow.Controls.Add(_Cell_465)
		BufferWindow.Controls.Add(_Cell_464)
		BufferWindow.Controls.Add(_HexText_28)
		BufferWindow.Controls.Add(_Address_28)
		BufferWindow.Controls.Add(_Cell_463)
		BufferWindow.Controls.Add(_Cell_462)
		BufferWindow.Controls.Add(_Cell_461)
		BufferWindow.Controls.Add(_Cell_460)
		BufferWindow.Controls.Add(_Cell_459)
		BufferWindow.Controls.Add(_Cell_458)
		BufferWindow.Controls.Add(_Cell_457)
		BufferWindow.Controls.Add(_Cell_456)
		BufferWindow.Controls.Add(_Cell_455)
		BufferWindow.Controls.Add(_Cell_454)
		BufferWindow.Controls.Add(_Cell_453)
		BufferWindow.Controls.Add(_Cell_452)
		BufferWindow.Controls.Add(_Cell_451)
		BufferWindow.Controls.Add(_Cell_450)
		BufferWindow.Controls.Add(_Cell_449)
		BufferWindow.Controls.Add(_Cell_448)
		BufferWindow.Controls.Add(_HexText_27)
		BufferWindow.Controls.Add(_Address_27)
		BufferWindow.Controls.Add(_Cell_447)
		BufferWindow.Controls.Add(_Cell_446)
		BufferWindow.Controls.Add(_Cell_445)
		BufferWindow.Controls.Add(_Cell_444)
		BufferWindow.Controls.Add(_Cell_443)
		BufferWindow.Controls.Add(_Cell_442)
		BufferWindow.Controls.Add(_Cell_441)
		BufferWindow.Controls.Add(_Cell_440)
		BufferWindow.Controls.Add(_Cell_439)
		BufferWindow.Controls.Add(_Cell_438)
		BufferWindow.Controls.Add(_Cell_437)
		BufferWindow.Controls.Add(_Cell_436)
		BufferWindow.Controls.Add(_Cell_435)
		BufferWindow.Controls.Add(_Cell_434)
		BufferWindow.Controls.Add(_Cell_433)
		BufferWindow.Controls.Add(_Cell_432)
		BufferWindow.Controls.Add(_HexText_26)
		BufferWindow.Controls.Add(_Address_26)
		BufferWindow.Controls.Add(_Cell_431)
		BufferWindow.Controls.Add(_Cell_430)
		BufferWindow.Controls.Add(_Cell_429)
		BufferWindow.Controls.Add(_Cell_428)
		BufferWindow.Controls.Add(_Cell_427)
		BufferWindow.Controls.Add(_Cell_426)
		BufferWindow.Controls.Add(_Cell_425)
		BufferWindow.Controls.Add(_Cell_424)
		BufferWindow.Controls.Add(_Cell_423)
		BufferWindow.Controls.Add(_Cell_422)
		BufferWindow.Controls.Add(_Cell_421)
		BufferWindow.Controls.Add(_Cell_420)
		BufferWindow.Controls.Add(_Cell_419)
		BufferWindow.Controls.Add(_Cell_418)
		BufferWindow.Controls.Add(_Cell_417)
		BufferWindow.Controls.Add(_Cell_416)
		BufferWindow.Controls.Add(_HexText_25)
		BufferWindow.Controls.Add(_Address_25)
		BufferWindow.Controls.Add(_Cell_415)
		BufferWindow.Controls.Add(_Cell_414)
		BufferWindow.Controls.Add(_Cell_413)
		BufferWindow.Controls.Add(_Cell_412)
		BufferWindow.Controls.Add(_Cell_411)
		BufferWindow.Controls.Add(_Cell_410)
		BufferWindow.Controls.Add(_Cell_409)
		BufferWindow.Controls.Add(_Cell_408)
		BufferWindow.Controls.Add(_Cell_407)
		BufferWindow.Controls.Add(_Cell_406)
		BufferWindow.Controls.Add(_Cell_405)
		BufferWindow.Controls.Add(_Cell_404)
		BufferWindow.Controls.Add(_Cell_403)
		BufferWindow.Controls.Add(_Cell_402)
		BufferWindow.Controls.Add(_Cell_401)
		BufferWindow.Controls.Add(_Cell_400)
		BufferWindow.Controls.Add(_HexText_24)
		BufferWindow.Controls.Add(_Address_24)
		BufferWindow.Controls.Add(_Cell_399)
		BufferWindow.Controls.Add(_Cell_398)
		BufferWindow.Controls.Add(_Cell_397)
		BufferWindow.Controls.Add(_Cell_396)
		BufferWindow.Controls.Add(_Cell_395)
		BufferWindow.Controls.Add(_Cell_394)
		BufferWindow.Controls.Add(_Cell_393)
		BufferWindow.Controls.Add(_Cell_392)
		BufferWindow.Controls.Add(_Cell_391)
		BufferWindow.Controls.Add(_Cell_390)
		BufferWindow.Controls.Add(_Cell_389)
		BufferWindow.Controls.Add(_Cell_388)
		BufferWindow.Controls.Add(_Cell_387)
		BufferWindow.Controls.Add(_Cell_386)
		BufferWindow.Controls.Add(_Cell_385)
		BufferWindow.Controls.Add(_Cell_384)
		BufferWindow.Controls.Add(_HexText_23)
		BufferWindow.Controls.Add(_Address_23)
		BufferWindow.Controls.Add(_Cell_383)
		BufferWindow.Controls.Add(_Cell_382)
		BufferWindow.Controls.Add(_Cell_381)
		BufferWindow.Controls.Add(_Cell_380)
		BufferWindow.Controls.Add(_Cell_379)
		BufferWindow.Controls.Add(_Cell_378)
		BufferWindow.Controls.Add(_Cell_377)
		BufferWindow.Controls.Add(_Cell_376)
		BufferWindow.Controls.Add(_Cell_375)
		BufferWindow.Controls.Add(_Cell_374)
		BufferWindow.Controls.Add(_Cell_373)
		BufferWindow.Controls.Add(_Cell_372)
		BufferWindow.Controls.Add(_Cell_371)
		BufferWindow.Controls.Add(_Cell_370)
		BufferWindow.Controls.Add(_Cell_369)
		BufferWindow.Controls.Add(_Cell_368)
		BufferWindow.Controls.Add(_HexText_22)
		BufferWindow.Controls.Add(_Address_22)
		BufferWindow.Controls.Add(_Cell_367)
		BufferWindow.Controls.Add(_Cell_366)
		BufferWindow.Controls.Add(_Cell_365)
		BufferWindow.Controls.Add(_Cell_364)
		BufferWindow.Controls.Add(_Cell_363)
		BufferWindow.Controls.Add(_Cell_362)
		BufferWindow.Controls.Add(_Cell_361)
		BufferWindow.Controls.Add(_Cell_360)
		BufferWindow.Controls.Add(_Cell_359)
		BufferWindow.Controls.Add(_Cell_358)
		BufferWindow.Controls.Add(_Cell_357)
		BufferWindow.Controls.Add(_Cell_356)
		BufferWindow.Controls.Add(_Cell_355)
		BufferWindow.Controls.Add(_Cell_354)
		BufferWindow.Controls.Add(_Cell_353)
		BufferWindow.Controls.Add(_Cell_352)
		BufferWindow.Controls.Add(_HexText_21)
		BufferWindow.Controls.Add(_Address_21)
		BufferWindow.Controls.Add(_Cell_351)
		BufferWindow.Controls.Add(_Cell_350)
		BufferWindow.Controls.Add(_Cell_349)
		BufferWindow.Controls.Add(_Cell_348)
		BufferWindow.Controls.Add(_Cell_347)
		BufferWindow.Controls.Add(_Cell_346)
		BufferWindow.Controls.Add(_Cell_345)
		BufferWindow.Controls.Add(_Cell_344)
		BufferWindow.Controls.Add(_Cell_343)
		BufferWindow.Controls.Add(_Cell_342)
		BufferWindow.Controls.Add(_Cell_341)
		BufferWindow.Controls.Add(_Cell_340)
		BufferWindow.Controls.Add(_Cell_339)
		BufferWindow.Controls.Add(_Cell_338)
		BufferWindow.Controls.Add(_Cell_337)
		BufferWindow.Controls.Add(_Cell_336)
		BufferWindow.Controls.Add(_HexText_20)
		BufferWindow.Controls.Add(_Address_20)
		BufferWindow.Controls.Add(_Cell_335)
		BufferWindow.Controls.Add(_Cell_334)
		BufferWindow.Controls.Add(_Cell_333)
		BufferWindow.Controls.Add(_Cell_332)
		BufferWindow.Controls.Add(_Cell_331)
		BufferWindow.Controls.Add(_Cell_330)
		BufferWindow.Controls.Add(_Cell_329)
		BufferWindow.Controls.Add(_Cell_328)
		BufferWindow.Controls.Add(_Cell_327)
		BufferWindow.Controls.Add(_Cell_326)
		BufferWindow.Controls.Add(_Cell_325)
		BufferWindow.Controls.Add(_Cell_324)
		BufferWindow.Controls.Add(_Cell_323)
		BufferWindow.Controls.Add(_Cell_322)
		BufferWindow.Controls.Add(_Cell_321)
		BufferWindow.Controls.Add(_Cell_320)
		BufferWindow.Controls.Add(_HexText_19)
		BufferWindow.Controls.Add(_Address_19)
		BufferWindow.Controls.Add(_Cell_319)
		BufferWindow.Controls.Add(_Cell_318)
		BufferWindow.Controls.Add(_Cell_317)
		BufferWindow.Controls.Add(_Cell_316)
		BufferWindow.Controls.Add(_Cell_315)
		BufferWindow.Controls.Add(_Cell_314)
		BufferWindow.Controls.Add(_Cell_313)
		BufferWindow.Controls.Add(_Cell_312)
		BufferWindow.Controls.Add(_Cell_311)
		BufferWindow.Controls.Add(_Cell_310)
		BufferWindow.Controls.Add(_Cell_309)
		BufferWindow.Controls.Add(_Cell_308)
		BufferWindow.Controls.Add(_Cell_307)
		BufferWindow.Controls.Add(_Cell_306)
		BufferWindow.Controls.Add(_Cell_305)
		BufferWindow.Controls.Add(_Cell_304)
		BufferWindow.Controls.Add(_HexText_18)
		BufferWindow.Controls.Add(_Address_18)
		BufferWindow.Controls.Add(_Cell_303)
		BufferWindow.Controls.Add(_Cell_302)
		BufferWindow.Controls.Add(_Cell_301)
		BufferWindow.Controls.Add(_Cell_300)
		BufferWindow.Controls.Add(_Cell_299)
		BufferWindow.Controls.Add(_Cell_298)
		BufferWindow.Controls.Add(_Cell_297)
		BufferWindow.Controls.Add(_Cell_296)
		BufferWindow.Controls.Add(_Cell_295)
		BufferWindow.Controls.Add(_Cell_294)
		BufferWindow.Controls.Add(_Cell_293)
		BufferWindow.Controls.Add(_Cell_292)
		BufferWindow.Controls.Add(_Cell_291)
		BufferWindow.Controls.Add(_Cell_290)
		BufferWindow.Controls.Add(_Cell_289)
		BufferWindow.Controls.Add(_Cell_288)
		BufferWindow.Controls.Add(_HexText_17)
		BufferWindow.Controls.Add(_Address_17)
		BufferWindow.Controls.Add(_Cell_287)
		BufferWindow.Controls.Add(_Cell_286)
		BufferWindow.Controls.Add(_Cell_285)
		BufferWindow.Controls.Add(_Cell_284)
		BufferWindow.Controls.Add(_Cell_283)
		BufferWindow.Controls.Add(_Cell_282)
		BufferWindow.Controls.Add(_Cell_281)
		BufferWindow.Controls.Add(_Cell_280)
		BufferWindow.Controls.Add(_Cell_279)
		BufferWindow.Controls.Add(_Cell_278)
		BufferWindow.Controls.Add(_Cell_277)
		BufferWindow.Controls.Add(_Cell_276)
		BufferWindow.Controls.Add(_Cell_275)
		BufferWindow.Controls.Add(_Cell_274)
		BufferWindow.Controls.Add(_Cell_273)
		BufferWindow.Controls.Add(_Cell_272)
		BufferWindow.Controls.Add(_HexText_16)
		BufferWindow.Controls.Add(_Address_16)
		BufferWindow.Controls.Add(_Cell_271)
		BufferWindow.Controls.Add(_Cell_270)
		BufferWindow.Controls.Add(_Cell_269)
		BufferWindow.Controls.Add(_Cell_268)
		BufferWindow.Controls.Add(_Cell_267)
		BufferWindow.Controls.Add(_Cell_266)
		BufferWindow.Controls.Add(_Cell_265)
		BufferWindow.Controls.Add(_Cell_264)
		BufferWindow.Controls.Add(_Cell_263)
		BufferWindow.Controls.Add(_Cell_262)
		BufferWindow.Controls.Add(_Cell_261)
		BufferWindow.Controls.Add(_Cell_260)
		BufferWindow.Controls.Add(_Cell_259)
		BufferWindow.Controls.Add(_Cell_258)
		BufferWindow.Controls.Add(_Cell_257)
		BufferWindow.Controls.Add(_Cell_256)
		BufferWindow.Controls.Add(_HexText_15)
		BufferWindow.Controls.Add(_Address_15)
		BufferWindow.Controls.Add(_Cell_255)
		BufferWindow.Controls.Add(_Cell_254)
		BufferWindow.Controls.Add(_Cell_253)
		BufferWindow.Controls.Add(_Cell_252)
		BufferWindow.Controls.Add(_Cell_251)
		BufferWindow.Controls.Add(_Cell_250)
		BufferWindow.Controls.Add(_Cell_249)
		BufferWindow.Controls.Add(_Cell_248)
		BufferWindow.Controls.Add(_Cell_247)
		BufferWindow.Controls.Add(_Cell_246)
		BufferWindow.Controls.Add(_Cell_245)
		BufferWindow.Controls.Add(_Cell_244)
		BufferWindow.Controls.Add(_Cell_243)
		BufferWindow.Controls.Add(_Cell_242)
		BufferWindow.Controls.Add(_Cell_241)
		BufferWindow.Controls.Add(_Cell_240)
		BufferWindow.Controls.Add(_HexText_14)
		BufferWindow.Controls.Add(_Address_14)
		BufferWindow.Controls.Add(_Cell_239)
		BufferWindow.Controls.Add(_Cell_238)
		BufferWindow.Controls.Add(_Cell_237)
		BufferWindow.Controls.Add(_Cell_236)
		BufferWindow.Controls.Add(_Cell_235)
		BufferWindow.Controls.Add(_Cell_234)
		BufferWindow.Controls.Add(_Cell_233)
		BufferWindow.Controls.Add(_Cell_232)
		BufferWindow.Controls.Add(_Cell_231)
		BufferWindow.Controls.Add(_Cell_230)
		BufferWindow.Controls.Add(_Cell_229)
		BufferWindow.Controls.Add(_Cell_228)
		BufferWindow.Controls.Add(_Cell_227)
		BufferWindow.Controls.Add(_Cell_226)
		BufferWindow.Controls.Add(_Cell_225)
		BufferWindow.Controls.Add(_Cell_224)
		BufferWindow.Controls.Add(_HexText_13)
		BufferWindow.Controls.Add(_Address_13)
		BufferWindow.Controls.Add(_Cell_223)
		BufferWindow.Controls.Add(_Cell_222)
		BufferWindow.Controls.Add(_Cell_221)
		BufferWindow.Controls.Add(_Cell_220)
		BufferWindow.Controls.Add(_Cell_219)
		BufferWindow.Controls.Add(_Cell_218)
		BufferWindow.Controls.Add(_Cell_217)
		BufferWindow.Controls.Add(_Cell_216)
		BufferWindow.Controls.Add(_Cell_215)
		BufferWindow.Controls.Add(_Cell_214)
		BufferWindow.Controls.Add(_Cell_213)
		BufferWindow.Controls.Add(_Cell_212)
		BufferWindow.Controls.Add(_Cell_211)
		BufferWindow.Controls.Add(_Cell_210)
		BufferWindow.Controls.Add(_Cell_209)
		BufferWindow.Controls.Add(_Cell_208)
		BufferWindow.Controls.Add(_HexText_12)
		BufferWindow.Controls.Add(_Address_12)
		BufferWindow.Controls.Add(_Cell_207)
		BufferWindow.Controls.Add(_Cell_206)
		BufferWindow.Controls.Add(_Cell_205)
		BufferWindow.Controls.Add(_Cell_204)
		BufferWindow.Controls.Add(_Cell_203)
		BufferWindow.Controls.Add(_Cell_202)
		BufferWindow.Controls.Add(_Cell_201)
		BufferWindow.Controls.Add(_Cell_200)
		BufferWindow.Controls.Add(_Cell_199)
		BufferWindow.Controls.Add(_Cell_198)
		BufferWindow.Controls.Add(_Cell_197)
		BufferWindow.Controls.Add(_Cell_196)
		BufferWindow.Controls.Add(_Cell_195)
		BufferWindow.Controls.Add(_Cell_194)
		BufferWindow.Controls.Add(_Cell_193)
		BufferWindow.Controls.Add(_Cell_192)
		BufferWindow.Controls.Add(_HexText_11)
		BufferWindow.Controls.Add(_Address_11)
		BufferWindow.Controls.Add(_Cell_191)
		BufferWindow.Controls.Add(_Cell_190)
		BufferWindow.Controls.Add(_Cell_189)
		BufferWindow.Controls.Add(_Cell_188)
		BufferWindow.Controls.Add(_Cell_187)
		BufferWindow.Controls.Add(_Cell_186)
		BufferWindow.Controls.Add(_Cell_185)
		BufferWindow.Controls.Add(_Cell_184)
		BufferWindow.Controls.Add(_Cell_183)
		BufferWindow.Controls.Add(_Cell_182)
		BufferWindow.Controls.Add(_Cell_181)
		BufferWindow.Controls.Add(_Cell_180)
		BufferWindow.Controls.Add(_Cell_179)
		BufferWindow.Controls.Add(_Cell_178)
		BufferWindow.Controls.Add(_Cell_177)
		BufferWindow.Controls.Add(_Cell_176)
		BufferWindow.Controls.Add(_HexText_10)
		BufferWindow.Controls.Add(_Address_10)
		BufferWindow.Controls.Add(_Cell_175)
		BufferWindow.Controls.Add(_Cell_174)
		BufferWindow.Controls.Add(_Cell_173)
		BufferWindow.Controls.Add(_Cell_172)
		BufferWindow.Controls.Add(_Cell_171)
		BufferWindow.Controls.Add(_Cell_170)
		BufferWindow.Controls.Add(_Cell_169)
		BufferWindow.Controls.Add(_Cell_168)
		BufferWindow.Controls.Add(_Cell_167)
		BufferWindow.Controls.Add(_Cell_166)
		BufferWindow.Controls.Add(_Cell_165)
		BufferWindow.Controls.Add(_Cell_164)
		BufferWindow.Controls.Add(_Cell_163)
		BufferWindow.Controls.Add(_Cell_162)
		BufferWindow.Controls.Add(_Cell_161)
		BufferWindow.Controls.Add(_Cell_160)
		BufferWindow.Controls.Add(_HexText_9)
		BufferWindow.Controls.Add(_Address_9)
		BufferWindow.Controls.Add(_Cell_159)
		BufferWindow.Controls.Add(_Cell_158)
		BufferWindow.Controls.Add(_Cell_157)
		BufferWindow.Controls.Add(_Cell_156)
		BufferWindow.Controls.Add(_Cell_155)
		BufferWindow.Controls.Add(_Cell_154)
		BufferWindow.Controls.Add(_Cell_153)
		BufferWindow.Controls.Add(_Cell_152)
		BufferWindow.Controls.Add(_Cell_151)
		BufferWindow.Controls.Add(_Cell_150)
		BufferWindow.Controls.Add(_Cell_149)
		BufferWindow.Controls.Add(_Cell_148)
		BufferWindow.Controls.Add(_Cell_147)
		BufferWindow.Controls.Add(_Cell_146)
		BufferWindow.Controls.Add(_Cell_145)
		BufferWindow.Controls.Add(_Cell_144)
		BufferWindow.Controls.Add(_HexText_8)
		BufferWindow.Controls.Add(_Address_8)
		BufferWindow.Controls.Add(_Cell_143)
		BufferWindow.Controls.Add(_Cell_142)
		BufferWindow.Controls.Add(_Cell_141)
		BufferWindow.Controls.Add(_Cell_140)
		BufferWindow.Controls.Add(_Cell_139)
		BufferWindow.Controls.Add(_Cell_138)
		BufferWindow.Controls.Add(_Cell_137)
		BufferWindow.Controls.Add(_Cell_136)
		BufferWindow.Controls.Add(_Cell_135)
		BufferWindow.Controls.Add(_Cell_134)
		BufferWindow.Controls.Add(_Cell_133)
		BufferWindow.Controls.Add(_Cell_132)
		BufferWindow.Controls.Add(_Cell_131)
		BufferWindow.Controls.Add(_Cell_130)
		BufferWindow.Controls.Add(_Cell_129)
		BufferWindow.Controls.Add(_Cell_128)
		BufferWindow.Controls.Add(_HexText_7)
		BufferWindow.Controls.Add(_Address_7)
		BufferWindow.Controls.Add(_Cell_127)
		BufferWindow.Controls.Add(_Cell_126)
		BufferWindow.Controls.Add(_Cell_125)
		BufferWindow.Controls.Add(_Cell_124)
		BufferWindow.Controls.Add(_Cell_123)
		BufferWindow.Controls.Add(_Cell_122)
		BufferWindow.Controls.Add(_Cell_121)
		BufferWindow.Controls.Add(_Cell_120)
		BufferWindow.Controls.Add(_Cell_119)
		BufferWindow.Controls.Add(_Cell_118)
		BufferWindow.Controls.Add(_Cell_117)
		BufferWindow.Controls.Add(_Cell_116)
		BufferWindow.Controls.Add(_Cell_115)
		BufferWindow.Controls.Add(_Cell_114)
		BufferWindow.Controls.Add(_Cell_113)
		BufferWindow.Controls.Add(_Cell_112)
		BufferWindow.Controls.Add(_HexText_6)
		BufferWindow.Controls.Add(_Address_6)
		BufferWindow.Controls.Add(_Cell_111)
		BufferWindow.Controls.Add(_Cell_110)
		BufferWindow.Controls.Add(_Cell_109)
		BufferWindow.Controls.Add(_Cell_108)
		BufferWindow.Controls.Add(_Cell_107)
		BufferWindow.Controls.Add(_Cell_106)
		BufferWindow.Controls.Add(_Cell_105)
		BufferWindow.Controls.Add(_Cell_104)
		BufferWindow.Controls.Add(_Cell_103)
		BufferWindow.Controls.Add(_Cell_102)
		BufferWindow.Controls.Add(_Cell_101)
		BufferWindow.Controls.Add(_Cell_100)
		BufferWindow.Controls.Add(_Cell_99)
		BufferWindow.Controls.Add(_Cell_98)
		BufferWindow.Controls.Add(_Cell_97)
		BufferWindow.Controls.Add(_Cell_96)
		BufferWindow.Controls.Add(_HexText_5)
		BufferWindow.Controls.Add(_Address_5)
		BufferWindow.Controls.Add(_Cell_95)
		BufferWindow.Controls.Add(_Cell_94)
		BufferWindow.Controls.Add(_Cell_93)
		BufferWindow.Controls.Add(_Cell_92)
		BufferWindow.Controls.Add(_Cell_91)
		BufferWindow.Controls.Add(_Cell_90)
		BufferWindow.Controls.Add(_Cell_89)
		BufferWindow.Controls.Add(_Cell_88)
		BufferWindow.Controls.Add(_Cell_87)
		BufferWindow.Controls.Add(_Cell_86)
		BufferWindow.Controls.Add(_Cell_85)
		BufferWindow.Controls.Add(_Cell_84)
		BufferWindow.Controls.Add(_Cell_83)
		BufferWindow.Controls.Add(_Cell_82)
		BufferWindow.Controls.Add(_Cell_81)
		BufferWindow.Controls.Add(_Cell_80)
		BufferWindow.Controls.Add(_HexText_4)
		BufferWindow.Controls.Add(_Address_4)
		BufferWindow.Controls.Add(_Cell_79)
		BufferWindow.Controls.Add(_Cell_78)
		BufferWindow.Controls.Add(_Cell_77)
		BufferWindow.Controls.Add(_Cell_76)
		BufferWindow.Controls.Add(_Cell_75)
		BufferWindow.Controls.Add(_Cell_74)
		BufferWindow.Controls.Add(_Cell_73)
		BufferWindow.Controls.Add(_Cell_72)
		BufferWindow.Controls.Add(_Cell_71)
		BufferWindow.Controls.Add(_Cell_70)
		BufferWindow.Controls.Add(_Cell_69)
		BufferWindow.Controls.Add(_Cell_68)
		BufferWindow.Controls.Add(_Cell_67)
		BufferWindow.Controls.Add(_Cell_66)
		BufferWindow.Controls.Add(_Cell_65)
		BufferWindow.Controls.Add(_Cell_64)
		BufferWindow.Controls.Add(_HexText_3)
		BufferWindow.Controls.Add(_Address_3)
		BufferWindow.Controls.Add(_Cell_63)
		BufferWindow.Controls.Add(_Cell_62)
		BufferWindow.Controls.Add(_Cell_61)
		BufferWindow.Controls.Add(_Cell_60)
		BufferWindow.Controls.Add(_Cell_59)
		BufferWindow.Controls.Add(_Cell_58)
		BufferWindow.Controls.Add(_Cell_57)
		BufferWindow.Controls.Add(_Cell_56)
		BufferWindow.Controls.Add(_Cell_55)
		BufferWindow.Controls.Add(_Cell_54)
		BufferWindow.Controls.Add(_Cell_53)
		BufferWindow.Controls.Add(_Cell_52)
		BufferWindow.Controls.Add(_Cell_51)
		BufferWindow.Controls.Add(_Cell_50)
		BufferWindow.Controls.Add(_Cell_49)
		BufferWindow.Controls.Add(_Cell_48)
		BufferWindow.Controls.Add(_HexText_2)
		BufferWindow.Controls.Add(_Address_2)
		BufferWindow.Controls.Add(_Cell_47)
		BufferWindow.Controls.Add(_Cell_46)
		BufferWindow.Controls.Add(_Cell_45)
		BufferWindow.Controls.Add(_Cell_44)
		BufferWindow.Controls.Add(_Cell_43)
		BufferWindow.Controls.Add(_Cell_42)
		BufferWindow.Controls.Add(_Cell_41)
		BufferWindow.Controls.Add(_Cell_40)
		BufferWindow.Controls.Add(_Cell_39)
		BufferWindow.Controls.Add(_Cell_38)
		BufferWindow.Controls.Add(_Cell_37)
		BufferWindow.Controls.Add(_Cell_36)
		BufferWindow.Controls.Add(_Cell_35)
		BufferWindow.Controls.Add(_Cell_34)
		BufferWindow.Controls.Add(_Cell_33)
		BufferWindow.Controls.Add(_Cell_32)
		BufferWindow.Controls.Add(_HexText_1)
		BufferWindow.Controls.Add(_Address_1)
		BufferWindow.Controls.Add(_Cell_31)
		BufferWindow.Controls.Add(_Cell_30)
		BufferWindow.Controls.Add(_Cell_29)
		BufferWindow.Controls.Add(_Cell_28)
		BufferWindow.Controls.Add(_Cell_27)
		BufferWindow.Controls.Add(_Cell_26)
		BufferWindow.Controls.Add(_Cell_25)
		BufferWindow.Controls.Add(_Cell_24)
		BufferWindow.Controls.Add(_Cell_23)
		BufferWindow.Controls.Add(_Cell_22)
		BufferWindow.Controls.Add(_Cell_21)
		BufferWindow.Controls.Add(_Cell_20)
		BufferWindow.Controls.Add(_Cell_19)
		BufferWindow.Controls.Add(_Cell_18)
		BufferWindow.Controls.Add(_Cell_17)
		BufferWindow.Controls.Add(_Cell_16)
		BufferWindow.Controls.Add(_HexText_0)
		BufferWindow.Controls.Add(_Address_0)
		BufferWindow.Controls.Add(_Cell_15)
		BufferWindow.Controls.Add(_Cell_14)
		BufferWindow.Controls.Add(_Cell_13)
		BufferWindow.Controls.Add(_Cell_12)
		BufferWindow.Controls.Add(_Cell_11)
		BufferWindow.Controls.Add(_Cell_10)
		BufferWindow.Controls.Add(_Cell_9)
		BufferWindow.Controls.Add(_Cell_8)
		BufferWindow.Controls.Add(_Cell_7)
		BufferWindow.Controls.Add(_Cell_6)
		BufferWindow.Controls.Add(_Cell_5)
		BufferWindow.Controls.Add(_Cell_4)
		BufferWindow.Controls.Add(_Cell_3)
		BufferWindow.Controls.Add(_Cell_2)
		BufferWindow.Controls.Add(_Cell_1)
		BufferWindow.Controls.Add(_Cell_0)
		BufferWindow.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		BufferWindow.ForeColor = System.Drawing.SystemColors.ControlText
		BufferWindow.Location = New System.Drawing.Point(8, 8)
		BufferWindow.Name = "BufferWindow"
		BufferWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
		BufferWindow.Size = New System.Drawing.Size(657, 537)
		BufferWindow.TabIndex = 0
		BufferWindow.TabStop = False
		_HexText_31.AcceptsReturn = True
		_HexText_31.BackColor = System.Drawing.SystemColors.Window
		_HexText_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		_HexText_31.Cursor = System.Windows.Forms.Cursors.IBeam
		_HexText_31.Enabled = False
		_HexText_31.ForeColor = System.Drawing.SystemColors.WindowText
        HexText.SetIndex(_HexText_31, CType(31, Short))
		_HexText_31.Location = New System.Drawing.Point(520, 512)
		_HexText_31.MaxLength = 0
		_HexText_31.Name = "_HexText_31"
		_HexText_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_HexText_31.Size = New System.Drawing.Size(145, 13)
		_HexText_31.TabIndex = 576
		_HexText_31.Text = "................"
		_Address_31.AcceptsReturn = True
		_Address_31.BackColor = System.Drawing.SystemColors.Window
		_Address_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Address_31.Cursor = System.Windows.Forms.Cursors.IBeam
		_Address_31.Enabled = False
		_Address_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Address_31.ForeColor = System.Drawing.SystemColors.WindowText
        Address.SetIndex(_Address_31, CType(31, Short))
		_Address_31.Location = New System.Drawing.Point(8, 512)
		_Address_31.MaxLength = 0
		_Address_31.Name = "_Address_31"
		_Address_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Address_31.Size = New System.Drawing.Size(73, 13)
		_Address_31.TabIndex = 575
		_Address_31.Text = "&H0000 01F0"
		_Cell_511.AcceptsReturn = True
		_Cell_511.BackColor = System.Drawing.SystemColors.Window
		_Cell_511.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_511.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_511.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_511.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_511, CType(511, Short))
		_Cell_511.Location = New System.Drawing.Point(480, 512)
		_Cell_511.MaxLength = 0
		_Cell_511.Name = "_Cell_511"
		_Cell_511.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_511.Size = New System.Drawing.Size(25, 13)
		_Cell_511.TabIndex = 574
		_Cell_511.Text = "00"
		_Cell_510.AcceptsReturn = True
		_Cell_510.BackColor = System.Drawing.SystemColors.Window
		_Cell_510.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_510.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_510.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_510.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_510, CType(510, Short))
		_Cell_510.Location = New System.Drawing.Point(456, 512)
		_Cell_510.MaxLength = 0
		_Cell_510.Name = "_Cell_510"
		_Cell_510.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_510.Size = New System.Drawing.Size(25, 13)
		_Cell_510.TabIndex = 573
		_Cell_510.Text = "00"
		_Cell_509.AcceptsReturn = True
		_Cell_509.BackColor = System.Drawing.SystemColors.Window
		_Cell_509.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_509.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_509.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_509.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_509, CType(509, Short))
		_Cell_509.Location = New System.Drawing.Point(432, 512)
		_Cell_509.MaxLength = 0
		_Cell_509.Name = "_Cell_509"
		_Cell_509.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_509.Size = New System.Drawing.Size(25, 13)
		_Cell_509.TabIndex = 572
		_Cell_509.Text = "00"
		_Cell_508.AcceptsReturn = True
		_Cell_508.BackColor = System.Drawing.SystemColors.Window
		_Cell_508.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_508.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_508.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_508.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_508, CType(508, Short))
		_Cell_508.Location = New System.Drawing.Point(408, 512)
		_Cell_508.MaxLength = 0
		_Cell_508.Name = "_Cell_508"
		_Cell_508.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_508.Size = New System.Drawing.Size(25, 13)
		_Cell_508.TabIndex = 571
		_Cell_508.Text = "00"
		_Cell_507.AcceptsReturn = True
		_Cell_507.BackColor = System.Drawing.SystemColors.Window
		_Cell_507.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_507.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_507.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_507.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_507, CType(507, Short))
		_Cell_507.Location = New System.Drawing.Point(376, 512)
		_Cell_507.MaxLength = 0
		_Cell_507.Name = "_Cell_507"
		_Cell_507.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_507.Size = New System.Drawing.Size(25, 13)
		_Cell_507.TabIndex = 570
		_Cell_507.Text = "00"
		_Cell_506.AcceptsReturn = True
		_Cell_506.BackColor = System.Drawing.SystemColors.Window
		_Cell_506.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_506.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_506.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_506.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_506, CType(506, Short))
		_Cell_506.Location = New System.Drawing.Point(352, 512)
		_Cell_506.MaxLength = 0
		_Cell_506.Name = "_Cell_506"
		_Cell_506.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_506.Size = New System.Drawing.Size(25, 13)
		_Cell_506.TabIndex = 569
		_Cell_506.Text = "00"
		_Cell_505.AcceptsReturn = True
		_Cell_505.BackColor = System.Drawing.SystemColors.Window
		_Cell_505.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_505.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_505.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_505.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_505, CType(505, Short))
		_Cell_505.Location = New System.Drawing.Point(328, 512)
		_Cell_505.MaxLength = 0
		_Cell_505.Name = "_Cell_505"
		_Cell_505.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_505.Size = New System.Drawing.Size(25, 13)
		_Cell_505.TabIndex = 568
		_Cell_505.Text = "00"
		_Cell_504.AcceptsReturn = True
		_Cell_504.BackColor = System.Drawing.SystemColors.Window
		_Cell_504.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_504.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_504.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_504.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_504, CType(504, Short))
		_Cell_504.Location = New System.Drawing.Point(304, 512)
		_Cell_504.MaxLength = 0
		_Cell_504.Name = "_Cell_504"
		_Cell_504.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_504.Size = New System.Drawing.Size(25, 13)
		_Cell_504.TabIndex = 567
		_Cell_504.Text = "00"
		_Cell_503.AcceptsReturn = True
		_Cell_503.BackColor = System.Drawing.SystemColors.Window
		_Cell_503.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_503.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_503.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_503.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_503, CType(503, Short))
		_Cell_503.Location = New System.Drawing.Point(272, 512)
		_Cell_503.MaxLength = 0
		_Cell_503.Name = "_Cell_503"
		_Cell_503.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_503.Size = New System.Drawing.Size(25, 13)
		_Cell_503.TabIndex = 566
		_Cell_503.Text = "00"
		_Cell_502.AcceptsReturn = True
		_Cell_502.BackColor = System.Drawing.SystemColors.Window
		_Cell_502.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_502.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_502.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_502.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_502, CType(502, Short))
		_Cell_502.Location = New System.Drawing.Point(248, 512)
		_Cell_502.MaxLength = 0
		_Cell_502.Name = "_Cell_502"
		_Cell_502.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_502.Size = New System.Drawing.Size(25, 13)
		_Cell_502.TabIndex = 565
		_Cell_502.Text = "00"
		_Cell_501.AcceptsReturn = True
		_Cell_501.BackColor = System.Drawing.SystemColors.Window
		_Cell_501.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_501.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_501.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_501.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_501, CType(501, Short))
		_Cell_501.Location = New System.Drawing.Point(224, 512)
		_Cell_501.MaxLength = 0
		_Cell_501.Name = "_Cell_501"
		_Cell_501.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_501.Size = New System.Drawing.Size(25, 13)
		_Cell_501.TabIndex = 564
		_Cell_501.Text = "00"
		_Cell_500.AcceptsReturn = True
		_Cell_500.BackColor = System.Drawing.SystemColors.Window
		_Cell_500.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_500.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_500.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_500.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_500, CType(500, Short))
		_Cell_500.Location = New System.Drawing.Point(200, 512)
		_Cell_500.MaxLength = 0
		_Cell_500.Name = "_Cell_500"
		_Cell_500.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_500.Size = New System.Drawing.Size(25, 13)
		_Cell_500.TabIndex = 563
		_Cell_500.Text = "00"
		_Cell_499.AcceptsReturn = True
		_Cell_499.BackColor = System.Drawing.SystemColors.Window
		_Cell_499.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_499.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_499.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_499.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_499, CType(499, Short))
		_Cell_499.Location = New System.Drawing.Point(168, 512)
		_Cell_499.MaxLength = 0
		_Cell_499.Name = "_Cell_499"
		_Cell_499.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_499.Size = New System.Drawing.Size(25, 13)
		_Cell_499.TabIndex = 562
		_Cell_499.Text = "00"
		_Cell_498.AcceptsReturn = True
		_Cell_498.BackColor = System.Drawing.SystemColors.Window
		_Cell_498.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_498.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_498.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_498.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_498, CType(498, Short))
		_Cell_498.Location = New System.Drawing.Point(144, 512)
		_Cell_498.MaxLength = 0
		_Cell_498.Name = "_Cell_498"
		_Cell_498.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_498.Size = New System.Drawing.Size(25, 13)
		_Cell_498.TabIndex = 561
		_Cell_498.Text = "00"
		_Cell_497.AcceptsReturn = True
		_Cell_497.BackColor = System.Drawing.SystemColors.Window
		_Cell_497.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_497.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_497.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_497.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_497, CType(497, Short))
		_Cell_497.Location = New System.Drawing.Point(120, 512)
		_Cell_497.MaxLength = 0
		_Cell_497.Name = "_Cell_497"
		_Cell_497.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_497.Size = New System.Drawing.Size(25, 13)
		_Cell_497.TabIndex = 560
		_Cell_497.Text = "00"
		_Cell_496.AcceptsReturn = True
		_Cell_496.BackColor = System.Drawing.SystemColors.Window
		_Cell_496.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Cell_496.Cursor = System.Windows.Forms.Cursors.IBeam
		_Cell_496.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Cell_496.ForeColor = System.Drawing.SystemColors.WindowText
        Cell.SetIndex(_Cell_496, CType(496, Short))
		_Cell_496.Location = New System.Drawing.Point(96, 512)
		_Cell_496.MaxLength = 0
		_Cell_496.Name = "_Cell_496"
		_Cell_496.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Cell_496.Size = New System.Drawing.Size(25, 13)
		_Cell_496.TabIndex = 559
		_Cell_496.Text = "00"
		_HexText_30.AcceptsReturn = True
		_HexText_30.BackColor = System.Drawing.SystemColors.Window
	End Sub
End Class
