Partial Class RAM_Buffer
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Run_Button = New System.Windows.Forms.Button
        Me.RunAddress = New System.Windows.Forms.TextBox
        Me._ExeMode_0 = New System.Windows.Forms.RadioButton
        Me._ExeMode_1 = New System.Windows.Forms.RadioButton
        Me.BufferStart = New System.Windows.Forms.TextBox
        Me.BufferEnd = New System.Windows.Forms.TextBox
        Me._RangeOption_0 = New System.Windows.Forms.RadioButton
        Me._RangeOption_1 = New System.Windows.Forms.RadioButton
        Me.FillButton = New System.Windows.Forms.Button
        Me.FillVal = New System.Windows.Forms.TextBox
        Me.LoadButton = New System.Windows.Forms.Button
        Me.UploadButton = New System.Windows.Forms.Button
        Me.DownloadButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.BufferWindow = New System.Windows.Forms.GroupBox
        Me._HexText_31 = New System.Windows.Forms.TextBox
        Me._Address_31 = New System.Windows.Forms.TextBox
        Me._Cell_511 = New System.Windows.Forms.TextBox
        Me._Cell_510 = New System.Windows.Forms.TextBox
        Me._Cell_509 = New System.Windows.Forms.TextBox
        Me._Cell_508 = New System.Windows.Forms.TextBox
        Me._Cell_507 = New System.Windows.Forms.TextBox
        Me._Cell_506 = New System.Windows.Forms.TextBox
        Me._Cell_505 = New System.Windows.Forms.TextBox
        Me._Cell_504 = New System.Windows.Forms.TextBox
        Me._Cell_503 = New System.Windows.Forms.TextBox
        Me._Cell_502 = New System.Windows.Forms.TextBox
        Me._Cell_501 = New System.Windows.Forms.TextBox
        Me._Cell_500 = New System.Windows.Forms.TextBox
        Me._Cell_499 = New System.Windows.Forms.TextBox
        Me._Cell_498 = New System.Windows.Forms.TextBox
        Me._Cell_497 = New System.Windows.Forms.TextBox
        Me._Cell_496 = New System.Windows.Forms.TextBox
        Me._HexText_30 = New System.Windows.Forms.TextBox
        Me._Address_30 = New System.Windows.Forms.TextBox
        Me._Cell_495 = New System.Windows.Forms.TextBox
        Me._Cell_494 = New System.Windows.Forms.TextBox
        Me._Cell_493 = New System.Windows.Forms.TextBox
        Me._Cell_492 = New System.Windows.Forms.TextBox
        Me._Cell_491 = New System.Windows.Forms.TextBox
        Me._Cell_490 = New System.Windows.Forms.TextBox
        Me._Cell_489 = New System.Windows.Forms.TextBox
        Me._Cell_488 = New System.Windows.Forms.TextBox
        Me._Cell_487 = New System.Windows.Forms.TextBox
        Me._Cell_486 = New System.Windows.Forms.TextBox
        Me._Cell_485 = New System.Windows.Forms.TextBox
        Me._Cell_484 = New System.Windows.Forms.TextBox
        Me._Cell_483 = New System.Windows.Forms.TextBox
        Me._Cell_482 = New System.Windows.Forms.TextBox
        Me._Cell_481 = New System.Windows.Forms.TextBox
        Me._Cell_480 = New System.Windows.Forms.TextBox
        Me._HexText_29 = New System.Windows.Forms.TextBox
        Me._Address_29 = New System.Windows.Forms.TextBox
        Me._Cell_479 = New System.Windows.Forms.TextBox
        Me._Cell_478 = New System.Windows.Forms.TextBox
        Me._Cell_477 = New System.Windows.Forms.TextBox
        Me._Cell_476 = New System.Windows.Forms.TextBox
        Me._Cell_475 = New System.Windows.Forms.TextBox
        Me._Cell_474 = New System.Windows.Forms.TextBox
        Me._Cell_473 = New System.Windows.Forms.TextBox
        Me._Cell_472 = New System.Windows.Forms.TextBox
        Me._Cell_471 = New System.Windows.Forms.TextBox
        Me._Cell_470 = New System.Windows.Forms.TextBox
        Me._Cell_469 = New System.Windows.Forms.TextBox
        Me._Cell_468 = New System.Windows.Forms.TextBox
        Me._Cell_467 = New System.Windows.Forms.TextBox
        Me._Cell_466 = New System.Windows.Forms.TextBox
        Me._Cell_465 = New System.Windows.Forms.TextBox
        Me._Cell_464 = New System.Windows.Forms.TextBox
        Me._HexText_28 = New System.Windows.Forms.TextBox
        Me._Address_28 = New System.Windows.Forms.TextBox
        Me._Cell_463 = New System.Windows.Forms.TextBox
        Me._Cell_462 = New System.Windows.Forms.TextBox
        Me._Cell_461 = New System.Windows.Forms.TextBox
        Me._Cell_460 = New System.Windows.Forms.TextBox
        Me._Cell_459 = New System.Windows.Forms.TextBox
        Me._Cell_458 = New System.Windows.Forms.TextBox
        Me._Cell_457 = New System.Windows.Forms.TextBox
        Me._Cell_456 = New System.Windows.Forms.TextBox
        Me._Cell_455 = New System.Windows.Forms.TextBox
        Me._Cell_454 = New System.Windows.Forms.TextBox
        Me._Cell_453 = New System.Windows.Forms.TextBox
        Me._Cell_452 = New System.Windows.Forms.TextBox
        Me._Cell_451 = New System.Windows.Forms.TextBox
        Me._Cell_450 = New System.Windows.Forms.TextBox
        Me._Cell_449 = New System.Windows.Forms.TextBox
        Me._Cell_448 = New System.Windows.Forms.TextBox
        Me._HexText_27 = New System.Windows.Forms.TextBox
        Me._Address_27 = New System.Windows.Forms.TextBox
        Me._Cell_447 = New System.Windows.Forms.TextBox
        Me._Cell_446 = New System.Windows.Forms.TextBox
        Me._Cell_445 = New System.Windows.Forms.TextBox
        Me._Cell_444 = New System.Windows.Forms.TextBox
        Me._Cell_443 = New System.Windows.Forms.TextBox
        Me._Cell_442 = New System.Windows.Forms.TextBox
        Me._Cell_441 = New System.Windows.Forms.TextBox
        Me._Cell_440 = New System.Windows.Forms.TextBox
        Me._Cell_439 = New System.Windows.Forms.TextBox
        Me._Cell_438 = New System.Windows.Forms.TextBox
        Me._Cell_437 = New System.Windows.Forms.TextBox
        Me._Cell_436 = New System.Windows.Forms.TextBox
        Me._Cell_435 = New System.Windows.Forms.TextBox
        Me._Cell_434 = New System.Windows.Forms.TextBox
        Me._Cell_433 = New System.Windows.Forms.TextBox
        Me._Cell_432 = New System.Windows.Forms.TextBox
        Me._HexText_26 = New System.Windows.Forms.TextBox
        Me._Address_26 = New System.Windows.Forms.TextBox
        Me._Cell_431 = New System.Windows.Forms.TextBox
        Me._Cell_430 = New System.Windows.Forms.TextBox
        Me._Cell_429 = New System.Windows.Forms.TextBox
        Me._Cell_428 = New System.Windows.Forms.TextBox
        Me._Cell_427 = New System.Windows.Forms.TextBox
        Me._Cell_426 = New System.Windows.Forms.TextBox
        Me._Cell_425 = New System.Windows.Forms.TextBox
        Me._Cell_424 = New System.Windows.Forms.TextBox
        Me._Cell_423 = New System.Windows.Forms.TextBox
        Me._Cell_422 = New System.Windows.Forms.TextBox
        Me._Cell_421 = New System.Windows.Forms.TextBox
        Me._Cell_420 = New System.Windows.Forms.TextBox
        Me._Cell_419 = New System.Windows.Forms.TextBox
        Me._Cell_418 = New System.Windows.Forms.TextBox
        Me._Cell_417 = New System.Windows.Forms.TextBox
        Me._Cell_416 = New System.Windows.Forms.TextBox
        Me._HexText_25 = New System.Windows.Forms.TextBox
        Me._Address_25 = New System.Windows.Forms.TextBox
        Me._Cell_415 = New System.Windows.Forms.TextBox
        Me._Cell_414 = New System.Windows.Forms.TextBox
        Me._Cell_413 = New System.Windows.Forms.TextBox
        Me._Cell_412 = New System.Windows.Forms.TextBox
        Me._Cell_411 = New System.Windows.Forms.TextBox
        Me._Cell_410 = New System.Windows.Forms.TextBox
        Me._Cell_409 = New System.Windows.Forms.TextBox
        Me._Cell_408 = New System.Windows.Forms.TextBox
        Me._Cell_407 = New System.Windows.Forms.TextBox
        Me._Cell_406 = New System.Windows.Forms.TextBox
        Me._Cell_405 = New System.Windows.Forms.TextBox
        Me._Cell_404 = New System.Windows.Forms.TextBox
        Me._Cell_403 = New System.Windows.Forms.TextBox
        Me._Cell_402 = New System.Windows.Forms.TextBox
        Me._Cell_401 = New System.Windows.Forms.TextBox
        Me._Cell_400 = New System.Windows.Forms.TextBox
        Me._HexText_24 = New System.Windows.Forms.TextBox
        Me._Address_24 = New System.Windows.Forms.TextBox
        Me._Cell_399 = New System.Windows.Forms.TextBox
        Me._Cell_398 = New System.Windows.Forms.TextBox
        Me._Cell_397 = New System.Windows.Forms.TextBox
        Me._Cell_396 = New System.Windows.Forms.TextBox
        Me._Cell_395 = New System.Windows.Forms.TextBox
        Me._Cell_394 = New System.Windows.Forms.TextBox
        Me._Cell_393 = New System.Windows.Forms.TextBox
        Me._Cell_392 = New System.Windows.Forms.TextBox
        Me._Cell_391 = New System.Windows.Forms.TextBox
        Me._Cell_390 = New System.Windows.Forms.TextBox
        Me._Cell_389 = New System.Windows.Forms.TextBox
        Me._Cell_388 = New System.Windows.Forms.TextBox
        Me._Cell_387 = New System.Windows.Forms.TextBox
        Me._Cell_386 = New System.Windows.Forms.TextBox
        Me._Cell_385 = New System.Windows.Forms.TextBox
        Me._Cell_384 = New System.Windows.Forms.TextBox
        Me._HexText_23 = New System.Windows.Forms.TextBox
        Me._Address_23 = New System.Windows.Forms.TextBox
        Me._Cell_383 = New System.Windows.Forms.TextBox
        Me._Cell_382 = New System.Windows.Forms.TextBox
        Me._Cell_381 = New System.Windows.Forms.TextBox
        Me._Cell_380 = New System.Windows.Forms.TextBox
        Me._Cell_379 = New System.Windows.Forms.TextBox
        Me._Cell_378 = New System.Windows.Forms.TextBox
        Me._Cell_377 = New System.Windows.Forms.TextBox
        Me._Cell_376 = New System.Windows.Forms.TextBox
        Me._Cell_375 = New System.Windows.Forms.TextBox
        Me._Cell_374 = New System.Windows.Forms.TextBox
        Me._Cell_373 = New System.Windows.Forms.TextBox
        Me._Cell_372 = New System.Windows.Forms.TextBox
        Me._Cell_371 = New System.Windows.Forms.TextBox
        Me._Cell_370 = New System.Windows.Forms.TextBox
        Me._Cell_369 = New System.Windows.Forms.TextBox
        Me._Cell_368 = New System.Windows.Forms.TextBox
        Me._HexText_22 = New System.Windows.Forms.TextBox
        Me._Address_22 = New System.Windows.Forms.TextBox
        Me._Cell_367 = New System.Windows.Forms.TextBox
        Me._Cell_366 = New System.Windows.Forms.TextBox
        Me._Cell_365 = New System.Windows.Forms.TextBox
        Me._Cell_364 = New System.Windows.Forms.TextBox
        Me._Cell_363 = New System.Windows.Forms.TextBox
        Me._Cell_362 = New System.Windows.Forms.TextBox
        Me._Cell_361 = New System.Windows.Forms.TextBox
        Me._Cell_360 = New System.Windows.Forms.TextBox
        Me._Cell_359 = New System.Windows.Forms.TextBox
        Me._Cell_358 = New System.Windows.Forms.TextBox
        Me._Cell_357 = New System.Windows.Forms.TextBox
        Me._Cell_356 = New System.Windows.Forms.TextBox
        Me._Cell_355 = New System.Windows.Forms.TextBox
        Me._Cell_354 = New System.Windows.Forms.TextBox
        Me._Cell_353 = New System.Windows.Forms.TextBox
        Me._Cell_352 = New System.Windows.Forms.TextBox
        Me._HexText_21 = New System.Windows.Forms.TextBox
        Me._Address_21 = New System.Windows.Forms.TextBox
        Me._Cell_351 = New System.Windows.Forms.TextBox
        Me._Cell_350 = New System.Windows.Forms.TextBox
        Me._Cell_349 = New System.Windows.Forms.TextBox
        Me._Cell_348 = New System.Windows.Forms.TextBox
        Me._Cell_347 = New System.Windows.Forms.TextBox
        Me._Cell_346 = New System.Windows.Forms.TextBox
        Me._Cell_345 = New System.Windows.Forms.TextBox
        Me._Cell_344 = New System.Windows.Forms.TextBox
        Me._Cell_343 = New System.Windows.Forms.TextBox
        Me._Cell_342 = New System.Windows.Forms.TextBox
        Me._Cell_341 = New System.Windows.Forms.TextBox
        Me._Cell_340 = New System.Windows.Forms.TextBox
        Me._Cell_339 = New System.Windows.Forms.TextBox
        Me._Cell_338 = New System.Windows.Forms.TextBox
        Me._Cell_337 = New System.Windows.Forms.TextBox
        Me._Cell_336 = New System.Windows.Forms.TextBox
        Me._HexText_20 = New System.Windows.Forms.TextBox
        Me._Address_20 = New System.Windows.Forms.TextBox
        Me._Cell_335 = New System.Windows.Forms.TextBox
        Me._Cell_334 = New System.Windows.Forms.TextBox
        Me._Cell_333 = New System.Windows.Forms.TextBox
        Me._Cell_332 = New System.Windows.Forms.TextBox
        Me._Cell_331 = New System.Windows.Forms.TextBox
        Me._Cell_330 = New System.Windows.Forms.TextBox
        Me._Cell_329 = New System.Windows.Forms.TextBox
        Me._Cell_328 = New System.Windows.Forms.TextBox
        Me._Cell_327 = New System.Windows.Forms.TextBox
        Me._Cell_326 = New System.Windows.Forms.TextBox
        Me._Cell_325 = New System.Windows.Forms.TextBox
        Me._Cell_324 = New System.Windows.Forms.TextBox
        Me._Cell_323 = New System.Windows.Forms.TextBox
        Me._Cell_322 = New System.Windows.Forms.TextBox
        Me._Cell_321 = New System.Windows.Forms.TextBox
        Me._Cell_320 = New System.Windows.Forms.TextBox
        Me._HexText_19 = New System.Windows.Forms.TextBox
        Me._Address_19 = New System.Windows.Forms.TextBox
        Me._Cell_319 = New System.Windows.Forms.TextBox
        Me._Cell_318 = New System.Windows.Forms.TextBox
        Me._Cell_317 = New System.Windows.Forms.TextBox
        Me._Cell_316 = New System.Windows.Forms.TextBox
        Me._Cell_315 = New System.Windows.Forms.TextBox
        Me._Cell_314 = New System.Windows.Forms.TextBox
        Me._Cell_313 = New System.Windows.Forms.TextBox
        Me._Cell_312 = New System.Windows.Forms.TextBox
        Me._Cell_311 = New System.Windows.Forms.TextBox
        Me._Cell_310 = New System.Windows.Forms.TextBox
        Me._Cell_309 = New System.Windows.Forms.TextBox
        Me._Cell_308 = New System.Windows.Forms.TextBox
        Me._Cell_307 = New System.Windows.Forms.TextBox
        Me._Cell_306 = New System.Windows.Forms.TextBox
        Me._Cell_305 = New System.Windows.Forms.TextBox
        Me._Cell_304 = New System.Windows.Forms.TextBox
        Me._HexText_18 = New System.Windows.Forms.TextBox
        Me._Address_18 = New System.Windows.Forms.TextBox
        Me._Cell_303 = New System.Windows.Forms.TextBox
        Me._Cell_302 = New System.Windows.Forms.TextBox
        Me._Cell_301 = New System.Windows.Forms.TextBox
        Me._Cell_300 = New System.Windows.Forms.TextBox
        Me._Cell_299 = New System.Windows.Forms.TextBox
        Me._Cell_298 = New System.Windows.Forms.TextBox
        Me._Cell_297 = New System.Windows.Forms.TextBox
        Me._Cell_296 = New System.Windows.Forms.TextBox
        Me._Cell_295 = New System.Windows.Forms.TextBox
        Me._Cell_294 = New System.Windows.Forms.TextBox
        Me._Cell_293 = New System.Windows.Forms.TextBox
        Me._Cell_292 = New System.Windows.Forms.TextBox
        Me._Cell_291 = New System.Windows.Forms.TextBox
        Me._Cell_290 = New System.Windows.Forms.TextBox
        Me._Cell_289 = New System.Windows.Forms.TextBox
        Me._Cell_288 = New System.Windows.Forms.TextBox
        Me._HexText_17 = New System.Windows.Forms.TextBox
        Me._Address_17 = New System.Windows.Forms.TextBox
        Me._Cell_287 = New System.Windows.Forms.TextBox
        Me._Cell_286 = New System.Windows.Forms.TextBox
        Me._Cell_285 = New System.Windows.Forms.TextBox
        Me._Cell_284 = New System.Windows.Forms.TextBox
        Me._Cell_283 = New System.Windows.Forms.TextBox
        Me._Cell_282 = New System.Windows.Forms.TextBox
        Me._Cell_281 = New System.Windows.Forms.TextBox
        Me._Cell_280 = New System.Windows.Forms.TextBox
        Me._Cell_279 = New System.Windows.Forms.TextBox
        Me._Cell_278 = New System.Windows.Forms.TextBox
        Me._Cell_277 = New System.Windows.Forms.TextBox
        Me._Cell_276 = New System.Windows.Forms.TextBox
        Me._Cell_275 = New System.Windows.Forms.TextBox
        Me._Cell_274 = New System.Windows.Forms.TextBox
        Me._Cell_273 = New System.Windows.Forms.TextBox
        Me._Cell_272 = New System.Windows.Forms.TextBox
        Me._HexText_16 = New System.Windows.Forms.TextBox
        Me._Address_16 = New System.Windows.Forms.TextBox
        Me._Cell_271 = New System.Windows.Forms.TextBox
        Me._Cell_270 = New System.Windows.Forms.TextBox
        Me._Cell_269 = New System.Windows.Forms.TextBox
        Me._Cell_268 = New System.Windows.Forms.TextBox
        Me._Cell_267 = New System.Windows.Forms.TextBox
        Me._Cell_266 = New System.Windows.Forms.TextBox
        Me._Cell_265 = New System.Windows.Forms.TextBox
        Me._Cell_264 = New System.Windows.Forms.TextBox
        Me._Cell_263 = New System.Windows.Forms.TextBox
        Me._Cell_262 = New System.Windows.Forms.TextBox
        Me._Cell_261 = New System.Windows.Forms.TextBox
        Me._Cell_260 = New System.Windows.Forms.TextBox
        Me._Cell_259 = New System.Windows.Forms.TextBox
        Me._Cell_258 = New System.Windows.Forms.TextBox
        Me._Cell_257 = New System.Windows.Forms.TextBox
        Me._Cell_256 = New System.Windows.Forms.TextBox
        Me._HexText_15 = New System.Windows.Forms.TextBox
        Me._Address_15 = New System.Windows.Forms.TextBox
        Me._Cell_255 = New System.Windows.Forms.TextBox
        Me._Cell_254 = New System.Windows.Forms.TextBox
        Me._Cell_253 = New System.Windows.Forms.TextBox
        Me._Cell_252 = New System.Windows.Forms.TextBox
        Me._Cell_251 = New System.Windows.Forms.TextBox
        Me._Cell_250 = New System.Windows.Forms.TextBox
        Me._Cell_249 = New System.Windows.Forms.TextBox
        Me._Cell_248 = New System.Windows.Forms.TextBox
        Me._Cell_247 = New System.Windows.Forms.TextBox
        Me._Cell_246 = New System.Windows.Forms.TextBox
        Me._Cell_245 = New System.Windows.Forms.TextBox
        Me._Cell_244 = New System.Windows.Forms.TextBox
        Me._Cell_243 = New System.Windows.Forms.TextBox
        Me._Cell_242 = New System.Windows.Forms.TextBox
        Me._Cell_241 = New System.Windows.Forms.TextBox
        Me._Cell_240 = New System.Windows.Forms.TextBox
        Me._HexText_14 = New System.Windows.Forms.TextBox
        Me._Address_14 = New System.Windows.Forms.TextBox
        Me._Cell_239 = New System.Windows.Forms.TextBox
        Me._Cell_238 = New System.Windows.Forms.TextBox
        Me._Cell_237 = New System.Windows.Forms.TextBox
        Me._Cell_236 = New System.Windows.Forms.TextBox
        Me._Cell_235 = New System.Windows.Forms.TextBox
        Me._Cell_234 = New System.Windows.Forms.TextBox
        Me._Cell_233 = New System.Windows.Forms.TextBox
        Me._Cell_232 = New System.Windows.Forms.TextBox
        Me._Cell_231 = New System.Windows.Forms.TextBox
        Me._Cell_230 = New System.Windows.Forms.TextBox
        Me._Cell_229 = New System.Windows.Forms.TextBox
        Me._Cell_228 = New System.Windows.Forms.TextBox
        Me._Cell_227 = New System.Windows.Forms.TextBox
        Me._Cell_226 = New System.Windows.Forms.TextBox
        Me._Cell_225 = New System.Windows.Forms.TextBox
        Me._Cell_224 = New System.Windows.Forms.TextBox
        Me._HexText_13 = New System.Windows.Forms.TextBox
        Me._Address_13 = New System.Windows.Forms.TextBox
        Me._Cell_223 = New System.Windows.Forms.TextBox
        Me._Cell_222 = New System.Windows.Forms.TextBox
        Me._Cell_221 = New System.Windows.Forms.TextBox
        Me._Cell_220 = New System.Windows.Forms.TextBox
        Me._Cell_219 = New System.Windows.Forms.TextBox
        Me._Cell_218 = New System.Windows.Forms.TextBox
        Me._Cell_217 = New System.Windows.Forms.TextBox
        Me._Cell_216 = New System.Windows.Forms.TextBox
        Me._Cell_215 = New System.Windows.Forms.TextBox
        Me._Cell_214 = New System.Windows.Forms.TextBox
        Me._Cell_213 = New System.Windows.Forms.TextBox
        Me._Cell_212 = New System.Windows.Forms.TextBox
        Me._Cell_211 = New System.Windows.Forms.TextBox
        Me._Cell_210 = New System.Windows.Forms.TextBox
        Me._Cell_209 = New System.Windows.Forms.TextBox
        Me._Cell_208 = New System.Windows.Forms.TextBox
        Me._HexText_12 = New System.Windows.Forms.TextBox
        Me._Address_12 = New System.Windows.Forms.TextBox
        Me._Cell_207 = New System.Windows.Forms.TextBox
        Me._Cell_206 = New System.Windows.Forms.TextBox
        Me._Cell_205 = New System.Windows.Forms.TextBox
        Me._Cell_204 = New System.Windows.Forms.TextBox
        Me._Cell_203 = New System.Windows.Forms.TextBox
        Me._Cell_202 = New System.Windows.Forms.TextBox
        Me._Cell_201 = New System.Windows.Forms.TextBox
        Me._Cell_200 = New System.Windows.Forms.TextBox
        Me._Cell_199 = New System.Windows.Forms.TextBox
        Me._Cell_198 = New System.Windows.Forms.TextBox
        Me._Cell_197 = New System.Windows.Forms.TextBox
        Me._Cell_196 = New System.Windows.Forms.TextBox
        Me._Cell_195 = New System.Windows.Forms.TextBox
        Me._Cell_194 = New System.Windows.Forms.TextBox
        Me._Cell_193 = New System.Windows.Forms.TextBox
        Me._Cell_192 = New System.Windows.Forms.TextBox
        Me._HexText_11 = New System.Windows.Forms.TextBox
        Me._Address_11 = New System.Windows.Forms.TextBox
        Me._Cell_191 = New System.Windows.Forms.TextBox
        Me._Cell_190 = New System.Windows.Forms.TextBox
        Me._Cell_189 = New System.Windows.Forms.TextBox
        Me._Cell_188 = New System.Windows.Forms.TextBox
        Me._Cell_187 = New System.Windows.Forms.TextBox
        Me._Cell_186 = New System.Windows.Forms.TextBox
        Me._Cell_185 = New System.Windows.Forms.TextBox
        Me._Cell_184 = New System.Windows.Forms.TextBox
        Me._Cell_183 = New System.Windows.Forms.TextBox
        Me._Cell_182 = New System.Windows.Forms.TextBox
        Me._Cell_181 = New System.Windows.Forms.TextBox
        Me._Cell_180 = New System.Windows.Forms.TextBox
        Me._Cell_179 = New System.Windows.Forms.TextBox
        Me._Cell_178 = New System.Windows.Forms.TextBox
        Me._Cell_177 = New System.Windows.Forms.TextBox
        Me._Cell_176 = New System.Windows.Forms.TextBox
        Me._HexText_10 = New System.Windows.Forms.TextBox
        Me._Address_10 = New System.Windows.Forms.TextBox
        Me._Cell_175 = New System.Windows.Forms.TextBox
        Me._Cell_174 = New System.Windows.Forms.TextBox
        Me._Cell_173 = New System.Windows.Forms.TextBox
        Me._Cell_172 = New System.Windows.Forms.TextBox
        Me._Cell_171 = New System.Windows.Forms.TextBox
        Me._Cell_170 = New System.Windows.Forms.TextBox
        Me._Cell_169 = New System.Windows.Forms.TextBox
        Me._Cell_168 = New System.Windows.Forms.TextBox
        Me._Cell_167 = New System.Windows.Forms.TextBox
        Me._Cell_166 = New System.Windows.Forms.TextBox
        Me._Cell_165 = New System.Windows.Forms.TextBox
        Me._Cell_164 = New System.Windows.Forms.TextBox
        Me._Cell_163 = New System.Windows.Forms.TextBox
        Me._Cell_162 = New System.Windows.Forms.TextBox
        Me._Cell_161 = New System.Windows.Forms.TextBox
        Me._Cell_160 = New System.Windows.Forms.TextBox
        Me._HexText_9 = New System.Windows.Forms.TextBox
        Me._Address_9 = New System.Windows.Forms.TextBox
        Me._Cell_159 = New System.Windows.Forms.TextBox
        Me._Cell_158 = New System.Windows.Forms.TextBox
        Me._Cell_157 = New System.Windows.Forms.TextBox
        Me._Cell_156 = New System.Windows.Forms.TextBox
        Me._Cell_155 = New System.Windows.Forms.TextBox
        Me._Cell_154 = New System.Windows.Forms.TextBox
        Me._Cell_153 = New System.Windows.Forms.TextBox
        Me._Cell_152 = New System.Windows.Forms.TextBox
        Me._Cell_151 = New System.Windows.Forms.TextBox
        Me._Cell_150 = New System.Windows.Forms.TextBox
        Me._Cell_149 = New System.Windows.Forms.TextBox
        Me._Cell_148 = New System.Windows.Forms.TextBox
        Me._Cell_147 = New System.Windows.Forms.TextBox
        Me._Cell_146 = New System.Windows.Forms.TextBox
        Me._Cell_145 = New System.Windows.Forms.TextBox
        Me._Cell_144 = New System.Windows.Forms.TextBox
        Me._HexText_8 = New System.Windows.Forms.TextBox
        Me._Address_8 = New System.Windows.Forms.TextBox
        Me._Cell_143 = New System.Windows.Forms.TextBox
        Me._Cell_142 = New System.Windows.Forms.TextBox
        Me._Cell_141 = New System.Windows.Forms.TextBox
        Me._Cell_140 = New System.Windows.Forms.TextBox
        Me._Cell_139 = New System.Windows.Forms.TextBox
        Me._Cell_138 = New System.Windows.Forms.TextBox
        Me._Cell_137 = New System.Windows.Forms.TextBox
        Me._Cell_136 = New System.Windows.Forms.TextBox
        Me._Cell_135 = New System.Windows.Forms.TextBox
        Me._Cell_134 = New System.Windows.Forms.TextBox
        Me._Cell_133 = New System.Windows.Forms.TextBox
        Me._Cell_132 = New System.Windows.Forms.TextBox
        Me._Cell_131 = New System.Windows.Forms.TextBox
        Me._Cell_130 = New System.Windows.Forms.TextBox
        Me._Cell_129 = New System.Windows.Forms.TextBox
        Me._Cell_128 = New System.Windows.Forms.TextBox
        Me._HexText_7 = New System.Windows.Forms.TextBox
        Me._Address_7 = New System.Windows.Forms.TextBox
        Me._Cell_127 = New System.Windows.Forms.TextBox
        Me._Cell_126 = New System.Windows.Forms.TextBox
        Me._Cell_125 = New System.Windows.Forms.TextBox
        Me._Cell_124 = New System.Windows.Forms.TextBox
        Me._Cell_123 = New System.Windows.Forms.TextBox
        Me._Cell_122 = New System.Windows.Forms.TextBox
        Me._Cell_121 = New System.Windows.Forms.TextBox
        Me._Cell_120 = New System.Windows.Forms.TextBox
        Me._Cell_119 = New System.Windows.Forms.TextBox
        Me._Cell_118 = New System.Windows.Forms.TextBox
        Me._Cell_117 = New System.Windows.Forms.TextBox
        Me._Cell_116 = New System.Windows.Forms.TextBox
        Me._Cell_115 = New System.Windows.Forms.TextBox
        Me._Cell_114 = New System.Windows.Forms.TextBox
        Me._Cell_113 = New System.Windows.Forms.TextBox
        Me._Cell_112 = New System.Windows.Forms.TextBox
        Me._HexText_6 = New System.Windows.Forms.TextBox
        Me._Address_6 = New System.Windows.Forms.TextBox
        Me._Cell_111 = New System.Windows.Forms.TextBox
        Me._Cell_110 = New System.Windows.Forms.TextBox
        Me._Cell_109 = New System.Windows.Forms.TextBox
        Me._Cell_108 = New System.Windows.Forms.TextBox
        Me._Cell_107 = New System.Windows.Forms.TextBox
        Me._Cell_106 = New System.Windows.Forms.TextBox
        Me._Cell_105 = New System.Windows.Forms.TextBox
        Me._Cell_104 = New System.Windows.Forms.TextBox
        Me._Cell_103 = New System.Windows.Forms.TextBox
        Me._Cell_102 = New System.Windows.Forms.TextBox
        Me._Cell_101 = New System.Windows.Forms.TextBox
        Me._Cell_100 = New System.Windows.Forms.TextBox
        Me._Cell_99 = New System.Windows.Forms.TextBox
        Me._Cell_98 = New System.Windows.Forms.TextBox
        Me._Cell_97 = New System.Windows.Forms.TextBox
        Me._Cell_96 = New System.Windows.Forms.TextBox
        Me._HexText_5 = New System.Windows.Forms.TextBox
        Me._Address_5 = New System.Windows.Forms.TextBox
        Me._Cell_95 = New System.Windows.Forms.TextBox
        Me._Cell_94 = New System.Windows.Forms.TextBox
        Me._Cell_93 = New System.Windows.Forms.TextBox
        Me._Cell_92 = New System.Windows.Forms.TextBox
        Me._Cell_91 = New System.Windows.Forms.TextBox
        Me._Cell_90 = New System.Windows.Forms.TextBox
        Me._Cell_89 = New System.Windows.Forms.TextBox
        Me._Cell_88 = New System.Windows.Forms.TextBox
        Me._Cell_87 = New System.Windows.Forms.TextBox
        Me._Cell_86 = New System.Windows.Forms.TextBox
        Me._Cell_85 = New System.Windows.Forms.TextBox
        Me._Cell_84 = New System.Windows.Forms.TextBox
        Me._Cell_83 = New System.Windows.Forms.TextBox
        Me._Cell_82 = New System.Windows.Forms.TextBox
        Me._Cell_81 = New System.Windows.Forms.TextBox
        Me._Cell_80 = New System.Windows.Forms.TextBox
        Me._HexText_4 = New System.Windows.Forms.TextBox
        Me._Address_4 = New System.Windows.Forms.TextBox
        Me._Cell_79 = New System.Windows.Forms.TextBox
        Me._Cell_78 = New System.Windows.Forms.TextBox
        Me._Cell_77 = New System.Windows.Forms.TextBox
        Me._Cell_76 = New System.Windows.Forms.TextBox
        Me._Cell_75 = New System.Windows.Forms.TextBox
        Me._Cell_74 = New System.Windows.Forms.TextBox
        Me._Cell_73 = New System.Windows.Forms.TextBox
        Me._Cell_72 = New System.Windows.Forms.TextBox
        Me._Cell_71 = New System.Windows.Forms.TextBox
        Me._Cell_70 = New System.Windows.Forms.TextBox
        Me._Cell_69 = New System.Windows.Forms.TextBox
        Me._Cell_68 = New System.Windows.Forms.TextBox
        Me._Cell_67 = New System.Windows.Forms.TextBox
        Me._Cell_66 = New System.Windows.Forms.TextBox
        Me._Cell_65 = New System.Windows.Forms.TextBox
        Me._Cell_64 = New System.Windows.Forms.TextBox
        Me._HexText_3 = New System.Windows.Forms.TextBox
        Me._Address_3 = New System.Windows.Forms.TextBox
        Me._Cell_63 = New System.Windows.Forms.TextBox
        Me._Cell_62 = New System.Windows.Forms.TextBox
        Me._Cell_61 = New System.Windows.Forms.TextBox
        Me._Cell_60 = New System.Windows.Forms.TextBox
        Me._Cell_59 = New System.Windows.Forms.TextBox
        Me._Cell_58 = New System.Windows.Forms.TextBox
        Me._Cell_57 = New System.Windows.Forms.TextBox
        Me._Cell_56 = New System.Windows.Forms.TextBox
        Me._Cell_55 = New System.Windows.Forms.TextBox
        Me._Cell_54 = New System.Windows.Forms.TextBox
        Me._Cell_53 = New System.Windows.Forms.TextBox
        Me._Cell_52 = New System.Windows.Forms.TextBox
        Me._Cell_51 = New System.Windows.Forms.TextBox
        Me._Cell_50 = New System.Windows.Forms.TextBox
        Me._Cell_49 = New System.Windows.Forms.TextBox
        Me._Cell_48 = New System.Windows.Forms.TextBox
        Me._HexText_2 = New System.Windows.Forms.TextBox
        Me._Address_2 = New System.Windows.Forms.TextBox
        Me._Cell_47 = New System.Windows.Forms.TextBox
        Me._Cell_46 = New System.Windows.Forms.TextBox
        Me._Cell_45 = New System.Windows.Forms.TextBox
        Me._Cell_44 = New System.Windows.Forms.TextBox
        Me._Cell_43 = New System.Windows.Forms.TextBox
        Me._Cell_42 = New System.Windows.Forms.TextBox
        Me._Cell_41 = New System.Windows.Forms.TextBox
        Me._Cell_40 = New System.Windows.Forms.TextBox
        Me._Cell_39 = New System.Windows.Forms.TextBox
        Me._Cell_38 = New System.Windows.Forms.TextBox
        Me._Cell_37 = New System.Windows.Forms.TextBox
        Me._Cell_36 = New System.Windows.Forms.TextBox
        Me._Cell_35 = New System.Windows.Forms.TextBox
        Me._Cell_34 = New System.Windows.Forms.TextBox
        Me._Cell_33 = New System.Windows.Forms.TextBox
        Me._Cell_32 = New System.Windows.Forms.TextBox
        Me._HexText_1 = New System.Windows.Forms.TextBox
        Me._Address_1 = New System.Windows.Forms.TextBox
        Me._Cell_31 = New System.Windows.Forms.TextBox
        Me._Cell_30 = New System.Windows.Forms.TextBox
        Me._Cell_29 = New System.Windows.Forms.TextBox
        Me._Cell_28 = New System.Windows.Forms.TextBox
        Me._Cell_27 = New System.Windows.Forms.TextBox
        Me._Cell_26 = New System.Windows.Forms.TextBox
        Me._Cell_25 = New System.Windows.Forms.TextBox
        Me._Cell_24 = New System.Windows.Forms.TextBox
        Me._Cell_23 = New System.Windows.Forms.TextBox
        Me._Cell_22 = New System.Windows.Forms.TextBox
        Me._Cell_21 = New System.Windows.Forms.TextBox
        Me._Cell_20 = New System.Windows.Forms.TextBox
        Me._Cell_19 = New System.Windows.Forms.TextBox
        Me._Cell_18 = New System.Windows.Forms.TextBox
        Me._Cell_17 = New System.Windows.Forms.TextBox
        Me._Cell_16 = New System.Windows.Forms.TextBox
        Me._HexText_0 = New System.Windows.Forms.TextBox
        Me._Address_0 = New System.Windows.Forms.TextBox
        Me._Cell_15 = New System.Windows.Forms.TextBox
        Me._Cell_14 = New System.Windows.Forms.TextBox
        Me._Cell_13 = New System.Windows.Forms.TextBox
        Me._Cell_12 = New System.Windows.Forms.TextBox
        Me._Cell_11 = New System.Windows.Forms.TextBox
        Me._Cell_10 = New System.Windows.Forms.TextBox
        Me._Cell_9 = New System.Windows.Forms.TextBox
        Me._Cell_8 = New System.Windows.Forms.TextBox
        Me._Cell_7 = New System.Windows.Forms.TextBox
        Me._Cell_6 = New System.Windows.Forms.TextBox
        Me._Cell_5 = New System.Windows.Forms.TextBox
        Me._Cell_4 = New System.Windows.Forms.TextBox
        Me._Cell_3 = New System.Windows.Forms.TextBox
        Me._Cell_2 = New System.Windows.Forms.TextBox
        Me._Cell_1 = New System.Windows.Forms.TextBox
        Me._Cell_0 = New System.Windows.Forms.TextBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.VScroll1 = New System.Windows.Forms.VScrollBar
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip
        Me._StatusBar1_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Address = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.Cell = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.ExeMode = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.HexText = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.RangeOption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.BufferWindow.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.StatusBar1.SuspendLayout()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExeMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HexText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RangeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Run_Button
        '
        Me.Run_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Run_Button.Cursor = System.Windows.Forms.Cursors.Default
        Me.Run_Button.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Run_Button.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Run_Button.Location = New System.Drawing.Point(8, 24)
        Me.Run_Button.Name = "Run_Button"
        Me.Run_Button.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Run_Button.Size = New System.Drawing.Size(105, 33)
        Me.Run_Button.TabIndex = 23
        Me.Run_Button.Text = "Run from Address"
        Me.ToolTip1.SetToolTip(Me.Run_Button, "start code execution at RAM address")
        Me.Run_Button.UseVisualStyleBackColor = False
        '
        'RunAddress
        '
        Me.RunAddress.AcceptsReturn = True
        Me.RunAddress.BackColor = System.Drawing.SystemColors.Window
        Me.RunAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RunAddress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RunAddress.Location = New System.Drawing.Point(120, 24)
        Me.RunAddress.MaxLength = 0
        Me.RunAddress.Name = "RunAddress"
        Me.RunAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RunAddress.Size = New System.Drawing.Size(105, 20)
        Me.RunAddress.TabIndex = 22
        Me.RunAddress.Text = "&H00000000"
        Me.ToolTip1.SetToolTip(Me.RunAddress, "specify start address for RAM code execution")
        '
        '_ExeMode_0
        '
        Me._ExeMode_0.BackColor = System.Drawing.SystemColors.Control
        Me._ExeMode_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ExeMode_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ExeMode_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExeMode.SetIndex(Me._ExeMode_0, CType(0, Short))
        Me._ExeMode_0.Location = New System.Drawing.Point(120, 45)
        Me._ExeMode_0.Name = "_ExeMode_0"
        Me._ExeMode_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ExeMode_0.Size = New System.Drawing.Size(57, 17)
        Me._ExeMode_0.TabIndex = 21
        Me._ExeMode_0.TabStop = True
        Me._ExeMode_0.Text = "Thumb"
        Me.ToolTip1.SetToolTip(Me._ExeMode_0, "select if code is to be executed in thumb mode")
        Me._ExeMode_0.UseVisualStyleBackColor = False
        '
        '_ExeMode_1
        '
        Me._ExeMode_1.BackColor = System.Drawing.SystemColors.Control
        Me._ExeMode_1.Checked = True
        Me._ExeMode_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ExeMode_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ExeMode_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExeMode.SetIndex(Me._ExeMode_1, CType(1, Short))
        Me._ExeMode_1.Location = New System.Drawing.Point(176, 45)
        Me._ExeMode_1.Name = "_ExeMode_1"
        Me._ExeMode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ExeMode_1.Size = New System.Drawing.Size(57, 17)
        Me._ExeMode_1.TabIndex = 20
        Me._ExeMode_1.TabStop = True
        Me._ExeMode_1.Text = "ARM"
        Me.ToolTip1.SetToolTip(Me._ExeMode_1, "select if code is to be executed in ARM mode")
        Me._ExeMode_1.UseVisualStyleBackColor = False
        '
        'BufferStart
        '
        Me.BufferStart.AcceptsReturn = True
        Me.BufferStart.BackColor = System.Drawing.SystemColors.Window
        Me.BufferStart.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BufferStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BufferStart.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BufferStart.Location = New System.Drawing.Point(208, 16)
        Me.BufferStart.MaxLength = 0
        Me.BufferStart.Name = "BufferStart"
        Me.BufferStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BufferStart.Size = New System.Drawing.Size(105, 20)
        Me.BufferStart.TabIndex = 16
        Me.BufferStart.Text = "&H00000000"
        Me.ToolTip1.SetToolTip(Me.BufferStart, "start address for upload, download, save, and fill operations")
        '
        'BufferEnd
        '
        Me.BufferEnd.AcceptsReturn = True
        Me.BufferEnd.BackColor = System.Drawing.SystemColors.Window
        Me.BufferEnd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BufferEnd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BufferEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BufferEnd.Location = New System.Drawing.Point(208, 40)
        Me.BufferEnd.MaxLength = 0
        Me.BufferEnd.Name = "BufferEnd"
        Me.BufferEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BufferEnd.Size = New System.Drawing.Size(105, 20)
        Me.BufferEnd.TabIndex = 15
        Me.BufferEnd.Text = "&H00000000"
        Me.ToolTip1.SetToolTip(Me.BufferEnd, "end address for upload, download, save, and fill operations")
        '
        '_RangeOption_0
        '
        Me._RangeOption_0.BackColor = System.Drawing.SystemColors.Control
        Me._RangeOption_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._RangeOption_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RangeOption_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RangeOption.SetIndex(Me._RangeOption_0, CType(0, Short))
        Me._RangeOption_0.Location = New System.Drawing.Point(40, 43)
        Me._RangeOption_0.Name = "_RangeOption_0"
        Me._RangeOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._RangeOption_0.Size = New System.Drawing.Size(105, 17)
        Me._RangeOption_0.TabIndex = 14
        Me._RangeOption_0.TabStop = True
        Me._RangeOption_0.Text = "Entire Buffer"
        Me.ToolTip1.SetToolTip(Me._RangeOption_0, "select if upload, download, save, and fill are applied to the entire RAM memory")
        Me._RangeOption_0.UseVisualStyleBackColor = False
        '
        '_RangeOption_1
        '
        Me._RangeOption_1.BackColor = System.Drawing.SystemColors.Control
        Me._RangeOption_1.Checked = True
        Me._RangeOption_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._RangeOption_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RangeOption_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RangeOption.SetIndex(Me._RangeOption_1, CType(1, Short))
        Me._RangeOption_1.Location = New System.Drawing.Point(40, 19)
        Me._RangeOption_1.Name = "_RangeOption_1"
        Me._RangeOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._RangeOption_1.Size = New System.Drawing.Size(105, 17)
        Me._RangeOption_1.TabIndex = 13
        Me._RangeOption_1.TabStop = True
        Me._RangeOption_1.Text = "Selected Range"
        Me.ToolTip1.SetToolTip(Me._RangeOption_1, "select if upload, download, save, and fill are applied to the selected address range only")
        Me._RangeOption_1.UseVisualStyleBackColor = False
        '
        'FillButton
        '
        Me.FillButton.BackColor = System.Drawing.SystemColors.Control
        Me.FillButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FillButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FillButton.Location = New System.Drawing.Point(576, 552)
        Me.FillButton.Name = "FillButton"
        Me.FillButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FillButton.Size = New System.Drawing.Size(105, 33)
        Me.FillButton.TabIndex = 10
        Me.FillButton.Text = "Fill Buffer"
        Me.ToolTip1.SetToolTip(Me.FillButton, "fill the buffer with the value defined below")
        Me.FillButton.UseVisualStyleBackColor = False
        '
        'FillVal
        '
        Me.FillVal.AcceptsReturn = True
        Me.FillVal.BackColor = System.Drawing.SystemColors.Window
        Me.FillVal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FillVal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FillVal.Location = New System.Drawing.Point(656, 592)
        Me.FillVal.MaxLength = 2
        Me.FillVal.Name = "FillVal"
        Me.FillVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FillVal.Size = New System.Drawing.Size(25, 20)
        Me.FillVal.TabIndex = 9
        Me.FillVal.Text = "FF"
        Me.ToolTip1.SetToolTip(Me.FillVal, "value used when filling the buffer ")
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.SystemColors.Control
        Me.LoadButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadButton.Location = New System.Drawing.Point(16, 552)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadButton.Size = New System.Drawing.Size(105, 33)
        Me.LoadButton.TabIndex = 3
        Me.LoadButton.Text = "Load Hex File"
        Me.ToolTip1.SetToolTip(Me.LoadButton, "select and load a hex file into the buffer")
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'UploadButton
        '
        Me.UploadButton.BackColor = System.Drawing.SystemColors.Control
        Me.UploadButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.UploadButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UploadButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UploadButton.Location = New System.Drawing.Point(240, 552)
        Me.UploadButton.Name = "UploadButton"
        Me.UploadButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UploadButton.Size = New System.Drawing.Size(105, 33)
        Me.UploadButton.TabIndex = 2
        Me.UploadButton.Text = "Upload to RAM"
        Me.ToolTip1.SetToolTip(Me.UploadButton, "upload the buffer into the device RAM memory")
        Me.UploadButton.UseVisualStyleBackColor = False
        '
        'DownloadButton
        '
        Me.DownloadButton.BackColor = System.Drawing.SystemColors.Control
        Me.DownloadButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.DownloadButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownloadButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DownloadButton.Location = New System.Drawing.Point(352, 552)
        Me.DownloadButton.Name = "DownloadButton"
        Me.DownloadButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DownloadButton.Size = New System.Drawing.Size(105, 33)
        Me.DownloadButton.TabIndex = 1
        Me.DownloadButton.Text = "Download RAM"
        Me.ToolTip1.SetToolTip(Me.DownloadButton, "download the device RAM memory into the buffer")
        Me.DownloadButton.UseVisualStyleBackColor = False
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.SystemColors.Control
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveButton.Location = New System.Drawing.Point(464, 552)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaveButton.Size = New System.Drawing.Size(105, 33)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = "Save Hex File"
        Me.ToolTip1.SetToolTip(Me.SaveButton, "save the buffer into a hex file")
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'BufferWindow
        '
        Me.BufferWindow.BackColor = System.Drawing.SystemColors.Window
        Me.BufferWindow.Controls.Add(Me._HexText_31)
        Me.BufferWindow.Controls.Add(Me._Address_31)
        Me.BufferWindow.Controls.Add(Me._Cell_511)
        Me.BufferWindow.Controls.Add(Me._Cell_510)
        Me.BufferWindow.Controls.Add(Me._Cell_509)
        Me.BufferWindow.Controls.Add(Me._Cell_508)
        Me.BufferWindow.Controls.Add(Me._Cell_507)
        Me.BufferWindow.Controls.Add(Me._Cell_506)
        Me.BufferWindow.Controls.Add(Me._Cell_505)
        Me.BufferWindow.Controls.Add(Me._Cell_504)
        Me.BufferWindow.Controls.Add(Me._Cell_503)
        Me.BufferWindow.Controls.Add(Me._Cell_502)
        Me.BufferWindow.Controls.Add(Me._Cell_501)
        Me.BufferWindow.Controls.Add(Me._Cell_500)
        Me.BufferWindow.Controls.Add(Me._Cell_499)
        Me.BufferWindow.Controls.Add(Me._Cell_498)
        Me.BufferWindow.Controls.Add(Me._Cell_497)
        Me.BufferWindow.Controls.Add(Me._Cell_496)
        Me.BufferWindow.Controls.Add(Me._HexText_30)
        Me.BufferWindow.Controls.Add(Me._Address_30)
        Me.BufferWindow.Controls.Add(Me._Cell_495)
        Me.BufferWindow.Controls.Add(Me._Cell_494)
        Me.BufferWindow.Controls.Add(Me._Cell_493)
        Me.BufferWindow.Controls.Add(Me._Cell_492)
        Me.BufferWindow.Controls.Add(Me._Cell_491)
        Me.BufferWindow.Controls.Add(Me._Cell_490)
        Me.BufferWindow.Controls.Add(Me._Cell_489)
        Me.BufferWindow.Controls.Add(Me._Cell_488)
        Me.BufferWindow.Controls.Add(Me._Cell_487)
        Me.BufferWindow.Controls.Add(Me._Cell_486)
        Me.BufferWindow.Controls.Add(Me._Cell_485)
        Me.BufferWindow.Controls.Add(Me._Cell_484)
        Me.BufferWindow.Controls.Add(Me._Cell_483)
        Me.BufferWindow.Controls.Add(Me._Cell_482)
        Me.BufferWindow.Controls.Add(Me._Cell_481)
        Me.BufferWindow.Controls.Add(Me._Cell_480)
        Me.BufferWindow.Controls.Add(Me._HexText_29)
        Me.BufferWindow.Controls.Add(Me._Address_29)
        Me.BufferWindow.Controls.Add(Me._Cell_479)
        Me.BufferWindow.Controls.Add(Me._Cell_478)
        Me.BufferWindow.Controls.Add(Me._Cell_477)
        Me.BufferWindow.Controls.Add(Me._Cell_476)
        Me.BufferWindow.Controls.Add(Me._Cell_475)
        Me.BufferWindow.Controls.Add(Me._Cell_474)
        Me.BufferWindow.Controls.Add(Me._Cell_473)
        Me.BufferWindow.Controls.Add(Me._Cell_472)
        Me.BufferWindow.Controls.Add(Me._Cell_471)
        Me.BufferWindow.Controls.Add(Me._Cell_470)
        Me.BufferWindow.Controls.Add(Me._Cell_469)
        Me.BufferWindow.Controls.Add(Me._Cell_468)
        Me.BufferWindow.Controls.Add(Me._Cell_467)
        Me.BufferWindow.Controls.Add(Me._Cell_466)
        Me.BufferWindow.Controls.Add(Me._Cell_465)
        Me.BufferWindow.Controls.Add(Me._Cell_464)
        Me.BufferWindow.Controls.Add(Me._HexText_28)
        Me.BufferWindow.Controls.Add(Me._Address_28)
        Me.BufferWindow.Controls.Add(Me._Cell_463)
        Me.BufferWindow.Controls.Add(Me._Cell_462)
        Me.BufferWindow.Controls.Add(Me._Cell_461)
        Me.BufferWindow.Controls.Add(Me._Cell_460)
        Me.BufferWindow.Controls.Add(Me._Cell_459)
        Me.BufferWindow.Controls.Add(Me._Cell_458)
        Me.BufferWindow.Controls.Add(Me._Cell_457)
        Me.BufferWindow.Controls.Add(Me._Cell_456)
        Me.BufferWindow.Controls.Add(Me._Cell_455)
        Me.BufferWindow.Controls.Add(Me._Cell_454)
        Me.BufferWindow.Controls.Add(Me._Cell_453)
        Me.BufferWindow.Controls.Add(Me._Cell_452)
        Me.BufferWindow.Controls.Add(Me._Cell_451)
        Me.BufferWindow.Controls.Add(Me._Cell_450)
        Me.BufferWindow.Controls.Add(Me._Cell_449)
        Me.BufferWindow.Controls.Add(Me._Cell_448)
        Me.BufferWindow.Controls.Add(Me._HexText_27)
        Me.BufferWindow.Controls.Add(Me._Address_27)
        Me.BufferWindow.Controls.Add(Me._Cell_447)
        Me.BufferWindow.Controls.Add(Me._Cell_446)
        Me.BufferWindow.Controls.Add(Me._Cell_445)
        Me.BufferWindow.Controls.Add(Me._Cell_444)
        Me.BufferWindow.Controls.Add(Me._Cell_443)
        Me.BufferWindow.Controls.Add(Me._Cell_442)
        Me.BufferWindow.Controls.Add(Me._Cell_441)
        Me.BufferWindow.Controls.Add(Me._Cell_440)
        Me.BufferWindow.Controls.Add(Me._Cell_439)
        Me.BufferWindow.Controls.Add(Me._Cell_438)
        Me.BufferWindow.Controls.Add(Me._Cell_437)
        Me.BufferWindow.Controls.Add(Me._Cell_436)
        Me.BufferWindow.Controls.Add(Me._Cell_435)
        Me.BufferWindow.Controls.Add(Me._Cell_434)
        Me.BufferWindow.Controls.Add(Me._Cell_433)
        Me.BufferWindow.Controls.Add(Me._Cell_432)
        Me.BufferWindow.Controls.Add(Me._HexText_26)
        Me.BufferWindow.Controls.Add(Me._Address_26)
        Me.BufferWindow.Controls.Add(Me._Cell_431)
        Me.BufferWindow.Controls.Add(Me._Cell_430)
        Me.BufferWindow.Controls.Add(Me._Cell_429)
        Me.BufferWindow.Controls.Add(Me._Cell_428)
        Me.BufferWindow.Controls.Add(Me._Cell_427)
        Me.BufferWindow.Controls.Add(Me._Cell_426)
        Me.BufferWindow.Controls.Add(Me._Cell_425)
        Me.BufferWindow.Controls.Add(Me._Cell_424)
        Me.BufferWindow.Controls.Add(Me._Cell_423)
        Me.BufferWindow.Controls.Add(Me._Cell_422)
        Me.BufferWindow.Controls.Add(Me._Cell_421)
        Me.BufferWindow.Controls.Add(Me._Cell_420)
        Me.BufferWindow.Controls.Add(Me._Cell_419)
        Me.BufferWindow.Controls.Add(Me._Cell_418)
        Me.BufferWindow.Controls.Add(Me._Cell_417)
        Me.BufferWindow.Controls.Add(Me._Cell_416)
        Me.BufferWindow.Controls.Add(Me._HexText_25)
        Me.BufferWindow.Controls.Add(Me._Address_25)
        Me.BufferWindow.Controls.Add(Me._Cell_415)
        Me.BufferWindow.Controls.Add(Me._Cell_414)
        Me.BufferWindow.Controls.Add(Me._Cell_413)
        Me.BufferWindow.Controls.Add(Me._Cell_412)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
    End Sub
#End Region 
End Class
