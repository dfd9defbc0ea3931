''' <summary>
''' Holds one panel tile as a draggable button whose type and height decide how it is drawn, while
''' the other enums and properties only store placement, power and whiteboard choices for other code
''' to read. Setting Type picks a material colour, derives ACADColor from that colour, and sets the
''' caption from TypeSTR, and setting TileHeight resizes the control. The constructor runs
''' InitializeComponent first, then gives the tile a default height and type. Moving the mouse over
''' picOption rebuilds the tooltip from sifData, Specials and the cTile entry at Index on every
''' move.
''' </summary>
Public Class TDIPAD
    Public sifData As New cSifDataStructure.SIFDataStructure()
    Public Specials As cSelriliaSpecials.OblaNia
    ''' <summary>
    ''' Each height value is three times the number in its name and becomes the control's pixel
    ''' height, so TH_24 = 72 makes the tile 72 pixels tall; TH_0 is 1, so a zero height still
    ''' leaves a one pixel tile.
    ''' </summary>
    Enum TileHeights
        TH_0 = 1
        TH_6 = 18
        TH_7 = 21
        TH_9 = 27
        TH_13 = 39
        TH_15 = 45
        TH_22 = 66
        TH_23 = 69
        TH_24 = 72
        TH_28 = 84
        TH_29 = 87
        TH_30 = 90
        TH_35 = 105
        TH_37 = 111
        TH_41 = 123
        TH_42 = 126
    End Enum
    ''' <summary>
    ''' Zero is the none member here and in the next three enums, so a field that was never set
    ''' reads as none.
    ''' </summary>
    Enum WhiteboardTrayOptions
        N = 0 ' none
        T   ' trim strip
    End Enum
    Enum PowerCommOrientations
        N = 0 'none
        C   'center
        L   'left
        R   'right
        B    'board
    End Enum
    Enum VertPowerCommOrientations
        N = 0 'none
        T   'trim strip
        B   'std board
        F   'value fold
    End Enum
    Enum InternationalPowerCutOuts
        None = 0
        Two_Cut_Out = 2
        Two_Cut_Out_One_Data = 3
        Four_Cut_Out = 4
    End Enum
    Enum PowerOutletConfigurations
        None = 0
        DulplexOutletPlusVDM_1 = 2
        DuplexOutletPlusVDM_2 = 4
    End Enum
    ''' <summary>
    ''' PanelOutside is 0, so a location field that was never set reads as outside, not inside.
    ''' </summary>
    Enum PanelLocations
        PanelInside = 1
        PanelOutside = 0
        Panel2sides = 2
    End Enum
    ''' <summary>
    ''' The levels that CheckTileLevel gives a placed tile, counted from the floor up.
    ''' </summary>
    Enum TileLevels
        None
        Floor
        Upper_1
        Upper_2
        Upper_3
        Upper_4
        Upper_5
    End Enum

    ''' <summary>
    ''' These are plain backing fields; only Tile_Height and Tile_Type have setters with side
    ''' effects, and the rest are stored exactly as given.
    ''' </summary>
    Private Tile_Height As TileHeights
    Private Tile_Type As TileTypes
    ''' <summary>
    ''' Kept apart from Tile_Type, so changing Place_Type never recolours or recaptions the tile.
    ''' </summary>
    Private Tile_PlaceType As TileTypes
    Private Tile_VerticalPosition As Integer
    Private Tile_Imported As Boolean
    ''' <summary>
    ''' Two independent locations: this one backs PlacedLocation and the next backs PanelLocation,
    ''' and nothing here keeps them in step.
    ''' </summary>
    Private Tile_pLocaction As PanelLocations
    Private Tile_Locaction As PanelLocations
    Private Tile_PowerCommOrientation As PowerCommOrientations
    Private Tile_InternationalPowerCutOut As InternationalPowerCutOuts
    Private Tile_PowerOutletConfiguration As PowerOutletConfigurations
    Private Tile_VertPowerCommOrientation As VertPowerCommOrientations
    Private Tile_WhiteboardTray As WhiteboardTrayOptions

    ''' <summary>
    ''' Tackable is pinned at 111, away from the run; SolidD starts at 1 and each following member
    ''' counts up by one, so Special ends at 24, and None_PT is 0.
    ''' </summary>
    Enum TileTypes
        None_PT = 0
        Tackable = 111
        SolidD = 1
        SolidPowerD
        SolidPowerIntD
        TackableD
        AccessoryD
        WindowSingleD
        WindowDoubleD
        WhiteboardD
        MetalL
        MetalPowerL
        MetalPowerIntL
        TackableL
        TackablePowerL
        TackablePowerIntL
        WhiteboardL
        AccessoryL
        MetalBaseFeedL
        FabricBaseFeedL
        WindowSingleL
        WindowDoubleL
        SingleGlazed_BK
        DoubleGlazed_BK
        FullHeightSolidD
        Special
    End Enum

    ''' <summary>
    ''' Browsable(False) hides these stored options from the designer property grid; TileHeight,
    ''' Place_Type and Type, which lack it, stay visible there.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property PowerOutletConfiguration() As PowerOutletConfigurations
        Get
            Return Tile_PowerOutletConfiguration
        End Get
        Set(ByVal value As PowerOutletConfigurations)
            Tile_PowerOutletConfiguration = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property InternationalPowerCutOut() As InternationalPowerCutOuts
        Get
            Return Tile_InternationalPowerCutOut
        End Get
        Set(ByVal value As InternationalPowerCutOuts)
            Tile_InternationalPowerCutOut = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property PowerCommOrientation() As PowerCommOrientations
        Get
            Return Tile_PowerCommOrientation
        End Get
        Set(ByVal value As PowerCommOrientations)
            Tile_PowerCommOrientation = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property WhiteboardTrayOption() As WhiteboardTrayOptions
        Get
            Return Tile_WhiteboardTray
        End Get
        Set(ByVal value As WhiteboardTrayOptions)
            Tile_WhiteboardTray = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property VertPowerCommOrientation() As VertPowerCommOrientations
        Get
            Return Tile_VertPowerCommOrientation
        End Get
        Set(ByVal value As VertPowerCommOrientations)
            Tile_VertPowerCommOrientation = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property PlacedLocation() As PanelLocations
        Get
            Return Tile_pLocaction
        End Get
        Set(ByVal value As PanelLocations)
            Tile_pLocaction = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property PanelLocation() As PanelLocations
        Get
            Return Tile_Locaction
        End Get
        Set(ByVal value As PanelLocations)
            Tile_Locaction = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property Imported() As Boolean
        Get
            Return Tile_Imported
        End Get
        Set(ByVal value As Boolean)
            Tile_Imported = value
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property VeritcalPosition() As Integer
        Get
            Return Tile_VerticalPosition
        End Get
        Set(ByVal value As Integer)
            Tile_VerticalPosition = value
        End Set
    End Property

    Public Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal value As TileHeights)
            Tile_Height = value
            ' The enum's number is used directly as the pixel height, e.g. TH_9 sets Height to 27.
            Me.Height = CInt(Tile_Height)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property HeightSTR() As String
        Get
            ' Computed on each read, so it follows any later TileHeight change.
            Return mTileInfo.ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property
    Public Property Place_Type() As TileTypes
        Get
            Return Tile_PlaceType
        End Get
        Set(ByVal value As TileTypes)
            Tile_PlaceType = value
        End Set
    End Property
    Public Property Type() As TileTypes
        Get
            Return Tile_Type
        End Get
        Set(ByVal value As TileTypes)
            ' Types with no case here (None_PT, Tackable, the two _BK glazed types and Special)
            ' keep whatever ButtonColor the tile already had.
            Select Case value
                Case TileTypes.TackableD, TileTypes.TackableL, TileTypes.TackablePowerL, TileTypes.TackablePowerIntL, TileTypes.FabricBaseFeedL
                    Me.ButtonColor = mDeclare.cColor.tileColorFabric
                Case TileTypes.WindowSingleD, TileTypes.WindowDoubleD, TileTypes.WindowSingleL, TileTypes.WindowDoubleL
                    Me.ButtonColor = mDeclare.cColor.tileColorGlazed
                Case TileTypes.SolidD, TileTypes.SolidPowerD, TileTypes.SolidPowerIntD, TileTypes.FullHeightSolidD
                    Me.ButtonColor = mDeclare.cColor.tileColorWood
                Case TileTypes.MetalL, TileTypes.MetalPowerL, TileTypes.MetalPowerIntL, TileTypes.MetalBaseFeedL
                    Me.ButtonColor = mDeclare.cColor.tileColorFundation
                Case TileTypes.WhiteboardD, TileTypes.WhiteboardL
                    Me.ButtonColor = mDeclare.cColor.tileColorWhiteboard
                Case TileTypes.AccessoryD, TileTypes.AccessoryL
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
            End Select
            ' Must be stored before the caption is set, because TypeSTR reads Tile_Type; ACADColor
            ' is then derived from the colour chosen just above.
            Tile_Type = value
            Me.ACADColor = mDeclare.cColor.FindACAD_Color(Me.ButtonColor)
            Me.Caption = TypeSTR

        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TypeSTR() As String
        Get
            Return mTileInfo.ConvertTileType_TT_STR(Tile_Type)
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        ' Set through the field rather than TileHeight, so Me.Height stays at the designer size of
        ' 29 instead of becoming 18.
        Tile_Height = TileHeights.TH_6
        ' Goes through the property so the new tile gets its fabric colour, its ACAD colour and
        ' its caption.
        Me.Type = TileTypes.TackableD
    End Sub

    Private Sub picOption_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove

        Dim i, nthON As Integer
        Dim bkLine, outputString As String

        ' With no options counted, the tooltip is cleared instead of built.
        If TileON_Counter > 0 Then
            ToolTip.ToolTipTitle = PartNumber


            ' A header row and a dash rule come after the part line, which is taken from Specials
            ' for a special part and from sifData.PD otherwise.
            bkLine = mPanelBuilder.OptionsOnToolTip(1, "Option", "Description")
            bkLine += "-----------------------------------------------------"
            If Specials.special = True Then
                outputString = Specials.sPartnumber & vbCr & Specials.sPartDescription & vbCr & vbCr
            Else
                outputString = sifData.PD & vbCr & vbCr
            End If
            outputString += bkLine & vbCr

            ' Both loops are 1-based: for each table up to GTable_Counter they read
            ' TileON_Level(nthON) option numbers and descriptions from sifData, e.g. a counter of
            ' 2 with levels 3 and 1 adds four option lines.
            For nthON = 1 To cTile(Index).GTable_Counter
                For i = 1 To cTile(Index).TileON_Level(nthON)
                    outputString += mPanelBuilder.OptionsOnToolTip(Me.TileON_Counter, sifData.ONs(nthON, i), sifData.ODs(nthON, i))
                Next i
            Next nthON

            ' The text is rebuilt on every mouse move over the icon, not cached between moves.
            ToolTip.SetToolTip(sender, outputString)
        Else
            ToolTip.SetToolTip(sender, "")
        End If

    End Sub


    Private Sub picOption_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picOption.MouseLeave
        ' ViewOne is cleared each time the pointer leaves the option icon.
        ViewOne = False
    End Sub


End Class
