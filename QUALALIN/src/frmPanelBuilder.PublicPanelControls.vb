Imports System.Data.OleDb


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Public, like the other picture and panel fields marked so, which lets outside code read or
    ''' replace it; replacing it moves any Handles-bound events to the new PictureBox.
    ''' </summary>
    Public WithEvents outsidePic_0 As System.Windows.Forms.PictureBox
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents outsidePic_1 As System.Windows.Forms.PictureBox
    Public WithEvents OutsidePanel_raceway As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Declared as a Panel, not a PictureBox, so only Panel members are available through this
    ''' field whatever its prefix suggests.
    ''' </summary>
    Public WithEvents picHeightBox As System.Windows.Forms.Panel
    ''' <summary>
    ''' These Public height labels can have their Text set by code outside this class, not only by
    ''' the form itself.
    ''' </summary>
    Public WithEvents lblTotalHeight As System.Windows.Forms.Label
    Public WithEvents lblBaseHeight As System.Windows.Forms.Label
    Public WithEvents LabelBaseHeight As System.Windows.Forms.Label
    Public WithEvents lblAddOnHeight As System.Windows.Forms.Label
    Public WithEvents LabelTotalHeight As System.Windows.Forms.Label
    Public WithEvents LabelStackHeight As System.Windows.Forms.Label
End Class
