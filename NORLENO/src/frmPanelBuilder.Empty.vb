Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

End Class
