' Declares the form's public inside, outside and raceway panels and two power labels as WithEvents
' fields, so other parts of the partial form and outside code can reach them and handle their
' events.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
#Region "Radio Buttons - All"
#End Region

#Region "Inside Panel 1"
	''' <summary>
	''' With WithEvents, handlers that use a Handles clause on this field follow whatever Panel
	''' object is currently assigned to it.
	''' </summary>
	Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
#End Region

#Region "Outside Panel 1"
	Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
#End Region

#Region "Inside Panel 2"
	Public WithEvents InsidePanel_2 As System.Windows.Forms.Panel
#End Region

#Region "Outside Panel 2"
	Public WithEvents OutsidePanel_2 As System.Windows.Forms.Panel
#End Region

#Region "Inside Panel 3"
#End Region

#Region "Outside Panel 3"
	Public WithEvents OutsidePanel_3 As System.Windows.Forms.Panel
#End Region

#Region "Outside Panel 4"
	Public WithEvents OutsidePanel_4 As System.Windows.Forms.Panel
#End Region

#Region "Raceway Inside Panel"
	Public WithEvents lblPowerIn As System.Windows.Forms.Label
	Public WithEvents InsidePanel_4 As System.Windows.Forms.Panel
#End Region

#Region "Raceway Outside Panel"
	Public WithEvents OutsidePanel_raceway As System.Windows.Forms.Panel
	Public WithEvents lblPowerOut As System.Windows.Forms.Label

#End Region
End Class
