Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region
End Class
