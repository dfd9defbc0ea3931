''' <summary>
''' The tile control of the palette and the panel, the metric twin of the other parts' tiles
''' (TSTPAD, RIEPAD): it keeps the tile's type, height, placement, part number and option data.
''' ButtonColor colours the tile, Picture is its background image, and TileHeight sizes it: each
''' TileHeights value is the tile's height in pixels.
''' </summary>
Public Class TLE_EuroPad
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each tile gets its own SIF data object at construction, so tiles never share option data
    ''' through this field.
    ''' </summary>
    Public sifData As New cSifDataStructure.SIFDataStructure
    Public TileON_Counter As Integer
    Public GTable_Counter As Integer
    ''' <summary>
    ''' Declared without bounds, the array is Nothing until it is dimensioned, so indexing it before
    ''' then throws.
    ''' </summary>
    Public TileON_Level() As Integer
    Public Specials As cTLE_EuroPanel.SelriliaSpecials

    ''' <summary>
    ''' Enum fields start at zero, so a new tile's Type and Place_Type are None_PT and the other
    ''' enum fields hold their zero members.
    ''' </summary>
    Public Type, Place_Type As TileTypes
    Public Caption, PartNumber, ACADColor As String
    Public Complete, Imported, Placed As Boolean
    Public Index, Level, PlacedLevel, StackOnLevel As Short
    Public PlacedLeft, PlacedTop, TileBottom, VeritcalPosition As Integer
    Public PanelLocation, PlacedLocation As PanelLocations
    Public Placeable As PlacementConstants
    Public FinishStyle As TileFinishStyles
    Public GlazingFinish As GlazingFinishStyles
    Public InterationalPowerConfiguration As InternationalPowerConfigurations
    Public PowerConfiguration As PowerConfigurations
    Public Patterns As TilePatterns
    Public TileFrameStyle As TileFrameStyles
    Public WhiteBoardOption As WhiteBoardOptions

    Private Tile_Color As Color
    Private Tile_Image As Image
    Private Tile_Height As TileHeights

    Public Enum TileTypes
        None_PT = 0
    End Enum
    Public Enum PanelLocations
        PanelOutside = 0
    End Enum
    Public Enum PlacementConstants
        Place_Default = 0
    End Enum
    Public Enum TileFinishStyles
        None = 0
    End Enum
    Public Enum GlazingFinishStyles
        None = 0
    End Enum
    Public Enum InternationalPowerConfigurations
        None = 0
    End Enum
    Public Enum PowerConfigurations
        None = 0
    End Enum
    Public Enum TilePatterns
        None = 0
    End Enum
    Public Enum TileFrameStyles
        N = 0
    End Enum
    Public Enum WhiteBoardOptions
        None = 0
    End Enum
    ''' <summary>
    ''' The number in a name is not the pixel count: TH_30 sets the control's Height to 36, and
    ''' TH_114 sets it to 135.
    ''' </summary>
    Public Enum TileHeights
        TH_15 = 18
        TH_23 = 28
        TH_30 = 36
        TH_38 = 45
        TH_53 = 63
        TH_61 = 72
        TH_76 = 90
        TH_91 = 108
        TH_114 = 135
    End Enum

    Public Property ButtonColor() As Color
        Get
            Return Tile_Color
        End Get
        Set(ByVal Color As Color)
            ' The colour is kept in Tile_Color as well as applied, so a BackColor changed directly
            ' is not seen by the getter.
            Tile_Color = Color
            Me.BackColor = Color
        End Set
    End Property
    Public Property Picture() As Image
        Get
            Return Tile_Image
        End Get
        Set(ByVal Image As Image)
            ' This pairs the same way as ButtonColor: a BackgroundImage set elsewhere leaves
            ' Picture returning the last image given here.
            Tile_Image = Image
            Me.BackgroundImage = Image
        End Set
    End Property
    Public Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal Height As TileHeights)
            Tile_Height = Height
            ' The enum widens to Integer here, so TH_53 gives 63; a Height changed directly later
            ' leaves TileHeight reporting the old value.
            Me.Height = Tile_Height
        End Set
    End Property

End Class
