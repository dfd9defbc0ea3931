Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Drawing
Imports TLEDataAccessLib


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Ex_ArchGlazedCorridor30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedCorridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleArchGlazed24 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleArchGlazed15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleArchGlazed30 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_DoubleArchGlazedSymmetric15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleArchGlazedSymmetric24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleArchGlazedSymmetric30 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchDoubleGlazedCorridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchDoubleGlazedCorridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchDoubleGlazedCorridor30 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Tab_Page9 has a page of Ex_Architectural previews and a page of Ex_Architectural_corridor
    ''' previews. Their suffixes differ, so the two pages cannot be walked with one shared suffix
    ''' list.
    ''' </summary>
    Friend WithEvents Tab_Page9 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural0 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Architectural_corridor12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor45 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor36 As System.Windows.Forms.PictureBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label89 As System.Windows.Forms.Label

    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Tab_Page7 has one page with the door preview and a panel options picture.
    ''' </summary>
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Door As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOptions2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Tab_Page1 holds the acoustic and acoustic corridor previews on pages named Acoustic and
    ''' ASquare. Both use the same nine suffixes as the fabric sets.
    ''' </summary>
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    Friend WithEvents Acoustic As System.Windows.Forms.TabPage
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic0 As System.Windows.Forms.PictureBox
    Friend WithEvents ASquare As System.Windows.Forms.TabPage
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor2 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPreviewPanelType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGraphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatusbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOnTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowTip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The SIF submenu entries are separate menu items. When used as check marks, each holds its
    ''' own Checked state, and nothing here makes them exclusive.
    ''' </summary>
    Friend WithEvents mnuSIFOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFTag3SideLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFTag3Color As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSIFTAG2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSIFTag1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPanelOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRemoveTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRefresh As System.Windows.Forms.ToolStripMenuItem

#Region "Variables"

    ''' <summary>
    ''' Mouse and drag coordinates. As Integers they start at 0 and keep their last value until
    ''' overwritten.
    ''' </summary>
    Private mouseX As Integer
    Private mouseY As Integer
    Private DragX As Integer
    Private DragY As Integer
    Private m_Drag As Boolean

    ''' <summary>
    ''' False until set, like every Boolean field here.
    ''' </summary>
    Private newType As Boolean
    Private CurrentSelectedType As String     'used for the title text in the save type to panel label
    Private PrePanelFrameStyle As cTLEPanel.PanelFrameStyles     'the frame style before the options dialog

    ''' <summary>
    ''' Two stored heights. As Integers they hold 0 until assigned, so using them before that gives
    ''' a zero height.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer

    ''' <summary>
    ''' Stored left positions for the inside and outside layouts, 0 until assigned.
    ''' </summary>
    Private insidePanelLeft As Integer
    Private outsidePanelLeft As Integer

    ''' <summary>
    ''' View settings. They default to False, so every view option reads as off until code sets it.
    ''' </summary>
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewImgOnTile As Boolean
    Private boolViewTips As Boolean

    ''' <summary>
    ''' Two separate TAG1 flags. Both start False and are not linked by the declarations.
    ''' </summary>
    Private bool_TAG3_IsColor As Boolean
    Private bool_TAG1 As Boolean


    ''' <summary>
    ''' A String field that starts as Nothing, not an empty string.
    ''' </summary>
    Private strsifTag2 As String

    ''' <summary>
    ''' A Boolean that starts False.
    ''' </summary>
    Private Stack_Ok As Boolean

    ''' <summary>
    ''' IconGreen and IconRed are independent Booleans. Nothing in the declarations stops both from
    ''' being True at once.
    ''' </summary>
    Private IconGreen As Boolean
    Private IconRed As Boolean


    ''' <summary>
    ''' A Short holds values from -32768 to 32767, and arithmetic that leaves that range raises an
    ''' OverflowException when overflow checks are enabled.
    ''' </summary>
    Private Insert_Level As Short
    Private CtrL_Down As Boolean         'This flag is used to know if the Control key is down on a click of the mouse
    ''' <summary>
    ''' Ctrl_Insert and boolCTRL_OKPlace are separate flags from CtrL_Down. Each must be set and
    ''' cleared on its own.
    ''' </summary>
    Private Ctrl_Insert As Boolean
    Private boolCTRL_OKPlace As Boolean
    ''' <summary>
    ''' Starts at 0, which is also the first valid index of any zero-based array. The default alone
    ''' does not show whether an index has been captured.
    ''' </summary>
    Private Captured_Index As Integer

    ''' <summary>
    ''' Both Booleans start False.
    ''' </summary>
    Private FileOpened As Boolean
    Private boolShowColorGrade As Boolean

    ''' <summary>
    ''' A String that is Nothing until assigned.
    ''' </summary>
    Private ONString As String

    ''' <summary>
    ''' A Boolean, False at start, separate from the btCatalogView button's own Checked state.
    ''' </summary>
    Private boolCatalogView As Boolean

    ''' <summary>
    ''' Independent of any state in picTopTrimOption. The Boolean and the control are not bound to
    ''' each other.
    ''' </summary>
    Private TopTrimOption As Boolean

    ''' <summary>
    ''' A Boolean that starts False.
    ''' </summary>
    Private Preview As Boolean

    Private ListPriceTotal As String
    ''' <summary>
    ''' panelTop and panelLeft are Integers that start at 0, separate from the inside and outside
    ''' left positions declared above.
    ''' </summary>
    Private panelTop As Integer
    Private panelLeft As Integer

    ''' <summary>
    ''' An Integer index that starts at 0.
    ''' </summary>
    Private GlazedBackIndex As Integer

    ''' <summary>
    ''' Four independent Booleans, all False until set.
    ''' </summary>
    Private bool24inchadded As Boolean
    Private bool30inchadded As Boolean
    Private bool12inchadded As Boolean
    Private bool21inchadded As Boolean

    ''' <summary>
    ''' Typed as PanelTypes nested in cTLEPanel. As a field it starts at the type's default value
    ''' until assigned.
    ''' </summary>
    Private origType As cTLEPanel.PanelTypes

#End Region

End Class
