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

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private typeItem As New cTypeStructure

    Private Dragging As Boolean = False
    Private Pages(13) As RadioButton
    Private Tab_Page(13) As TabControl
    Private Outsidepanel(1) As Panel
    Private Insidepanel(1) As Panel

    Private outsidePic(1) As PictureBox
    Private Ex_Elevated_Wall(3) As PictureBox
    Private Ex_Flush_Wall(3) As PictureBox
    Private Ex_Convertible_Wall(3) As PictureBox
    Private Ex_AddOnWinDbl(5) As PictureBox
    Private Ex_AddOnWinSgl(5) As PictureBox
    Private Ex_FlushSglWindow(3) As PictureBox
    Private Ex_FlushDblWindow(3) As PictureBox
    Private Ex_ElevatedDblWindow(3) As PictureBox
    Private Ex_ElevatedSglWindow(3) As PictureBox

    Private lblPanelPartnumber(1) As Label
    Private lblAddOnDGNumber(5) As Label
    Private lblAddOnSGNumber(5) As Label

    Private Text_Note(2) As String
    Private SolidD(9) As TDIPAD
    Private FullHeightSolidD(2) As TDIPAD
    Private SolidPowerD(4) As TDIPAD
    Private SolidPowerIntD(4) As TDIPAD
    Private TackableD(6) As TDIPAD
    Private AccessoryD(0) As TDIPAD
    Private WindowSingleD(5) As TDIPAD
    Private WindowDoubleD(5) As TDIPAD
    Private WhiteboardD(3) As TDIPAD

    Private MetalL(9) As TDIPAD
    Private MetalPowerL(4) As TDIPAD
    Private MetalPowerIntL(4) As TDIPAD
    Private TackableL(9) As TDIPAD
    Private TackablePowerL(4) As TDIPAD
    Private TackablePowerIntL(4) As TDIPAD
    Private WhiteboardL(3) As TDIPAD
    Private AccessoryL(2) As TDIPAD
    Private MetalBaseFeedL(0) As TDIPAD
    Private FabricBaseFeedL(0) As TDIPAD
    Private WindowSingleL(5) As TDIPAD
    Private WindowDoubleL(5) As TDIPAD

    Private SpecialD(9) As TDIPAD
    Private SpecialL(9) As TDIPAD

    Private intTileInside(6) As Short
    Private intTileOutside(6) As Short
    Private boolFoundInside(6) As Boolean
    Private boolFoundOutside(6) As Boolean

    Private TileOn_InsideLevel(6) As Boolean
    Private TileOn_OutsideLevel(6) As Boolean

    Private InsideLevel_Height(6) As TDIPAD.TileHeights
    Private OutsideLevel_Height(6) As TDIPAD.TileHeights

    Public MarkOutside(3) As Label
    Public MarkInside(3) As Label

End Class
