Option Strict Off
Option Explicit On

Imports System.Drawing
Module mDeclare

    ''' <summary>
    ''' Matches the Windows path-length limit of 260 characters.
    ''' </summary>
    Public Const MAX_PATH As Integer = 260
    Public Const TILEDRIFTALLOWANCE As Integer = 3

    '**** Colors ****
    '** ACAD Color **
    Public ACAD_Color_Red As System.Drawing.Color
    Public ACAD_Color_Yellow As System.Drawing.Color
    Public ACAD_Color_Green As System.Drawing.Color
    Public ACAD_Color_Cyan As System.Drawing.Color
    Public ACAD_Color_Blue As System.Drawing.Color
    Public ACAD_Color_Magenta As System.Drawing.Color
    Public ACAD_Color_White As System.Drawing.Color

    '** Color **
    Public ColorColor(10) As System.Drawing.Color
    Public ColorText(10) As String
    Public txtColor(10) As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Has 256 slots, indexes 0 to 255.
    ''' </summary>
    Public ACAD_Color(255) As System.Drawing.Color
    ''' <summary>
    ''' Created when the module is first used; StartPB calls SetACADColors on it as its last startup
    ''' step.
    ''' </summary>
    Public cColor As cACADColor = New cACADColor

    Public cCursors As cCursor = New cCursor

    ''' <summary>
    ''' StartPB sets this to the Windows directory, a backslash, inifileName and ".ini", for example
    ''' Windir\PPTDI.ini.
    ''' </summary>
    Public strPathINI As String
    ''' <summary>
    ''' Also passed as the first argument of both INI_Write calls in StartPB, so changing it moves
    ''' the settings file and changes that argument too.
    ''' </summary>
    Public inifileName As String = "PPTDI"
    Public STITLE As String = "ProjectPanel for District"

    ''' <summary>
    ''' Starts True. The tray dialog loads its checkbox from this value and writes it back only when
    ''' OK is pressed.
    ''' </summary>
    Public ShowOptionWindow As Boolean = True


    Public CurrentSelectedType As String

    Public Tile_Level0 As Integer
    Public Tile_Level1 As Integer
    Public Tile_Level2 As Integer
    Public Tile_Level3 As Integer
    Public Tile_Level4 As Integer
    Public Tile_Level5 As Integer
    Public Tile_Level6 As Integer
    Public Wait As Boolean = False

    Public cCopy As cCaptureScreen = New cCaptureScreen
    ''' <summary>
    ''' Unsized until StartPB reallocates it to five entries, 0 to 4, each created with Index equal
    ''' to its position.
    ''' </summary>
    Public cPanel() As cBELROLIOPanel
    ''' <summary>
    ''' The tray dialog writes into cTile(IntcurrentTile), so that entry must exist before its OK is
    ''' pressed, or the assignment throws a NullReferenceException.
    ''' </summary>
    Public cTile() As TDIPAD
    Public planSymbol2D As String
    Public planName2D As String
    Public bmpPanelType As Bitmap

    Public Panel_type As String
    Public str_Prj_Pnl_Name() As String
    Public TypeDescription() As String
    ''' <summary>
    ''' Holds two labels, indexes 0 and 1.
    ''' </summary>
    Public ColorLegend_Text(1) As Windows.Forms.Label
    Public Captured As Boolean
    Public strTag2 As String
    ''' <summary>
    ''' Set True by the tray dialog's OK. Nothing shown here resets it, including Cancel.
    ''' </summary>
    Public typeChanged As Boolean
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer

    Public dsPanelTypes As DataSet

    Public ImportingWidth As String
    Public ImportingIndex As Integer
    Public importFileName As String

    Public ViewOne As Boolean

    Public OptionGridData(,,) As String
    Public OptionGridRows() As Integer
    Public OptionGridRowHeight(,) As Integer
    Public OptionGridColWidth(,) As Integer
    Public boolViewPartNumber As Boolean
    Public selectedPanelIndex As Integer
    Public surfaceImage As Bitmap
    Public Fabric_Color_Legend(,) As String
    Public bStart As Boolean
    ''' <summary>
    ''' Copied from the tmpPath argument of StartPB.
    ''' </summary>
    Public sTempFilePath As String
    ''' <summary>
    ''' Filled by StartPB with the current user's My Documents folder.
    ''' </summary>
    Public sMyDocument As String


End Module
