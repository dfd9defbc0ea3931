Imports System.Reflection.Assembly
Imports System.Drawing.Printing.PrintDocument
Imports System.Drawing.Printing.PaperSize
Imports System.Reflection.BindingFlags
Imports Microsoft.VisualBasic.Strings

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new object to one detaches its
    ''' Handles-bound methods from the old object and attaches them to the new one. Setting the
    ''' field to Nothing leaves those handlers bound to nothing.
    ''' </summary>
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators only draw a divider. Their numbers, like those of the other ToolStripSeparator
    ''' fields, do not follow their order in this list, so a separator cannot be placed by its
    ''' number.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuGraphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatusbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOnTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowTip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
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
    ''' <summary>
    ''' This field has the same name as System.Windows.Forms.Timer, so inside the class the bare
    ''' name Timer means the field and the type must be written fully qualified, as these
    ''' declarations do. A Windows Forms timer raises Tick on the UI thread, so its handler can
    ''' touch controls directly. It raises nothing until Enabled is True or Start is called.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents btNew As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Several toolbar buttons share names with menu items, but each is a separate object with its
    ''' own Click event. Enabling, hiding or checking a button leaves the matching menu item as it
    ''' was, and the reverse holds too.
    ''' </summary>
    Friend WithEvents btOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSaveAs As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabG_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_9 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_6 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A GroupBox is itself a container, so radio buttons placed in it would form an exclusive
    ''' group of their own, apart from those in pnlGroup.
    ''' </summary>
    Friend WithEvents fraSave As System.Windows.Forms.GroupBox
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListBox reports SelectedIndex as -1 when nothing is selected, so any index into Items
    ''' taken from it must be checked for -1 first.
    ''' </summary>
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A ComboBox whose style lets the user type can hold Text that matches no item, so
    ''' SelectedIndex and Text cannot stand in for each other.
    ''' </summary>
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents btnSaveType As System.Windows.Forms.Button
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_5 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_0 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_10 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_3 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDesign As System.Windows.Forms.Panel
    Friend WithEvents pnlType As System.Windows.Forms.Panel
    Friend WithEvents pnlTopTrim As System.Windows.Forms.Panel
    Friend WithEvents lblTopTrimText As System.Windows.Forms.Label
    Friend WithEvents lblToptrim As System.Windows.Forms.Label
    Friend WithEvents picTopTrimOption As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLablel4 As System.Windows.Forms.Panel
    Friend WithEvents lblPanelOut4 As System.Windows.Forms.Label
    Friend WithEvents outsidePic_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLablel3 As System.Windows.Forms.Panel
    Friend WithEvents lblPanelOut3 As System.Windows.Forms.Label
    Friend WithEvents outsidePic_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLablel2 As System.Windows.Forms.Panel
    Friend WithEvents lblPanelOut2 As System.Windows.Forms.Label
    Friend WithEvents outsidePic_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlSideLabel As System.Windows.Forms.Panel
    Friend WithEvents lblOutside As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable7 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_SquarePro0 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_SquarePro7 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_SquarePro1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_SquarePro2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_SquarePro6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_SquarePro4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Ex_AcousticBase_SquarePro5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Ex_AcousticBase_SquarePro3 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Door As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOptions2 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
    Friend WithEvents tbPower As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Acoustic0 As System.Windows.Forms.PictureBox
    Friend WithEvents ABase As System.Windows.Forms.TabPage
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Base3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Base5 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Ex_Accessory1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Ex_Accessory0 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Ex_Grill1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Grill3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page0 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' As with Ex_Specia0, this name differs from the Ex_Flintwood0 and Ex_Flintwood1 pattern, so a
    ''' lookup built from "Ex_Flintwood" and a digit misses it.
    ''' </summary>
    Friend WithEvents Ex_Flintwoo3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Ex_Flintwood1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Ex_Flintwood0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Fifteen fields, Tospad0 through Tospad14, are typed LANLADOR.TOSPAD from this same namespace.
    ''' As WithEvents fields, they accept Handles clauses only for events that type declares.
    ''' Assigning a field to another object moves those handlers to it.
    ''' </summary>
    Friend WithEvents Tospad14 As LANLADOR.TOSPAD
    Friend WithEvents Tospad12 As LANLADOR.TOSPAD
    Friend WithEvents Tospad13 As LANLADOR.TOSPAD
    Friend WithEvents Tospad10 As LANLADOR.TOSPAD
    Friend WithEvents Tospad11 As LANLADOR.TOSPAD
    Friend WithEvents Tospad8 As LANLADOR.TOSPAD
    Friend WithEvents Tospad9 As LANLADOR.TOSPAD
    Friend WithEvents Tospad6 As LANLADOR.TOSPAD
    Friend WithEvents Tospad7 As LANLADOR.TOSPAD
    Friend WithEvents Tospad4 As LANLADOR.TOSPAD
    Friend WithEvents Tospad5 As LANLADOR.TOSPAD
    Friend WithEvents Tospad2 As LANLADOR.TOSPAD
    Friend WithEvents Tospad3 As LANLADOR.TOSPAD
    Friend WithEvents Tospad1 As LANLADOR.TOSPAD
    Friend WithEvents Tospad0 As LANLADOR.TOSPAD

    ''' <summary>
    ''' This is a compile-time constant, so each use is replaced by 3 when the class is built. It
    ''' cannot change at run time, and a new value takes effect only after a rebuild.
    ''' </summary>
    Private Const TILEDRIFTALLOWANCE As Integer = 3
    Private CatalogReadPath As String
    ''' <summary>
    ''' runcatalog and boolCatalogView are separate Booleans, so setting one never changes the
    ''' other. Code that needs them to agree must set both.
    ''' </summary>
    Private runcatalog As Boolean
    Private boolCatalogView As Boolean
    ''' <summary>
    ''' mouseX, mouseY, DragX and DragY are Integers, matching the X and Y of MouseEventArgs and
    ''' Point, so they take mouse coordinates without conversion. They start at 0, which is also a
    ''' real coordinate, so a value of 0 cannot by itself mark an unset position.
    ''' </summary>
    Private mouseX As Integer
    Private mouseY As Integer
    Private DragX As Integer
    Private DragY As Integer
    Private m_Drag As Boolean
    ''' <summary>
    ''' newType starts False, as does every Boolean field of the class until code assigns it.
    ''' </summary>
    Private newType As Boolean
    Private CurrentSelectedType As String
    ''' <summary>
    ''' panelTop and panelLeft are Integers like Control.Top and Control.Left, so stored positions
    ''' can be written back to a control without conversion.
    ''' </summary>
    Private panelTop As Integer
    Private panelLeft As Integer
    ''' <summary>
    ''' The two stored heights are separate Integers that start at 0. Any window size built from
    ''' them before they are assigned uses that 0.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer
    ''' <summary>
    ''' The view flags all start False. A form's TopMost, a StatusStrip's Visible and a ToolTip's
    ''' Active are separate properties, so any control property meant to match one of these flags
    ''' must be set alongside it.
    ''' </summary>
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewImgOnTile As Boolean
    Private boolViewTips As Boolean
    Private bool_TAG3_IsColor As Boolean
    Private bool_TAG1 As Boolean
    Private strsifTag2 As String
    Private boolReplaceExistFile As Boolean
    ''' <summary>
    ''' IconGreen and IconRed are independent, so both can be True at once unless code clears one
    ''' when it sets the other.
    ''' </summary>
    Private IconGreen As Boolean
    Private IconRed As Boolean
    Private FileOpened As Boolean
    Private Preview As Boolean
    ''' <summary>
    ''' TopTrimOption, Stack_Ok and boolLayIn start False. Nothing in these declarations ties any of
    ''' them to a control's state.
    ''' </summary>
    Private TopTrimOption As Boolean
    Private Stack_Ok As Boolean
    Private boolLayIn As Boolean
    ''' <summary>
    ''' As a Short, this field holds -32768 to 32767. Arithmetic that mixes it with Integer produces
    ''' an Integer, and storing a result outside that range back into it raises OverflowException
    ''' under VB's default overflow checking.
    ''' </summary>
    Private Insert_Level As Short
    ''' <summary>
    ''' Control.ModifierKeys gives the live state of the Ctrl key, while a stored flag keeps
    ''' whatever was last written. The flag can lag if the key is released while another window has
    ''' focus, because the form then receives no KeyUp.
    ''' </summary>
    Private CtrL_Down As Boolean
    Private Ctrl_Insert As Boolean
    Private boolCTRL_OKPlace As Boolean
    ''' <summary>
    ''' This field starts at 0, which is also the first index of a zero-based array. The default
    ''' therefore cannot be told apart from a real first element by value alone.
    ''' </summary>
    Private Captured_Index As Integer
    ''' <summary>
    ''' The total is held as a String rather than a number, so adding to it needs an explicit
    ''' conversion. It is Nothing until first assigned.
    ''' </summary>
    Private ListPriceTotal As String
    ''' <summary>
    ''' GlazedBackIndex starts at 0, a valid zero-based index, so it points at a first element until
    ''' code sets it otherwise.
    ''' </summary>
    Private GlazedBackIndex As Integer

End Class
