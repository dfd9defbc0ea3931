Option Explicit On
Option Strict On

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Runs designer setup on construction and frees designer components on disposal; its fields
    ''' hold fixed-size arrays of page, panel, picture and label controls, per-level inside and
    ''' outside tile counts and flags, the glazing finish and note text.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' Base disposal runs in Finally so it still happens if disposing the components
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

#Region "Constants"


#End Region

#Region "Member Variables"

    Private typeItem As New cTypeStructure

    ' Whether we are being dragged.
    Private Dragging As Boolean = False

    ''' <summary>
    ''' VB upper bounds are inclusive, so Pages(17) has 18 slots, 0 through 17.
    ''' </summary>
    Private Pages(17) As RadioButton
    Private Tab_Page(17) As TabControl
    Private Outsidepanel(3) As Panel
    Private Insidepanel(3) As Panel
    Private outsidePic(3) As PictureBox
    Private pnlLabel(3) As Panel
    Private Ex_Standard(4) As PictureBox
    Private Ex_Segmented(4) As PictureBox
    Private Ex_AddFrame(11) As PictureBox
    Private Ex_SegmentedRail(3) As PictureBox
    Private lblAddOnNumber(11) As Label
    Private lblPanelPartnumber(3) As Label
    Private Text_Note(2) As String
    Private PanelOptions(4) As PictureBox
    ''' <summary>
    ''' Inside and outside tile counts and their flag arrays share bounds 0 to 6, seven entries
    ''' each, so one index can address all six arrays alike.
    ''' </summary>
    Private intTileInside(6) As Short
    Private intTileOutside(6) As Short
    Private boolFoundInside(6) As Boolean
    Private boolFoundOutside(6) As Boolean
    Private TileOn_InsideLevel(6) As Boolean
    Private TileOn_OutsideLevel(6) As Boolean
    Private glazedFinish As TLEPAD.GlazingFinishStyles = TLEPAD.GlazingFinishStyles.None
    Private FloorTile(14) As Integer
    Private StackOn_Text As String = ""
#End Region

End Class
