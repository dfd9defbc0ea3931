Imports System
Imports System.Web
Imports System.Math
Imports System.Data.OleDb
Imports System.String

Imports NORLENO.SELNORELElements

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Declared Public, unlike its Friend neighbours, so code outside the assembly can reach this
    ''' label too.
    ''' </summary>
    Public WithEvents Label14 As System.Windows.Forms.Label
#End Region

End Class
