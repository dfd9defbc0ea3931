Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents ex_Metal_Power3 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page17 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage42 As System.Windows.Forms.TabPage
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FS7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FS4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FS9 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FS11 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage43 As System.Windows.Forms.TabPage
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FSC7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FSC4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FSC9 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FSC11 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page16 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label286 As System.Windows.Forms.Label

End Class
