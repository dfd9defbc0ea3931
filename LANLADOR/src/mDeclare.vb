Option Strict Off
Option Explicit On

''' <summary>
''' The state of the T/O/S builder that its forms and modules share: the panels and tiles, the
''' colours, the view settings and the data of the print and import jobs. StartPB fills cPanel.
''' The globals that the shared forms read too stand in RALNONEX.mShared, the settings file in
''' mProject.
''' </summary>
Module mDeclare

    Public cPanel() As cTOSPanel
    Public cTile() As TOSPAD

    Public STITLE As String = "ProjectPanel for T/O/S"

    Public cColor As cACADColor = New cACADColor
    Public cCursors As cCursor = New cCursor
    Public cCopy As cCaptureScreen = New cCaptureScreen
    Public ColorColor(10) As Color
    Public ColorText(10) As String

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

    Public selectedPanelIndex As Integer
    Public typeChanged As Boolean
    Public Wait As Boolean = False
    Public ShowOptionWindow As Boolean = True
    Public bool6InchAdded As Boolean
    Public boolViewPartNumber As Boolean
    Public Captured As Boolean
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer

    Public bmpPanelType As Bitmap

    Public importFileName As String
    Public dsPanelTypes As DataSet

End Module
