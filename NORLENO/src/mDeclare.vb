''' <summary>
''' Every Public field here is one shared global for the whole namespace. Initializers run once,
''' when the module is first used, and any code may overwrite the values later.
''' </summary>
Module mDeclare
    Public gMaxRange As Integer = 50
    Public StockOnlyError As Boolean
    Public AddSecondaryKitToOrderGuide As Boolean
    Public LastManufactureString As String
    Public LastProductString As String
    Public OGAddOnCount As Integer
    Public EachCount As Integer
    Public EachRemaining As Integer
    Public EachNumber As Integer
    Public SameInches As Boolean
    Public ItemCount As Integer
    Public iMultipleFramesLimit As Integer = 4
    Public TotalOGCount As Integer
    Public TotalOGAddItes As Integer
    Public CheckCount As Integer = 0
    Public TotalItem As Integer = 0
    Public TotalItemAddOns As Integer = 0
    Public TotalPanel As Integer = 0
    Public TotalPanelAddOns As Integer = 0
    Public TotalCGAddOns As Integer = 0
    Public TotalTileAddons As Integer = 0
    Public AddPanelNumber As Integer = 0
    Public ItemRow As Integer = 0
    Public ItemTwoIndex As Integer = 0
    Public Output As String
    Public STITLE As String = "ProjectPanel for Selrilia Leverage"
    Public iniFileName As String = "PPTLE"
    Public strPathINI As String
    ''' <summary>
    ''' cColor comes before NewPanel: a new cTLEPanel reads its default colour from it.
    ''' </summary>
    Public cColor As New cACADColor
    Public cCursors As New cCursor
    Public cCopy As New cCaptureScreen
    Public Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6 As Integer
    Public BaseBoardLevel As Integer
    Public ColorColor(10) As Color, ColorText(10) As String
    Public boolViewPartNumber As Boolean
    Public ShowOptionWindow As Boolean = True
    Public Wait As Boolean = False
    Public Captured As Boolean
    Public typeChanged As Boolean
    Public bmpPanelType As Bitmap
    Public importFileName As String
    Public dsPanelTypes As DataSet
    ''' <summary>Indexes of cCursors.customCursors: the drag cursor and the pointer over a tile.</summary>
    Public Enum CursorContants
        Place_Tile = 0
        mDefault = 2
    End Enum
    ''' <summary>The cPanel index whose type ConvertPanelHeight_STR_PH reads: the base frame.</summary>
    Public Enum FractionType
        Panel = 0
    End Enum
    ''' <summary>
    ''' NewPanel is created when the module initializes, so it is never Nothing at start. The other
    ''' object fields here stay Nothing until something assigns them.
    ''' </summary>
    Public NewPanel As New cTLEPanel
    ''' <summary>
    ''' f is declared with Dim, so it is private to this module, unlike the Public fields around it.
    ''' </summary>
    Dim f As String
    ''' <summary>
    ''' TLEX and TLEY are declared without a size, so they stay Nothing until something ReDims them.
    ''' </summary>
    Public TLEX() As TLEPAD
    Public TLEY() As TLEPAD
    Public ValidCount As Integer
    Public Default_Source As String
    Public Default_Database As String
    Public Default_User_Level As String
    Public Default_User As String
    Public Default_Password As String = ""
    Public Default_Bank As String = "CB"
    Public Default_Item_DataBase As String
    Public Default_Panel_DataBase As String
    Public Default_Material_DataBase As String
    Public Default_Tile_DataBase As String
    Public Default_Bullet_DataBase As String
    Public IConnectionString As String
    Public MainConnection As OleDb.OleDbConnection
    Public IDataAdapter As OleDb.OleDbDataAdapter
    Public IDataSet As DataSet
    Public PanForm As String = "MIP"
    Public TileForm As String = "don't know"
    Public FlexForm As String = "FNO"
    Public KitRequestMemoString As String = ""
    Public STPermission As Integer = 1
    Public AddServicePrice As Decimal
    Public ConnectionString As String = ""
    Public AdapterString As String = ""
    Public cnDB As OleDb.OleDbConnection
    ''' <summary>
    ''' The two DataSets exist from start-up, but their adapters stay Nothing until assigned, so an
    ''' adapter must be set before either DataSet is filled.
    ''' </summary>
    Public dsMaterialDB As New DataSet
    Public daMaterialDB As OleDb.OleDbDataAdapter
    Public dsMaterialDB2 As New DataSet
    Public daMaterialDB2 As OleDb.OleDbDataAdapter
    Public DragItemID As Integer = 0
    Public DragPanelID As Integer = 0
    Public VarGLBatch As String
    Public ValueXX As String
    Public ValueX1 As String
    Public ValueX2 As String
    Public ValueX3 As String
    Public ValueX4 As String
    Public ValueX5 As String
    Public ValueXY As String
    Public ValueX7 As String
    Public ValueX8 As String
    Public ValueX9 As String
    Public ValueX10 As String
    Public CurrentCount As Integer
    Public OClickN As Integer
    Public OClickC As Integer
    ' Arrays
    Public cTile(14) As TLEPAD
    ''' <summary>
    ''' VB array bounds are upper indices. cTile holds 15 tiles (0 to 14), and the special checks
    ''' scan all of them. cPanel holds 26 panels (0 to 25), and element 0 also carries the top trim
    ''' options and specials.
    ''' </summary>
    Public cPanel(25) As cTLEPanel
    ' Selection Controls
    Public selectedCadID As String
    Public selectedTileIndex As Integer
    ''' <summary>
    ''' MakeAddonSpecial and makeSpecialWidth read the panel at this index, so it must stay within 0
    ''' to 25.
    ''' </summary>
    Public selectedPanelIndex As Integer
    Public selectedItemIndex As Integer
    Public selectedGroupIndex As Integer
    Public selectedGroupID As String
    Public selectedPanelName As String
    Public selectedFrames As Integer
    Public selectedPanelModules As String
    Public selectedIMPanelDefault As String
    Public selectedTileName As String = ""
    Public selectedPanelRightBracketIndex As Integer
    Public selectedPanelLeftBracketIndex As Integer
    Public selectedPanelBracketSize As Integer = -1
    Public selectedOptionIndex As Integer
    Public selectedPercentageIndex As Integer
    Public selectedPercentage As Integer
    Public activeTile As Integer
    Public activePanel As Integer
    Public activeItem As Integer
    Public hitPanel As Integer
    Public hitTile As Integer
    Public hitItem As Integer
    Public activeXGroup As Integer
    Public activeYGroup As Integer
    Public DBasePath As String
    Public NewTile As TLEPAD
    Public Tile1 As TLEPAD
    Public Tile2 As TLEPAD

    Public Item_Update_Filter As String

    ' Counters
    Public itemCount2 As Integer = 0
    Public CollisionX As Integer
    Public CollisionY As Integer
    Public AddOnID As Integer

    ''' <summary>
    ''' These fields are declared As Object, so they are late bound and can hold any type.
    ''' </summary>
    Public FunctionValue As Object
    Public TileId As Object
    Public rsValue As Object
    Public Equal As Integer
    Public TotalEqual As Integer
    Public HookOn As Boolean = True
    Public ValueCharX As String
    Public ValueCharY As String
    Public ValueExtX As Object
    Public ValueExtY As Object
    Public TotalRowsSaveCounter As Integer
    Public ValuePR As Object
    Public itemFrameCounter As Integer
    Public ItemOptionCounter As Integer
    Public itemONLevelTotal As Integer
    Public SecondaryKit As Integer = 0
    Public ListCount As Integer
    Public EndTotal As Integer
    Public TotalOptions As Integer
    Public txtTotal As Integer
    Public SearchStringStart As Integer
    Public PartialStringNumberTotal As Integer
    Public PartialStringTotal As Integer
    Public PR As Object
    Public PL As Object
    Public PD As Object
    Public varGdata As String = ""
    Public activeMaterial As Integer
    Public activeMaterialdragged As Integer
    Public materialCounter As Integer
    Public currentMaterial As Integer = -10
    Public activeTop As Integer
    Public MaterialOptionGroupCount As Integer
    Public DBasePath1 As String
    Public OptionCode As String
    Public tiletype As TLEPAD.TileTypes = -1
    Public isSelected As Boolean
    ''' <summary>
    ''' temp1 and temp are both declared on this one line, and each starts as Nothing.
    ''' </summary>
    Public temp1 As TLEPAD = Nothing, temp As TLEPAD = Nothing

    Public selectedFrameIndex As Integer = 0
    ''' <summary>
    ''' It starts at 1, the lowest group-table index that ReadCatalogTempFile fills; index 0 of
    ''' those arrays is never copied.
    ''' </summary>
    Public selectedFrameGTableIndex As Integer = 1
    Public Placing As Boolean
    Public myTile As TLEPAD
    ''' <summary>
    ''' Rectangle is a structure, so New yields one whose location and size are all zero.
    ''' </summary>
    Public rectLoadTile As New Rectangle

    ' Array for option codes coloring
    Public OptionColorMatrix(6, 10) As String
End Module
