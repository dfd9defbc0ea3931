Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private typeItem As cTypeStructure = New cTypeStructure


#Region " Declarations "

    Dim Dragging As Boolean = False

    Dim Pages(12) As RadioButton

    Dim Tab_Page(12) As TabControl

    Dim Outsidepanel(4) As Panel
    Dim Insidepanel(4) As Panel

    Dim outsidePic(4) As PictureBox

    Dim pnlLabel(4) As Panel

    Dim Ex_PBaseFrame(6) As PictureBox

    Dim Ex_MPBaseFrame(6) As PictureBox

    Dim Ex_AddFrame(4) As PictureBox

    Dim lblpanelpartnumber(4) As Label

    Dim lblAddOnNumber(4) As Label

    Dim Text_Note(2) As String

    Dim PanelOptions(3) As PictureBox

    Dim intTileInside(7) As Int16
    Dim intTileOutside(7) As Int16
    Dim boolFoundInside(7) As Boolean
    Dim boolFoundOutside(7) As Boolean
    Dim TileOn_InsideLevel(7) As Boolean
    Dim TileOn_OutsideLevel(7) As Boolean

#End Region

End Class
