Imports Microsoft.VisualBasic.FileIO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Variable Declarations"

    ''' <summary>
    ''' Being Private, the container field is reachable only from this class, unlike the Friend
    ''' control fields declared after it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Friend WithEvents field can be reached by any code in the same assembly, and methods can
    ''' bind to its events with Handles clauses. Assigning a new object to the field unhooks those
    ''' handlers from the old object and hooks them to the new one. This includes Dorretor1 and the
    ''' other DORRETOR fields.
    ''' </summary>
    Friend WithEvents Dorretor1 As DORRETOR


    Friend WithEvents TabG_7 As RadioButton
    Friend WithEvents TabG_5 As RadioButton
    Friend WithEvents TabG_4 As RadioButton
    Friend WithEvents TabG_0 As RadioButton
    Friend WithEvents TabG_10 As RadioButton
    Friend WithEvents TabG_8 As RadioButton
    Friend WithEvents TabG_3 As RadioButton
    Friend WithEvents pnlDesign As Panel
    Friend WithEvents pnlType As Panel
    Friend WithEvents lblPanelType As Label
    Friend WithEvents outsidePic_1 As PictureBox
    Friend WithEvents lblPanelOut1 As Label
    Friend WithEvents outsidePic_2 As PictureBox
    Friend WithEvents lblPanelOut2 As Label
    Friend WithEvents lblInside As Label
    Friend WithEvents outsidePic_3 As PictureBox
    Friend WithEvents lblPanelOut3 As Label
    Friend WithEvents lblOutside As Label
    Friend WithEvents outsidePic_4 As PictureBox
    Friend WithEvents lblPanelOut4 As Label
    Friend WithEvents InsidePanel_raceway As Panel
    ''' <summary>
    ''' Dorretor2 to Dorretor14, with Dorretor0 and Dorretor1, make fifteen separate DORRETOR fields
    ''' numbered 0 to 14. None of them is an array element.
    ''' </summary>
    Friend WithEvents Dorretor2 As DORRETOR
    Friend WithEvents Dorretor3 As DORRETOR
    Friend WithEvents Dorretor4 As DORRETOR
    Friend WithEvents Dorretor5 As DORRETOR
    Friend WithEvents Dorretor6 As DORRETOR
    Friend WithEvents Dorretor7 As DORRETOR
    Friend WithEvents Dorretor8 As DORRETOR
    Friend WithEvents Dorretor9 As DORRETOR
    Friend WithEvents Dorretor10 As DORRETOR
    Friend WithEvents Dorretor11 As DORRETOR
    Friend WithEvents Dorretor12 As DORRETOR
    Friend WithEvents Dorretor13 As DORRETOR
    Friend WithEvents Dorretor14 As DORRETOR
    Friend WithEvents Dorretor0 As DORRETOR
    Friend WithEvents pnlLabel0 As Panel
    Friend WithEvents pnlTopTrim As Panel
    Friend WithEvents Label155 As Label
    Friend WithEvents Label156 As Label
    Friend WithEvents Label157 As Label
    Friend WithEvents Label158 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label168 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Label148 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents Label171 As Label
    Friend WithEvents Ex_Whiteboard4 As PictureBox
    Friend WithEvents Label172 As Label
    Friend WithEvents Ex_Whiteboard3 As PictureBox
    ''' <summary>
    ''' mnuSelectAll is a single item with no C-prefixed namesake among these fields.
    ''' </summary>
    Friend WithEvents mnuSelectAll As ToolStripMenuItem
    Friend WithEvents Label173 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label77 As Label
    ''' <summary>
    ''' Names differ in number here: mnuRemoveSpecials and mnuMakeSpecials are plural, while
    ''' mnuCRemoveSpecial and mnuCSpecial are singular. Each is its own object, so code must use the
    ''' exact name.
    ''' </summary>
    Friend WithEvents mnuRemoveSpecials As ToolStripMenuItem
    Friend WithEvents mnuCRemoveSpecial As ToolStripMenuItem
    Friend WithEvents mnuCSpecial As ToolStripMenuItem
    Friend WithEvents mnuMakeSpecials As ToolStripMenuItem
#End Region

#Region "BCT_Definition"


    ''' <summary>
    ''' Being Const, the value is fixed at compile time and every use sees 3. It cannot be changed
    ''' at run time.
    ''' </summary>
    Const TILEDRIFTALLOWANCE As Integer = 3

    Private mouseX As Integer   'Local Variable to identify the x-coordinate 
    Private mouseY As Integer   'Local Variable to identify the y-coordinate 

    ''' <summary>
    ''' DragX, DragY and m_Drag are separate from mouseX, mouseY and Dragging. Both sets start at
    ''' zero and False, and updating one set leaves the other unchanged.
    ''' </summary>
    Private DragX As Integer
    Private DragY As Integer
    Private m_Drag As Boolean

    ''' <summary>
    ''' Starts as False on each new form instance until code sets it.
    ''' </summary>
    Private newType As Boolean
    ''' <summary>
    ''' cboTypes is declared as a ComboBox, not a ListBox. The field starts as Nothing rather than
    ''' an empty string until assigned.
    ''' </summary>
    Private CurrentSelectedType As String ' Save the current type selected in the LISTBOX (cboTypes).

    ''' <summary>
    ''' Both heights start at 0 until assigned. A form height read from them before that would be
    ''' zero.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer
    ''' <summary>
    ''' These two lefts are distinct from panelLeft in the catalogue block. Each Integer starts at
    ''' 0.
    ''' </summary>
    Private insidePanelLeft As Integer
    Private outsidePanelLeft As Integer

    ''' <summary>
    ''' The four view flags start False. They are separate from menu items and buttons of like name,
    ''' such as mnuStatusbar, btStatus and mnuOnTop, so the two stay in step only where code sets
    ''' both.
    ''' </summary>
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewImgOnTile As Boolean
    Private boolViewTips As Boolean


    'Tag 1 varaibles
    Private bool_TAG3_IsColor As Boolean
    ''' <summary>
    ''' Paired with bool_TAG3_IsColor. Both start False and can be set independently of each other.
    ''' </summary>
    Private bool_TAG1 As Boolean

    ' **** Control Arrays



    ''' <summary>
    ''' Starts False on each new form instance until code sets it.
    ''' </summary>
    Private boolReplaceExistFile As Boolean
    ''' <summary>
    ''' strsifTag2 starts as Nothing and is independent of the txtTag2 text box.
    ''' </summary>
    Private strsifTag2 As String
    ''' <summary>
    ''' Starts False until code sets it.
    ''' </summary>
    Private Stack_Ok As Boolean

    'System Setup
    Private IconGreen As Boolean
    ''' <summary>
    ''' IconGreen and IconRed are two independent Booleans. Nothing in these declarations stops both
    ''' from being True at once.
    ''' </summary>
    Private IconRed As Boolean
    'Panel Working Placement Variables:
    Private Insert_Level As Short
    'Flags
    Private CtrL_Down As Boolean
    ''' <summary>
    ''' The Ctrl flags start False, and Captured_Index starts at 0. Zero is also a valid index in a
    ''' zero-based array.
    ''' </summary>
    Private Ctrl_Insert As Boolean
    Private boolCTRL_OKPlace As Boolean
    Private Captured_Index As Integer
    'Pocket Variables
    'Panel Working Flags:

    ''' <summary>
    ''' Starts False on each new form instance until code sets it.
    ''' </summary>
    Private FileOpened As Boolean

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''' CATALOG VIEW RELATED VARIABLES BEGIN ''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private boolCatalogView As Boolean
    ''' <summary>
    ''' runcatalog and Preview start False. Preview is a Boolean field, separate from the
    ''' btPrintPreview and mnuPrintPreview controls.
    ''' </summary>
    Private runcatalog As Boolean
    Private Preview As Boolean
    ''' <summary>
    ''' Boolean field separate from the picTopTrimOption picture and the pnlTopTrim panel.
    ''' </summary>
    Private TopTrimOption As Boolean

    ''' <summary>
    ''' The list price total is held as a String, so summing prices needs conversion to a numeric
    ''' type and back.
    ''' </summary>
    Private ListPriceTotal As String
    'begin ********************* Catalog View *************************************
    Private panelTop As Integer
    ''' <summary>
    ''' panelTop and panelLeft start at 0. They are separate from insidePanelLeft and
    ''' outsidePanelLeft.
    ''' </summary>
    Private panelLeft As Integer
    ''' <summary>
    ''' Starts at 0 until assigned. Zero is also a valid zero-based index.
    ''' </summary>
    Private GlazedBackIndex As Integer

#End Region

End Class
