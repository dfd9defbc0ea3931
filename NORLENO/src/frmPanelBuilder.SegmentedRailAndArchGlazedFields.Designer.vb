Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Segmented3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Segmented0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Segmented1 As System.Windows.Forms.PictureBox
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents Label107 As System.Windows.Forms.Label
    Public WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents tbSegmentedrail As System.Windows.Forms.TabPage
    Friend WithEvents Paneloptions4 As System.Windows.Forms.PictureBox
    Public WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Ex_SegmentedRail2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SegmentedRail3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SegmentedRail0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SegmentedRail1 As System.Windows.Forms.PictureBox
    Public WithEvents Label189 As System.Windows.Forms.Label
    Public WithEvents Label190 As System.Windows.Forms.Label
    Public WithEvents Label191 As System.Windows.Forms.Label
    Public WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazed24 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ArchGlazed15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazed30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedSymmetric30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedSymmetric24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedSymmetric15 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_ArchGlazedCorridor15 As System.Windows.Forms.PictureBox
End Class
