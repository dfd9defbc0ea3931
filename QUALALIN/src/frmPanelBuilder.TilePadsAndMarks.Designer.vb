Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_FBaseFeedL0 As TDIPAD
    Friend WithEvents TDIPAD0 As TDIPAD
    Friend WithEvents Tdipad13 As TDIPAD
    Friend WithEvents Tdipad14 As TDIPAD
    Friend WithEvents Tdipad9 As TDIPAD
    Friend WithEvents Tdipad10 As TDIPAD
    Friend WithEvents Tdipad11 As TDIPAD
    Friend WithEvents Tdipad12 As TDIPAD
    Friend WithEvents Tdipad5 As TDIPAD
    Friend WithEvents Tdipad6 As TDIPAD
    Friend WithEvents Tdipad7 As TDIPAD
    Friend WithEvents Tdipad8 As TDIPAD
    Friend WithEvents Tdipad3 As TDIPAD
    Friend WithEvents Tdipad4 As TDIPAD
    Friend WithEvents Tdipad2 As TDIPAD
    Friend WithEvents Tdipad1 As TDIPAD
    Friend WithEvents MarkInside_3 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_2 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_1 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_3 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_2 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_1 As System.Windows.Forms.Label

End Class
