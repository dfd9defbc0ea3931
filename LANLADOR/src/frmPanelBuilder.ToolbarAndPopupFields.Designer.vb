Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPN As System.Windows.Forms.ToolStripButton
    Friend WithEvents btGraphic As System.Windows.Forms.ToolStripButton
    Friend WithEvents btCatalogView As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btOnTop As System.Windows.Forms.ToolStripButton
    Friend WithEvents btStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents btToolTip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents btHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents btExit As System.Windows.Forms.ToolStripButton
    Protected WithEvents mnuPopupPanel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuCPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCatalogView_Panel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCSpecial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCRemoveSpecial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCRemoveTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Protected WithEvents mnuPopupTile As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuTileColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTileToDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDefaultToTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCatalogView_Tile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMakeSpecials As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents munRemoveSpecials As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuInsertTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInput As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTileProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents picStatusBarColor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pnlGroup As System.Windows.Forms.Panel
    Friend WithEvents TabG_11 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_2 As System.Windows.Forms.RadioButton

End Class
