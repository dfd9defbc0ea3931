Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Form Declarations..............."

#End Region

End Class
