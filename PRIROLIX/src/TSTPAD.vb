''' <summary>
''' Represents one panel tile as a clickable control whose property setters both store tile data and
''' update its look. Setting Type chooses the background colour, Tag, ACAD colour and caption, and
''' TileHeight resizes the control. Placeable tints the tile while it is dragged, and Complete puts
''' a status mark in picOption once the tile is placed. Paint draws the caption centred, in red for
''' a special tile. Mouse events from the four border labels and the option picture are raised again
''' as the control's own events with the tile as sender, so the host handles one source. Hovering
''' the option picture builds a tooltip from sifData, Specials and the counters of the matching
''' mDeclare.cTile entry.
''' </summary>
Public Class TSTPAD
    ''' <summary>
    ''' Holds the height enum whose numeric value the TileHeight setter copies straight into the
    ''' control's pixel Height.
    ''' </summary>
    Dim Tile_Height As TileHeights
    ''' <summary>
    ''' Set only through the Type setter, which also recolours the tile and rewrites its caption
    ''' from this value.
    ''' </summary>
    Dim Tile_Type As TileTypes
    ''' <summary>
    ''' Kept apart from Tile_Type and read and written only through Place_Type; nothing in this
    ''' class derives it from the type or reacts to it.
    ''' </summary>
    Dim Tile_PlaceType As TileTypes

    ''' <summary>
    ''' These option fields start at None, their zero member, so a new tile reports no pattern,
    ''' glazing, architectural, finish, power application or access door style until one is set.
    ''' </summary>
    Dim Tile_Patterns As TilePatterns = TilePatterns.None
    Dim Tile_Glazing_Styles As TileGlazingStyles = TileGlazingStyles.None
    Dim Tile_Architectural_Styles As TileArchitecturalStyles = TileArchitecturalStyles.None
    ''' <summary>
    ''' Read by the Type setter for BaseBoard tiles to choose the colour, so it has to hold its
    ''' final value before Type is set.
    ''' </summary>
    Dim Tile_FinishStyle As TileFinishStyles = TileFinishStyles.None
    Dim Tile_TilePowerApplications As TilePowerApplications = TilePowerApplications.None
    Dim Tile_AccessDoorStyle As TileAccessDoorStyles = TileAccessDoorStyles.None
    Dim Tile_VerticalPosition As Integer
    ''' <summary>
    ''' Starts at One_Cut_Out because PowerCutOuts has no zero member, so the default value of the
    ''' field would name no cut-out at all.
    ''' </summary>
    Dim Tile_PowerCutOut As PowerCutOuts = PowerCutOuts.One_Cut_Out
    Dim Tile_Imported As Boolean
    Dim Tile_pLocaction As PanelLocations
    Dim Tile_Locaction As PanelLocations
    Dim Tile_TileAccessDoorFinish As TileAccessDoorFinish
    ''' <summary>
    ''' Position of this tile's entry in mDeclare.cTile; the option tooltip reads its group and
    ''' entry counts from that entry.
    ''' </summary>
    Dim Tile_Index As Short
    Dim Tile_Caption As String
    Dim Tile_ACAD_Color As String
    Dim Tile_StackOnLevel As Short
    Dim Tile_Level As Short
    Dim Tile_PartNumber As String
    Dim Tile_Placed As Boolean
    Dim Tile_PlaceLeft As Integer
    Dim Tile_PlaceTop As Integer
    Dim Tile_PlaceLevel As Short
    Dim Tile_PlaceLocation As PanelLocations
    Dim Tile_Location As PanelLocations

    Dim Tile_Placeable As PlacementConstants
    Dim Tile_Placed_Location As Point
    Dim Tile_Color As Color
    Dim Tile_Image As Image
    ''' <summary>
    ''' Filled only by the StackOnLevel setter and returned by tStackOnLevelSTR; it stays Nothing
    ''' until StackOnLevel is first assigned.
    ''' </summary>
    Dim Tile_StackOnLevelSTR As String

    Dim Tile_Bottom As Integer
    ''' <summary>
    ''' Changed only through Complete, whose setter also picks the status image from the current
    ''' Placed value.
    ''' </summary>
    Dim Tile_complete As Boolean

    ''' <summary>
    ''' WhiteBoardOption only stores and returns this value; neither the Type setter nor painting
    ''' reads it.
    ''' </summary>
    Dim Tile_WhiteBoardOption As WhiteBoardOptions

    ''' <summary>
    ''' A new instance is created with each tile; the tooltip reads the part text and the option
    ''' name and description tables from it, indexed by group and entry starting at 1.
    ''' </summary>
    Public sifData As cSifDataStructure.SIFDataStructure = New cSifDataStructure.SIFDataStructure
    ''' <summary>
    ''' When above zero, the tooltip over picOption is shown even if the tile is not complete, and
    ''' the value is passed to OptionsOnToolTip for every option row.
    ''' </summary>
    Public TileON_Counter As Integer
    Public GTable_Counter As Integer
    ''' <summary>
    ''' Entry counts per option group, read from index 1 up to the group count, so the array reached
    ''' through mDeclare.cTile needs at least GTable_Counter + 1 elements.
    ''' </summary>
    Public TileON_Level() As Integer
    Public TileOptions As String
    Public TileOptionDescriptions As String

    ''' <summary>
    ''' Its special flag turns the caption red when painting and puts its own part number and
    ''' description at the top of the tooltip.
    ''' </summary>
    Public Specials As cSelriliaSpecials.OblaNia

    'Raise an event when Left_MouseUp on the object
    Public Event MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
    ''' <summary>
    ''' These events share their names with the base control's events. They are raised both from the
    ''' child labels and picture box and from the control's own base events, so a host subscribing
    ''' here hears the whole tile, borders included.
    ''' </summary>
    Public Event MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Event MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Event MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Resize(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Paint(ByVal sender As Object, ByVal e As PaintEventArgs)

    Private Sub lnBottom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseDown
        ' The event arguments pass on unchanged, so for a press on a border label the mouse
        ' coordinates are relative to that label, not to the tile, even though the sender is the
        ' tile.
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Private Sub lnLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Private Sub lnRight_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Private Sub lnTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' The option picture forwards presses like the border labels, so clicking on the status mark
    ''' still reaches the host's tile handling.
    ''' </summary>
    Private Sub picOption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Leaving the option picture is reported to the host as leaving the tile, although the pointer
    ''' may still be inside the tile's border.
    ''' </summary>
    Private Sub picOption_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOption.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
        ToolTip.SetToolTip(picOption, "")
    End Sub
    Private Sub lnBottom_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnBottom.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
    Private Sub lnBottom_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    Private Sub lnLeft_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnLeft.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
    Private Sub lnLeft_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    Private Sub lnRight_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnRight.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
    Private Sub lnRight_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    Private Sub lnTop_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnTop.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
    Private Sub lnTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    Private Sub lnBottom_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub lnLeft_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub lnRight_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub lnTop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub picOption_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Events raised by the control itself already carry it as sender; this handler reassigns it
    ''' anyway, while the other base handlers pass sender through unchanged.
    ''' </summary>
    Public Sub TileButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        sender = Me

        RaiseEvent MouseDown(sender, e)
    End Sub
    Public Sub TileButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        RaiseEvent MouseUp(sender, e)
    End Sub
    Public Sub TileButton_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        RaiseEvent MouseMove(sender, e)
    End Sub
    ''' <summary>
    ''' Forwards every size change, including the one the TileHeight setter causes, so the host can
    ''' react when a tile's height changes.
    ''' </summary>
    Public Sub TileButton_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        RaiseEvent Resize(sender, e)
    End Sub
    Public Sub TileButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.MouseLeave
        RaiseEvent MouseLeave(sender, e)
    End Sub
    ' Specify what you want to happen when the Paint event is raised.
    Public Sub Tilebutton_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Add code to be performed when the Paint event is raised.
        RenderText(e)
    End Sub
    ''' <summary>
    ''' Draws the caption centred on every paint. The caption is measured, then its box is placed at
    ''' half the spare width and height; e.g. a 115 by 45 tile with a 40 by 13 caption gets a box at
    ''' (38, 16), since CInt rounds 37.5 to the even 38. A caption wider than the tile gets a
    ''' negative left edge and is cut at both ends.
    ''' </summary>
    Private Sub RenderText(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim tFormatFlag As TextFormatFlags
        Dim sizef As New SizeF
        Dim iWide As Integer
        Dim iTall As Integer
        sizef = e.Graphics.MeasureString(Caption, Font)
        iWide = CInt(sizef.Width)
        iTall = CInt(sizef.Height)

        tFormatFlag = TextFormatFlags.Default
        ' ForeColor is reset on every paint, so a colour a caller assigns to it never lasts: red
        ' for a special tile, black for any other.
        If Specials.special Then
            Me.ForeColor = Color.Red
        Else
            Me.ForeColor = Color.Black
        End If
        TextRenderer.DrawText(e.Graphics, Caption, Font, New Rectangle(CInt((Width - iWide) / 2), CInt((Height - iTall) / 2), iWide, iTall), Me.ForeColor, tFormatFlag)
    End Sub

    ''' <summary>
    ''' Sets Left and then Top; both are in the parent's client coordinates, and the Placed position
    ''' properties are not touched.
    ''' </summary>
    Public Sub TileMove(ByVal left As Integer, ByVal top As Integer)
        Me.Left = left
        Me.Top = top
    End Sub

    Public Enum WhiteBoardOptions
        None = 0
        NN = 1
        NT = 2
    End Enum
    Public Enum TileAccessDoorFinish
        S = 1
        N = 2
        None = 0
    End Enum
    Public Enum PowerCutOuts
        One_Cut_Out = 1
        Two_Cut_Out = 2
    End Enum
    ''' <summary>
    ''' The Type setter gives every member here a colour, with several sharing one; e.g. Acoustic,
    ''' Tackable, Power, Power_AD, International_P_Comm and Access_Door all get the fabric colour
    ''' and the Fabric tag.
    ''' </summary>
    Public Enum TileTypes
        None_PT = 0
        Acoustic = 1
        Tackable = 2
        Access_Door = 3
        Power = 4
        Power_AD = 5
        Wood_Power = 6
        Wood_Power_Comm = 7
        Glazed = 8
        Open = 9
        Glazed_Back = 10
        Open_Back = 11
        Accessory = 12
        Perforated = 13
        Architectural = 14
        Wood = 15
        Laminate = 16
        BaseBoard = 17
        International_P_Comm = 18
        Whiteboard = 19
        Architectural_Glazed = 20
        Architectural_Glazed_Back = 21
        Special = 22
    End Enum
    Public Enum TilePatterns
        SquareSolo = 1
        SquareCollective = 2
        SquarePortal = 3
        Louvered = 4
        None = 0
    End Enum
    Public Enum TileGlazingStyles
        S = 1
        D = 2
        None = 0
    End Enum
    Public Enum TileArchitecturalStyles
        E = 1
        P = 2
        None = 0
    End Enum
    Public Enum TilePowerApplications
        A = 1
        B = 2
        D = 3
        None = 0
    End Enum
    Public Enum TileFinishStyles
        F = 1
        M = 2
        L = 3
        None = 0
    End Enum
    ''' <summary>
    ''' PanelOutside is the zero member, so a tile whose location fields were never set reports
    ''' PanelOutside.
    ''' </summary>
    Public Enum PanelLocations
        PanelInside = 1
        PanelOutside = 0
        Panel2sides = 2
    End Enum
    ''' <summary>
    ''' Place_Default is zero, so Placeable reads Place_Default until it is set, and only setting it
    ''' changes the colour.
    ''' </summary>
    Public Enum PlacementConstants
        Place_Default = 0
        Place_NotOK = 1
        Place_OK = 2
    End Enum
    ''' <summary>
    ''' Each value is the pixel height the TileHeight setter gives the control, three times the
    ''' number in the name; e.g. TH_30 is 90 pixels. TH_0 is 1 rather than 0, so the smallest tile
    ''' still keeps a one-pixel height.
    ''' </summary>
    Public Enum TileHeights
        TH_0 = 1
        TH_6 = 18
        TH_15 = 45
        TH_30 = 90
        TH_36 = 108
        TH_45 = 135
        TH_60 = 180
        TH_75 = 225
        TH_90 = 270
    End Enum
    Public Enum TileAccessDoorStyles
        S = 1
        D = 2
        None = 0
    End Enum

    ''' <summary>
    ''' WhiteBoardOption: If the tile is a white board this give the options.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property WhiteBoardOption() As WhiteBoardOptions
        Get
            WhiteBoardOption = Tile_WhiteBoardOption
        End Get
        Set(ByVal value As WhiteBoardOptions)
            Tile_WhiteBoardOption = value
        End Set
    End Property

    ''' <summary>
    ''' AccessDoorFinish: Gives the Access door information, S = silver, N = none.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property AccessDoorFinish() As TileAccessDoorFinish
        Get
            Return Tile_TileAccessDoorFinish
        End Get
        Set(ByVal value As TileAccessDoorFinish)
            Tile_TileAccessDoorFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Imported: Gives information one how the tile was created. 
    ''' False - if felt position on the pad was changed. False is only for creating the tiles.
    ''' True - If FeltPosition on the pad unchanged, or the tiles position is just moved.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Imported() As Boolean
        Get
            Imported = Tile_Imported
            Return Tile_Imported
        End Get
        Set(ByVal value As Boolean)
            Tile_Imported = value
        End Set
    End Property

    Public Property PowerCutOut() As PowerCutOuts

        Get
            Return Tile_PowerCutOut
        End Get
        Set(ByVal Value As PowerCutOuts)
            Tile_PowerCutOut = Value
        End Set
    End Property

    ''' <summary>
    ''' Only stores and returns the number; nothing in this class moves or resizes the tile by it.
    ''' </summary>
    Public Property VeritcalPosition() As Integer
        Get
            VeritcalPosition = Tile_VerticalPosition
            Return Tile_VerticalPosition
        End Get
        Set(ByVal Value As Integer)
            Tile_VerticalPosition = Value
        End Set
    End Property

    Public Property Patterns() As TilePatterns
        Get
            Patterns = Tile_Patterns
            Return Tile_Patterns
        End Get
        Set(ByVal Value As TilePatterns)
            Tile_Patterns = Value

        End Set
    End Property

    Public Property GlazingStyles() As TileGlazingStyles
        Get
            GlazingStyles = Tile_Glazing_Styles
            Return Tile_Glazing_Styles
        End Get
        Set(ByVal Value As TileGlazingStyles)
            Tile_Glazing_Styles = Value

        End Set
    End Property

    Public Property ArchitecturalStyles() As TileArchitecturalStyles
        Get
            ArchitecturalStyles = Tile_Architectural_Styles
            Return Tile_Architectural_Styles
        End Get
        Set(ByVal Value As TileArchitecturalStyles)
            Tile_Architectural_Styles = Value

        End Set
    End Property

    Public Property AccessDoorStyle() As TileAccessDoorStyles
        Get
            ' The value assigned to the property name is what this getter returns, since no Return
            ' follows.
            AccessDoorStyle = Tile_AccessDoorStyle
        End Get
        Set(ByVal Value As TileAccessDoorStyles)
            Tile_AccessDoorStyle = Value
        End Set
    End Property

    Public Property PowerApplication() As TilePowerApplications
        Get
            PowerApplication = Tile_TilePowerApplications
            Return Tile_TilePowerApplications
        End Get
        Set(ByVal Value As TilePowerApplications)
            Tile_TilePowerApplications = Value
        End Set
    End Property

    Public Property FinishStyle() As TileFinishStyles
        Get
            FinishStyle = Tile_FinishStyle
            Return Tile_FinishStyle
        End Get
        Set(ByVal Value As TileFinishStyles)
            Tile_FinishStyle = Value

        End Set
    End Property

    ''' <summary>
    ''' TileHeight: This property returns and sets the tile height in inches.
    ''' 0 inches, 6 inches, 15 inches, 30 inches, 36 inches, 45 inches, 60 inches, 75 inches.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TileHeight() As TileHeights

        Get
            TileHeight = Tile_Height
            Return Tile_Height
        End Get

        Set(ByVal Value As TileHeights)
            Tile_Height = Value
            ' The enum value becomes the height in pixels, e.g. TH_45 makes the control 135 pixels
            ' tall; the height change raises Resize, which is forwarded to the host.
            Me.Height = Tile_Height
        End Set
    End Property


    ''' <summary>
    ''' tHeightSTR: This returns the tileheight in a string.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property HeightSTR() As String
        Get
            ' The text is converted from the stored height on each read, so it always follows
            ' TileHeight without a field of its own.
            Return ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property

    ''' <summary>
    ''' TileType: This Value stores the possible types a tile can be for sorting
    ''' into saved structure. When setting this function the color of the tile is returned/set.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Place_Type() As TileTypes
        Get
            Place_Type = Tile_PlaceType
            Return Tile_PlaceType
        End Get
        Set(ByVal Value As TileTypes)
            ' Only stores the value; unlike Type, it changes no colour, tag or caption.
            Tile_PlaceType = Value
        End Set
    End Property
    Public Property Type() As TileTypes
        Get
            Type = Tile_Type
            Return Tile_Type
        End Get
        Set(ByVal Value As TileTypes)
            ' Each case sets ButtonColor, which also sets BackColor, and the Tag, which is Fabric
            ' only for the fabric-covered types and empty for the rest. A value outside the enum
            ' matches no case and leaves both as they were, while the lines after the Select still
            ' run.
            Select Case Value
                Case TileTypes.None_PT 'No Tile.

                    ButtonColor = cColor.tileColorNone
                    Me.Tag = ""
                Case TileTypes.Acoustic, TileTypes.Tackable
                    ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case TileTypes.Power, TileTypes.Power_AD, TileTypes.International_P_Comm  'Power tile.
                    ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case TileTypes.Access_Door
                    ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case TileTypes.Glazed, TileTypes.Glazed_Back, TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Back
                    ButtonColor = cColor.tileColorGlazed
                    Me.Tag = ""
                Case TileTypes.Open, TileTypes.Open_Back
                    ButtonColor = cColor.tileColorOpen
                    Me.Tag = ""
                Case TileTypes.Accessory 'Hanger Bar.
                    ButtonColor = cColor.tileColorSteel
                    Me.Tag = ""
                Case TileTypes.Architectural
                    ButtonColor = cColor.tileColorFundation
                    Me.Tag = ""
                Case TileTypes.Whiteboard
                    ButtonColor = cColor.tileColorWhiteboard
                    Me.Tag = ""
                Case TileTypes.Wood_Power, TileTypes.Wood_Power_Comm, TileTypes.Wood
                    ButtonColor = cColor.tileColorWood
                    Me.Tag = ""
                Case TileTypes.Laminate
                    ButtonColor = cColor.tileColorLaminate
                    Me.Tag = ""
                Case TileTypes.Perforated
                    ButtonColor = cColor.tileColorPerforated
                    Me.Tag = ""
                Case TileTypes.BaseBoard

                    ' BaseBoard is the only type whose colour depends on another property: F gives
                    ' wood, L laminate, and M or None steel. FinishStyle is read only here, so
                    ' changing it later does not recolour the tile until Type is set again.
                    If Tile_FinishStyle = TileFinishStyles.F Then
                        ButtonColor = cColor.tileColorWood
                    ElseIf Tile_FinishStyle = TileFinishStyles.L Then
                        ButtonColor = cColor.tileColorLaminate
                    ElseIf Tile_FinishStyle = TileFinishStyles.M Then
                        ButtonColor = cColor.tileColorSteel
                    Else
                        ButtonColor = cColor.tileColorSteel
                    End If
                    Me.Tag = ""
                Case TileTypes.Special

                    ButtonColor = cColor.tileColorSpecial
                    ACADColor = cColor.FindACAD_Color(ButtonColor)
                    Me.Tag = ""
            End Select
            ' Stored before the caption line because TypeSTR reads Tile_Type; doing it afterwards
            ' would label the tile with its previous type.
            Tile_Type = Value
            ' The ACAD colour is always looked up from the colour just chosen, so it follows
            ' ButtonColor for every type.
            ACADColor = cColor.FindACAD_Color(ButtonColor)
            ' Caption only stores the text, so it shows on the next paint, which the BackColor
            ' change above brings about when the colour differs.
            Caption = TypeSTR

        End Set
    End Property

    ''' <summary>
    ''' tStrTileColor: This property gets the tile type and returns it as a string.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeSTR() As String
        Get
            ' Converted on each read from the stored type, so it always matches the current Type.
            Return ConvertTileType_TT_STR(Tile_Type)
        End Get
    End Property

    ''' <summary>
    ''' Visual Representation if the Tile is completed/compined.
    ''' </summary>
    ''' <value></value>
    ''' <returns>
    ''' Shows a Green Checkmark if true Or RED X if False.
    ''' </returns>
    ''' <remarks></remarks>
    Public Property Complete() As Boolean

        Get
            Return Tile_complete
        End Get

        Set(ByVal bValue As Boolean)
            ' The image depends on Placed as it is right now: an unplaced tile shows no mark
            ' whatever the value, and setting Placed afterwards does not bring the mark back until
            ' Complete is set again.
            Tile_complete = bValue
            If Placed Then
                If Not bValue Then
                    picOption.Image = My.Resources.Incomplete
                Else
                    picOption.Image = My.Resources.Complete
                End If
            Else
                picOption.Image = Nothing
            End If
        End Set

    End Property

    ''' <summary>
    ''' PanelLoacation - This is the properity location for the tile. Used when 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PlacedLocation() As PanelLocations
        Get
            Return Tile_pLocaction
        End Get
        Set(ByVal value As PanelLocations)
            Tile_pLocaction = value
        End Set
    End Property

    ''' <summary>
    ''' PanelLocation: Value for the original location of the Tile.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PanelLocation() As PanelLocations
        Get
            Return Tile_Locaction
        End Get
        Set(ByVal value As PanelLocations)
            Tile_Locaction = value
        End Set
    End Property

    ''' <summary>
    ''' Placeable: Optional property to set the color of the tile while 
    ''' moving it on the pad. This is to show if it can be droped in place or not.
    ''' Place_NotOK - means something is blocking the tile from being placed.
    ''' Place_OK - means the tile can be placed in that location.
    ''' Place_Default - Back green to the speicified color of the tile type.
    ''' 
    ''' FYI: The color is not the information that is important from this. The color only lets the
    ''' users, know that the tile is somewhere it is not aloud to be placed.
    ''' 
    ''' It wouldn't hurt to add useful messages that gives the information on why the
    ''' tile cant be placed.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Placeable() As PlacementConstants
        Get
            Return Tile_Placeable
        End Get
        Set(ByVal Value As PlacementConstants)
            ' With Place_Default the tint is replaced by ButtonColor, so the colour chosen by Type
            ' comes back.
            Tile_Placeable = Value
            Select Case Value
                Case PlacementConstants.Place_Default
                    Me.BackColor = ButtonColor

                Case PlacementConstants.Place_NotOK
                    ' RGB packs red into the low byte the way an OLE colour does, so FromOle gives
                    ' light red (255, 128, 128) for a blocked spot and light green (128, 255, 128)
                    ' for a free one. Clearing Picture keeps a background image from hiding the
                    ' tint; Place_Default does not restore it, so a caller who wants it back sets
                    ' Picture again.
                    Me.BackColor = ColorTranslator.FromOle(RGB(255, 128, 128))
                    Picture = Nothing
                Case PlacementConstants.Place_OK
                    Me.BackColor = ColorTranslator.FromOle(RGB(128, 255, 128))
                    Picture = Nothing
            End Select

        End Set
    End Property

    ''' <summary>
    ''' bPicture - This is the property for picture selected by the person.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Picture() As Image

        Get
            Return Tile_Image
        End Get
        Set(ByVal Value As Image)
            ' The image is stretched to fill the tile, as the designer sets the layout; Nothing
            ' removes it and leaves only BackColor showing.
            Tile_Image = Value
            Me.BackgroundImage = Value
        End Set

    End Property

    ''' <summary>
    ''' bColor - This is the property for color info.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ButtonColor() As Color

        Get
            Return Tile_Color
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Changing BackColor here also replaces any placement tint until Placeable is set
            ' again.
            Tile_Color = Value
            Me.BackColor = Value
        End Set

    End Property

    ''' <summary>
    ''' Index - Index of the tile. This number associates to the tile that is placed.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Index() As Short

        Get
            Return Tile_Index
        End Get
        Set(ByVal Value As Short)
            Tile_Index = Value
        End Set

    End Property

    ''' <summary>
    ''' Caption - Used to display the text to the screen for this tile.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Caption() As String

        Get
            Return Tile_Caption
        End Get
        Set(ByVal Value As String)
            ' Only stores the text; RenderText reads it on each paint.
            Tile_Caption = Value
        End Set

    End Property

    ''' <summary>
    ''' ACADColor - Stores the ACAD Color number that is associated with the tile.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ACADColor() As String

        Get
            Return Tile_ACAD_Color
        End Get
        Set(ByVal Value As String)
            Tile_ACAD_Color = Value

        End Set

    End Property

    ''' <summary>
    ''' Property StackOnLevel - This is where the stack level is kept while tiles are combined.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property StackOnLevel() As Short

        Get
            Return Tile_StackOnLevel
        End Get
        Set(ByVal Value As Short)
            ' Zero is labelled Base and any other value as an add-on with its number, e.g. 2 gives
            ' Add-On 2 and -1 gives Add-On -1.
            If Value = 0 Then
                Tile_StackOnLevelSTR = "Base"
            Else
                Tile_StackOnLevelSTR = "Add-On " & CStr(Value)
            End If
            Tile_StackOnLevel = Value
        End Set

    End Property
    Public ReadOnly Property tStackOnLevelSTR() As String
        Get
            Dim sLevel As String
            sLevel = Tile_StackOnLevelSTR
            Return sLevel
        End Get
    End Property

    ''' <summary>
    ''' Level - Level indicates how many times there is a tile on this space.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Level() As Short

        Get
            Return Tile_Level
        End Get
        Set(ByVal Value As Short)
            Tile_Level = Value
        End Set

    End Property

    ''' <summary>
    ''' PlacedLevel - This is the Level of a tile when it is Placed. This property
    ''' is shared by all tiles in a stack of tiles.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PlacedLevel() As Short
        Get
            Return Tile_PlaceLevel
        End Get
        Set(ByVal Value As Short)
            Tile_PlaceLevel = Value
        End Set

    End Property

    ''' <summary>
    ''' PlacedOption - Option related to the current tile. 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PartNumber() As String

        Get
            Return Tile_PartNumber
        End Get
        Set(ByVal Value As String)

            Tile_PartNumber = Value

        End Set

    End Property

    ''' <summary>
    ''' Placed - This property state if the tile is placed on the pad.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Placed() As Boolean

        Get
            Return Tile_Placed
        End Get
        Set(ByVal bValue As Boolean)

            ' Only stores the flag; the completion image changes only when Complete is next set.
            Tile_Placed = bValue
        End Set

    End Property
    ''' <summary>
    ''' PlacedLeft, PlacedTop and TileBottom are only stored for the caller; TileMove does not
    ''' update them and nothing in this class reads them.
    ''' </summary>
    Public Property PlacedLeft() As Integer
        Get
            Return Tile_PlaceLeft
        End Get
        Set(ByVal value As Integer)
            Tile_PlaceLeft = value
        End Set
    End Property
    Public Property PlacedTop() As Integer
        Get
            Return Tile_PlaceTop
        End Get
        Set(ByVal value As Integer)
            Tile_PlaceTop = value
        End Set
    End Property
    Public Property TileBottom() As Integer
        Get
            Return Tile_Bottom
        End Get
        Set(ByVal value As Integer)
            Tile_Bottom = value
        End Set
    End Property

    ' Create a constructor so that a Tile_Height is set.
    Public Sub New()
        InitializeComponent()
        ' Set the initial TileHeight to the maximum size.
        Tile_Height = TileHeights.TH_15

        ' Type for location
        Type = TileTypes.Acoustic
    End Sub

    ''' <summary>
    ''' Rebuilds the tooltip text on every mouse move over the option picture. The tooltip is shown
    ''' when options are counted on or the tile is complete, and an empty string clears it
    ''' otherwise.
    ''' </summary>
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove
        Dim iTemp As Integer
        Dim iOption As Integer


        If TileON_Counter > 0 Or Me.Complete = True Then
            Dim strTemp As String
            Dim strTemp2 As String
            ' The heading row and separator are built first, but the part lines are put in front
            ' of them below, so they end up after the part text.
            strTemp = mPanelBuilder.OptionsOnToolTip(1, "Option", "Description")
            strTemp = strTemp & "-----------------------------------------------------"

            ' The part number becomes the tooltip title, so a tile without one shows no title.
            ToolTip.ToolTipTitle = Me.PartNumber

            If Me.Specials.special Then
                ' Lines are joined with a carriage return only. A special tile shows its own part
                ' number and description, and any other tile shows the PD text from sifData;
                ' either is followed by a blank line.
                strTemp2 = Me.Specials.sPartnumber & CChar(vbCr) & Me.Specials.sPartDescription & CChar(vbCr) & CChar(vbCr)
            Else
                strTemp2 = Me.sifData.PD & CChar(vbCr) & CChar(vbCr)
            End If
            strTemp = strTemp2 & strTemp & CChar(vbCr)

            ' The group and entry counts come from the mDeclare.cTile entry at this tile's Index,
            ' while the names and descriptions come from this tile's own sifData, so Index must
            ' point at the entry for this tile. Both loops start at 1, so a zero count adds no
            ' rows; e.g. two groups with entry counts 3 and 1 add four rows.
            For iOption = 1 To mDeclare.cTile(Me.Index).GTable_Counter
                For iTemp = 1 To mDeclare.cTile(Me.Index).TileON_Level(iOption)
                    strTemp = strTemp & mPanelBuilder.OptionsOnToolTip(Me.TileON_Counter, Me.sifData.ONs(iOption, iTemp), Me.sifData.ODs(iOption, iTemp))
                Next
            Next
            ' The tooltip is attached to sender, which here is still picOption because this
            ' handler does not replace it.
            ToolTip.SetToolTip(sender, strTemp)
        Else
            ToolTip.SetToolTip(sender, "")
        End If
    End Sub

End Class
