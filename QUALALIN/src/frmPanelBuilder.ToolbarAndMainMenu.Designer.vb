Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Protected WithEvents MnuToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPrintpreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents btPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPN As System.Windows.Forms.ToolStripButton
    Friend WithEvents btGraphic As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btCatalogView As System.Windows.Forms.ToolStripButton
    Friend WithEvents btOnTop As System.Windows.Forms.ToolStripButton
    Friend WithEvents btStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents btToolTip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents btHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents btExit As System.Windows.Forms.ToolStripButton

    Protected WithEvents mnuPopup_File As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuCOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRefresh As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents picStatusBarColor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel

    Protected WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator

    Friend WithEvents mnuGraphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatusbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOnTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowTip As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFTag3SideLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFTag3Color As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSIFTAG2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSIFTag1 As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuPanelOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRemoveTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuMatch As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuProperties As System.Windows.Forms.ToolStripMenuItem

    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
