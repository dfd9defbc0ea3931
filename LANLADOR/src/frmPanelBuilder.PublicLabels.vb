Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Public rather than Friend, so code outside this assembly can also reach this label and bind
    ''' its events.
    ''' </summary>
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label108 As System.Windows.Forms.Label
    Public WithEvents Label95 As System.Windows.Forms.Label
End Class
