Option Strict On
Option Explicit On
Imports Microsoft.Win32
Imports LANLADOR.PBFunctions

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region
End Class
