Option Strict On
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms
''' <summary>
''' Holds the application-wide state shared by every module and form: the panel and tile arrays,
''' loaded data sets and grid tables, colour tables, project paths and startup settings. Nothing
''' here sets itself up beyond the declared defaults. StartPB fills cPanel, the INI path, the temp
''' path, the documents folder and the version, and other code reads and writes these fields
''' directly.
''' </summary>
Module mDeclare

    ''' <summary>
    ''' StartPB sizes this to two panels, indexes 0 and 1, each given its own Index.
    ''' </summary>
    Public cPanel() As cOBRELIAPanel
    Public cTile() As RIEPAD

    Public planSymbol2D, planName2D As String
    Public bmpPanelType As Bitmap
    Public Panel_type As String
    Public Fabric_Color_Legend(,) As String

    Public dsTypes As DataSet

    Public ImportingWidth As String
    Public ImportingIndex As Integer

    Public OptionGridData(,,) As String
    Public OptionGridRows() As Integer
    Public OptionGridRowHeight(,) As Integer
    Public OptionGridColWidth(,) As Integer

    Public surfaceImage As Bitmap

#Region " Creating a Tile Array "

    Public Tile_Level1 As Integer
    Public Tile_Level2 As Integer
    Public Tile_Level3 As Integer
    Public Tile_Level4 As Integer
    Public Tile_Level5 As Integer
    Public Tile_Level6 As Integer
    Public Tile_Level7 As Integer
    Public Tile_Level8 As Integer
    Public Tile_Level9 As Integer
    Public Tile_Level10 As Integer


#End Region

    Public STITLE As String = "ProjectPanel for IE"
    ''' <summary>
    ''' Serves both as the base name of the INI file in the Windows folder and as the section name
    ''' StartPB writes into.
    ''' </summary>
    Public iniFileName As String = "PPRIE"
    ''' <summary>
    ''' Upper bound 255 gives 256 entries, indexes 0 through 255.
    ''' </summary>
    Public ACAD_Color(255) As System.Drawing.Color
    Public txtColor(10) As TextBox
    Public cColor As New cACADColor
    Public cCursors As New cCursor
    Public cCopy As New cCaptureScreen
    Public cPrint As New cPrint
    ''' <summary>
    ''' Matches the Windows MAX_PATH limit on path length.
    ''' </summary>
    Public Const MAX_PATH As Integer = 260
    Public Const TILEDRIFTALLOWANCE As Integer = 3




    ''' <summary>
    ''' Bound 10 gives indexes 0 to 10; FabricColorLegend reads ColorText from 1 to 10 only.
    ''' </summary>
    Public ColorColor(10) As Color, ColorText(10) As String
    Public ColorLegend_Text(1) As Label
    Public boolViewPartNumber As Boolean
    Public ShowOptionWindow As Boolean = True
    Public Wait As Boolean = False


    ''' <summary>
    ''' WW is the whiteboard configuration that IncompleteOptions treats as having no options rather
    ''' than incomplete ones.
    ''' </summary>
    Public WhiteboardOption As RIEPAD.WhiteboardConfigurations = RIEPAD.WhiteboardConfigurations.WW
    Public AccessoryOption As RIEPAD.AccessoryConfigurations = RIEPAD.AccessoryConfigurations.AA


    Public ACAD_Color_Red As Color
    Public ACAD_Color_Yellow As Color
    Public ACAD_Color_Green As Color
    Public ACAD_Color_Cyan As Color
    Public ACAD_Color_Blue As Color
    Public ACAD_Color_Magenta As Color
    Public ACAD_Color_White As Color

    Public Captured As Boolean
    Public strTag2 As String
    Public typeChanged As Boolean
    Public BaseBoardLevel As Integer
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer

    Public importFileName As String
    Public ViewOne As Boolean
    Public SBMPower As RIEPAD.ServiceBeamPowerOptions

    Public myDocument As String
    Public CurrentSelectedType As String

    Public bStart As Boolean
    ''' <summary>
    ''' Set by StartPB from its argument.
    ''' </summary>
    Public sTempfilePath As String
    ''' <summary>
    ''' Built by StartPB from the Windows folder, a backslash, iniFileName and ".ini", then passed
    ''' to INI_Write.
    ''' </summary>
    Public strPathINI As String



End Module
