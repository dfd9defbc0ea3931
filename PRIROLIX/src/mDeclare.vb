Option Strict Off
Option Explicit On

''' <summary>
''' The builder's globals, as QUALALIN's mDeclare holds them for its own line, typed to this line's
''' frame (cTSTPanel) and tile (TSTPAD). The project, type name and print selection globals that
''' the shared forms exchange are RALNONEX's mShared.
''' </summary>
Module mDeclare

    Public ColorColor(10) As System.Drawing.Color
    Public ColorText(10) As String
    Public cColor As cACADColor = New cACADColor
    Public cCursors As cCursor = New cCursor

    ''' <summary>StartPB sets this to Windir\PPTST.ini.</summary>
    Public strPathINI As String
    Public inifileName As String = "PPTST"
    Public STITLE As String = "ProjectPanel for Selrilia Transit"
    Public ShowOptionWindow As Boolean = True

    ''' <summary>The form y boundaries of the tile levels, set by SetupPanelLevel.</summary>
    Public Tile_Level0, Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6, Tile_Level7 As Integer
    Public Wait As Boolean = False
    ''' <summary>Set while a 30 or a 6 inch add-on, or a TPM42 add-on, is on the panel.</summary>
    Public bool30inchadded, bool6inchadded, TPXDAdded As Boolean

    Public cCopy As cCaptureScreen = New cCaptureScreen
    ''' <summary>The base frame (0) and its add-ons (1 to 4), created by StartPB.</summary>
    Public cPanel() As cTSTPanel
    ''' <summary>The fifteen tiles, created when the builder loads.</summary>
    Public cTile() As TSTPAD
    Public bmpPanelType As Bitmap

    Public Captured As Boolean
    Public strTag2 As String
    Public typeChanged As Boolean

    Public dsPanelTypes As DataSet

    Public importFileName As String

    Public boolViewPartNumber As Boolean
    Public selectedPanelIndex As Integer

End Module
