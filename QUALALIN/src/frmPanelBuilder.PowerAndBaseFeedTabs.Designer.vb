Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackPowerIntL4 As QUALALIN.TDIPAD
    Friend WithEvents Ex_TackPowerIntL3 As QUALALIN.TDIPAD
    Friend WithEvents Ex_TackPowerIntL2 As QUALALIN.TDIPAD
    Friend WithEvents Ex_TackPowerIntL1 As QUALALIN.TDIPAD
    Friend WithEvents Ex_TackPowerIntL0 As QUALALIN.TDIPAD
    Friend WithEvents Tab_Page6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Ex_SolidPowerD4 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerD3 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerD2 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerD1 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerD0 As QUALALIN.TDIPAD
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Ex_SolidPowerIntD4 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerIntD3 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerIntD2 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerIntD1 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SolidPowerIntD0 As QUALALIN.TDIPAD
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Ex_MBaseFeedL0 As QUALALIN.TDIPAD
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
End Class
