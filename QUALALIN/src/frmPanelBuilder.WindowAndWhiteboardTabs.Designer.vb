Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_SingleGlazedL1 As QUALALIN.TDIPAD
    Friend WithEvents Ex_SingleGlazedL0 As QUALALIN.TDIPAD
    Friend WithEvents tabDoubleGlazedL As System.Windows.Forms.TabPage
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazedL2 As QUALALIN.TDIPAD
    Friend WithEvents Ex_DoubleGlazedL5 As QUALALIN.TDIPAD
    Friend WithEvents Ex_DoubleGlazedL4 As QUALALIN.TDIPAD
    Friend WithEvents Ex_DoubleGlazedL3 As QUALALIN.TDIPAD
    Friend WithEvents Ex_DoubleGlazedL1 As QUALALIN.TDIPAD
    Friend WithEvents Ex_DoubleGlazedL0 As QUALALIN.TDIPAD
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardD3 As QUALALIN.TDIPAD
    Friend WithEvents Ex_WhiteboardD2 As QUALALIN.TDIPAD
    Friend WithEvents Ex_WhiteboardD1 As QUALALIN.TDIPAD
    Friend WithEvents Ex_WhiteboardD0 As QUALALIN.TDIPAD
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardL3 As QUALALIN.TDIPAD
    Friend WithEvents Ex_WhiteboardL2 As QUALALIN.TDIPAD
    Friend WithEvents Ex_WhiteboardL1 As QUALALIN.TDIPAD
    Friend WithEvents Ex_WhiteboardL0 As QUALALIN.TDIPAD
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents lblAddOnSGNumber5 As System.Windows.Forms.Label
    Friend WithEvents lblAddOnSGNumber4 As System.Windows.Forms.Label
End Class
