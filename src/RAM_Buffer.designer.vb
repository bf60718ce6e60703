Partial Class RAM_Buffer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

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
    Public WithEvents _Cell_456 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_455 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_454 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_453 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_452 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_451 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_450 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_449 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_448 As System.Windows.Forms.TextBox
    Public WithEvents _HexText_27 As System.Windows.Forms.TextBox
    Public WithEvents _Address_27 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_447 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_446 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_445 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_444 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_443 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_442 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_441 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_440 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_439 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_438 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_437 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_436 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_435 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_434 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_433 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_432 As System.Windows.Forms.TextBox
    Public WithEvents _HexText_26 As System.Windows.Forms.TextBox
    Public WithEvents _Address_26 As System.Windows.Forms.TextBox
End Class
