Partial Friend Class Flash_Buffer
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        Call InitializeComponent()
    End Sub 'New
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
		MyBase.Dispose(Disposing)
	End Sub
    Public WithEvents RunAddress As System.Windows.Forms.TextBox
    Public WithEvents Run_Button As System.Windows.Forms.Button
    Public WithEvents _ExeMode_0 As System.Windows.Forms.RadioButton
    Public WithEvents _ExeMode_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _RangeOption_1 As System.Windows.Forms.RadioButton
    Public WithEvents _RangeOption_0 As System.Windows.Forms.RadioButton
    Public WithEvents BufferEnd As System.Windows.Forms.TextBox
    Public WithEvents BufferStart As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents FillVal As System.Windows.Forms.TextBox
    Public WithEvents FillButton As System.Windows.Forms.Button
    Public WithEvents SaveButton As System.Windows.Forms.Button
    Public WithEvents DownloadButton As System.Windows.Forms.Button
    Public WithEvents UploadButton As System.Windows.Forms.Button
    Public WithEvents CalcButton As System.Windows.Forms.Button
    Public WithEvents LoadButton As System.Windows.Forms.Button
    Public WithEvents VScroll1 As System.Windows.Forms.VScrollBar
    Public WithEvents _HexText_31 As System.Windows.Forms.TextBox
    Public WithEvents _Address_31 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_511 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_510 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_509 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_508 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_507 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_506 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_505 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_504 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_503 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_502 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_501 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_500 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_499 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_498 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_497 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_496 As System.Windows.Forms.TextBox
    Public WithEvents _HexText_30 As System.Windows.Forms.TextBox
    Public WithEvents _Address_30 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_495 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_494 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_493 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_492 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_491 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_490 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_489 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_488 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_487 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_486 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_485 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_484 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_483 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_482 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_481 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_480 As System.Windows.Forms.TextBox
    Public WithEvents _HexText_29 As System.Windows.Forms.TextBox
    Public WithEvents _Address_29 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_479 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_478 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_477 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_476 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_475 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_474 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_473 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_472 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_471 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_470 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_469 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_468 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_467 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_466 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_465 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_464 As System.Windows.Forms.TextBox
    Public WithEvents _HexText_28 As System.Windows.Forms.TextBox
    Public WithEvents _Address_28 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_463 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_462 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_461 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_460 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_459 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_458 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_457 As System.Windows.Forms.TextBox
#End Region 
End Class
