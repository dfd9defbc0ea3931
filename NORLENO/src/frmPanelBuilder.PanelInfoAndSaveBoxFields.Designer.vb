Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlGroup As System.Windows.Forms.Panel
    Friend WithEvents TabG_16 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_9 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_15 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_14 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_13 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_11 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_2 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_6 As System.Windows.Forms.RadioButton
    Friend WithEvents fraPanelInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lstPanelPartnumber As System.Windows.Forms.ListBox
    Friend WithEvents pnlTileProperty As System.Windows.Forms.Panel
    Friend WithEvents lblPropPanelPartnum As System.Windows.Forms.Label
    Friend WithEvents lblPropPanelColor As System.Windows.Forms.Label
    Friend WithEvents lblPropPanelLocation As System.Windows.Forms.Label
    Friend WithEvents lblPropPanelWidth As System.Windows.Forms.Label
    Friend WithEvents lblPropPanelHeight As System.Windows.Forms.Label
    Friend WithEvents lblPropPanelLevel As System.Windows.Forms.Label
    Friend WithEvents lblPropPanelSide As System.Windows.Forms.Label
    Friend WithEvents lblPropPanelType As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtTag2 As System.Windows.Forms.TextBox
    Friend WithEvents fraSave As System.Windows.Forms.GroupBox
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    Friend WithEvents btnSaveType As System.Windows.Forms.Button
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_5 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_0 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_10 As System.Windows.Forms.RadioButton
End Class
