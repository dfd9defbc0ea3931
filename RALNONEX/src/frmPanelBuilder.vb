Option Strict Off
Option Explicit On

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents on every control field lets event handlers bind with Handles clauses; if a field
    ''' is reassigned, those handlers move to the new object and stop receiving events from the old
    ''' one.
    ''' </summary>
    Friend WithEvents pnlGroup As System.Windows.Forms.Panel
    ''' <summary>
    ''' Ten radio buttons with suffixes 0 to 9, declared out of numeric order; radio buttons that
    ''' share one parent container are mutually exclusive, so checking one unchecks the others.
    ''' </summary>
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_2 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_5 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_9 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_0 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_6 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_3 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' pnlDesign and pnlType are separate Panel fields; nothing in these declarations nests one
    ''' inside the other.
    ''' </summary>
    Friend WithEvents pnlDesign As System.Windows.Forms.Panel
    Friend WithEvents pnlType As System.Windows.Forms.Panel
    Friend WithEvents lblBottomIn As System.Windows.Forms.Label
    Friend WithEvents lblBottomOut As System.Windows.Forms.Label
    Friend WithEvents outsidePic_1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPanelOut1 As System.Windows.Forms.Label
    Friend WithEvents lblInside As System.Windows.Forms.Label
    Friend WithEvents lblOutside As System.Windows.Forms.Label
    Friend WithEvents InsidePanel_0 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Nine inside mark labels with suffixes 1 to 9 and no 0; the outside marks below use the same
    ''' numbering, so code that loops over either set by suffix starts at 1.
    ''' </summary>
    Friend WithEvents lblInMark9 As System.Windows.Forms.Label
    Friend WithEvents lblInMark8 As System.Windows.Forms.Label
    Friend WithEvents lblInMark6 As System.Windows.Forms.Label
    Friend WithEvents lblInMark7 As System.Windows.Forms.Label
    Friend WithEvents lblInMark1 As System.Windows.Forms.Label
    Friend WithEvents lblInMark2 As System.Windows.Forms.Label
    Friend WithEvents lblInMark5 As System.Windows.Forms.Label
    Friend WithEvents lblInMark4 As System.Windows.Forms.Label
    Friend WithEvents lblInMark3 As System.Windows.Forms.Label
    Friend WithEvents OutsidePanel_0 As System.Windows.Forms.Panel
    Friend WithEvents lblOutMark9 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark8 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark6 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark7 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark1 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark2 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark5 As System.Windows.Forms.Label
    Friend WithEvents outsidePic_0 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOutMark4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Inside this class the unqualified name Timer resolves to this field, not to the Visual Basic
    ''' Timer property, so any code needing seconds since midnight must qualify that property.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    ''' <summary>
    ''' A field named ToolTip shadows the type name in this class; referring to the type needs its
    ''' full namespace, as this declaration does.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' The status strip labels use suffixes 0, 7 and 8, plus picStatusBarColor, which is a
    ''' ToolStripStatusLabel despite its pic prefix.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents picStatusBarColor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuInsertTile As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Twenty-one fields of the namespace's RIEPAD type with suffixes 0 to 20; WithEvents lets
    ''' Handles clauses bind to whatever events that type declares.
    ''' </summary>
    Friend WithEvents Riepad0 As RALNONEX.RIEPAD
    Friend WithEvents Riepad1 As RALNONEX.RIEPAD
    Friend WithEvents Riepad2 As RALNONEX.RIEPAD
    Friend WithEvents Riepad3 As RALNONEX.RIEPAD
    Friend WithEvents Riepad4 As RALNONEX.RIEPAD
    Friend WithEvents Riepad5 As RALNONEX.RIEPAD
    Friend WithEvents Riepad6 As RALNONEX.RIEPAD
    Friend WithEvents Riepad7 As RALNONEX.RIEPAD
    Friend WithEvents Riepad8 As RALNONEX.RIEPAD
    Friend WithEvents Riepad9 As RALNONEX.RIEPAD
    Friend WithEvents Riepad10 As RALNONEX.RIEPAD
    Friend WithEvents Riepad11 As RALNONEX.RIEPAD
    Friend WithEvents Riepad12 As RALNONEX.RIEPAD
    Friend WithEvents Riepad13 As RALNONEX.RIEPAD
    Friend WithEvents Riepad14 As RALNONEX.RIEPAD
    Friend WithEvents Riepad15 As RALNONEX.RIEPAD
    Friend WithEvents Riepad16 As RALNONEX.RIEPAD
    Friend WithEvents Riepad17 As RALNONEX.RIEPAD
    Friend WithEvents Riepad18 As RALNONEX.RIEPAD
    Friend WithEvents Riepad19 As RALNONEX.RIEPAD
    Friend WithEvents Riepad20 As RALNONEX.RIEPAD
    Friend WithEvents mnuSelectAll As System.Windows.Forms.ToolStripMenuItem

	''' <summary>
	''' Being a Const, its value is inlined wherever it is read, so changing it changes every
	''' comparison that uses it.
	''' </summary>
	Const TILEDRIFTALLOWANCE As Integer = 3 'Allowable drift between picture tile coordinate and moving tile
    ''' <summary>
    ''' Fields declared with Dim at class level are Private. This String starts as Nothing, and the
    ''' Booleans after it start False until code sets them.
    ''' </summary>
    Dim CatalogReadPath As String
    Dim runcatalog As Boolean
	Dim boolCatalogView As Boolean
	'To flag that a tile has been dragged.

	'To determine location of mouse pointer when dragging items.
	Dim mouseX As Integer
	Dim mouseY As Integer

	'DragX and DragY are used in dragging items.
	'To determine location of form AFTER dragging to newest location.
	'Used to minimize the length a tile is moved.
	Dim DragX As Integer
	Dim DragY As Integer

	''' <summary>
	''' A separate field from Dragging above; setting either leaves the other unchanged, so code
	''' that reads both must keep them in step itself.
	''' </summary>
	Dim m_Drag As Boolean 'Flag to determine if tile is being dragged.
	Dim newType As Boolean

    ''' <summary>
    ''' Starts at 0, which is also the first valid index of a zero-based array, so the default alone
    ''' can't be told apart from a real selection of the first element.
    ''' </summary>
    Dim selectedPanelIndex As Integer

	''' <summary>
	''' These four Integers start at 0 and hold positions and heights only after code assigns them.
	''' </summary>
	Dim panelTop As Integer
	Dim panelLeft As Integer
	Dim HeightNoStatusbar As Integer
	Dim HeightStatusbar As Integer

	''' <summary>
	''' View-option flags that all start False, so each view option is off until code turns it on.
	''' </summary>
	Dim boolViewStatusBar As Boolean
	Dim boolAlwaysOnTop As Boolean
	Dim boolViewPartNumber As Boolean
	Dim boolViewImgOnTile As Boolean
	Dim boolViewTips As Boolean

	''' <summary>
	''' Two independent Booleans; nothing in their declarations ties either one to the tag menu
	''' items above.
	''' </summary>
	Dim bool_TAG3_IsColor As Boolean
	Dim bool_TAG1 As Boolean

	''' <summary>
	''' Starts as Nothing rather than an empty String; Visual Basic string operators and Len treat
	''' Nothing as empty, but .NET String instance methods called on it throw
	''' NullReferenceException.
	''' </summary>
	Dim strsifTag2 As String
	Dim boolReplaceExistFile As Boolean

	''' <summary>
	''' Two separate flags; nothing in their declarations stops both from being True, or both False,
	''' at once.
	''' </summary>
	Dim IconGreen As Boolean
	Dim IconRed As Boolean

	Dim FileOpened As Boolean


	''' <summary>
	''' Inside this class the name Preview refers to this Boolean field, not to any preview menu
	''' item or button.
	''' </summary>
	Dim Preview As Boolean

	Dim TopTrimOption As Boolean

	Dim Stack_Ok As Boolean

    ''' <summary>
    ''' A Short holds -32768 to 32767. With Option Strict Off an Integer such as 40000 converts to
    ''' it implicitly and throws OverflowException at run time.
    ''' </summary>
    Dim Insert_Level As Short

	Dim bool6InchAdded As Boolean

	Dim boolOverPanel As Boolean


	Dim bool_AutoBeam As Boolean

	''' <summary>
	''' Visual Basic identifiers ignore case, so CtrL_Down, CTRL_Down and ctrl_down all name this
	''' one field.
	''' </summary>
	Dim CtrL_Down As Boolean
	Dim Ctrl_Insert As Boolean
	''' <summary>
	''' Starts False, like the two Ctrl flags above it.
	''' </summary>
	Dim boolCTRL_OKPlace As Boolean

    Dim Captured_Index As Integer ' Temporary Variable for several things: CAtched/released tile index

	''' <summary>
	''' A total kept as a String. With Option Strict Off, arithmetic on it converts implicitly and
	''' throws InvalidCastException when the text isn't numeric, for example when it is empty.
	''' </summary>
	Dim ListPriceTotal As String
	''' <summary>
	''' An Integer that starts at 0 until code assigns a side to it.
	''' </summary>
	Dim OppositeSide As Integer

End Class
