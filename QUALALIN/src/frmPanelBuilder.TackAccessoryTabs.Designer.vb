Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_TackL9 As TDIPAD
    Friend WithEvents Ex_TackL8 As TDIPAD
    Friend WithEvents Ex_TackL7 As TDIPAD
    Friend WithEvents Ex_TackL6 As TDIPAD
    Friend WithEvents Ex_TackL5 As TDIPAD
    Friend WithEvents Ex_TackL4 As TDIPAD
    Friend WithEvents Ex_TackL3 As TDIPAD
    Friend WithEvents Ex_TackL2 As TDIPAD
    Friend WithEvents Ex_TackL1 As TDIPAD
    Friend WithEvents Ex_TackL0 As TDIPAD
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessoryD0 As TDIPAD
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessoryL2 As TDIPAD
    Friend WithEvents Ex_AccessoryL1 As TDIPAD
    Friend WithEvents Ex_AccessoryL0 As TDIPAD
    Friend WithEvents Ex_IntPowerComm As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackPowerL4 As TDIPAD
    Friend WithEvents Ex_TackPowerL3 As TDIPAD
    Friend WithEvents Ex_TackPowerL2 As TDIPAD
    Friend WithEvents Ex_TackPowerL1 As TDIPAD
    Friend WithEvents Ex_TackPowerL0 As TDIPAD
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage

End Class
