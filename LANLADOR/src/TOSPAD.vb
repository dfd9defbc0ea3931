''' <summary>
''' One T/O/S tile (element) as a control whose properties hold the tile's data, modelled on the
''' other lines' tiles (TSTPAD, RIEPAD). Setting Type picks the colour, Tag, ACAD colour and
''' caption; TileHeight sizes the control (each TileHeights value is the height in pixels, three
''' per inch, as cTOSPanel.PanelHeights); Placeable tints the tile while it is dragged; Complete
''' shows the status mark in picOption once the tile is placed. Mouse events of the tile and of
''' picOption are raised as the tile's own events, with the tile as sender.
''' </summary>
Public Class TOSPAD
    Inherits UserControl

    ''' <summary>
    ''' FindTileType walks these values in ascending order while importing and stops at the first
    ''' type whose part number matches, so an earlier value wins when two types form the same part
    ''' number.
    ''' </summary>
    Public Enum TileTypes
        None_PT = 0
        Acoustic = 1
        Acoustic_Base = 2
        Acoustic_Square = 3
        Acoustic_Base_Square = 4
        Tackable = 5
        Tackable_Square = 6
        Access_Door = 7
        Access_Cover = 8
        Split_Access_Door = 9
        Power = 10
        Power_Square = 11
        Communications = 12
        Communications_Square = 13
        Glazed = 14
        Glazed_Back = 15
        Open = 16
        Open_Back = 17
        Accessory = 18
        Grill = 19
        Whiteboard = 20
        Flintwood = 21
        Architectural = 22
        Architectural_Glazed = 23
        Architectural_Glazed_Back = 24
        Architectural_Access_Door = 25
        Special = 26
    End Enum
    ''' <summary>
    ''' Each value is the control height in pixels at three per inch, so TH_15 = 15 × 3 = 45 and
    ''' TH_36 makes the tile 108 pixels high; TH_0 is 1 rather than 0, so the smallest tile keeps
    ''' one pixel of height.
    ''' </summary>
    Public Enum TileHeights
        TH_0 = 1
        TH_6 = 18
        TH_15 = 45
        TH_24 = 72
        TH_26 = 78
        TH_30 = 90
        TH_32 = 96
        TH_36 = 108
        TH_45 = 135
    End Enum
    ''' <summary>
    ''' Together with TileGlazingStyles, TileArchitecturalStyles and WhiteBoardOptions, this is one
    ''' axis of the nested search in FindTileType, which sets each value on the tile before asking
    ''' FindPartNumber_Tile for the part number.
    ''' </summary>
    Public Enum TilePatterns
        None = 0
        Circle = 1
        Dot_Solo = 2
        Louvered = 3
        Standard = 4
    End Enum
    Public Enum TileGlazingStyles
        None = 0
        S = 1
        D = 2
    End Enum
    Public Enum TileArchitecturalStyles
        None = 0
        E = 1
        P = 2
    End Enum
    Public Enum TileFinishStyles
        None = 0
        F = 1
        W = 2
    End Enum
    Public Enum WhiteBoardOptions
        None = 0
        NN = 1
        NT = 2
        SN = 3
        ST = 4
    End Enum
    Public Enum PanelLocations
        PanelOutside = 0
        PanelInside = 1
        Panel2sides = 2
    End Enum
    Public Enum PlacementConstants
        Place_Default = 0
        Place_NotOK = 1
        Place_OK = 2
    End Enum

    ''' <summary>
    ''' These backing fields are written through their setters, so the control's height, colours and
    ''' mark follow them; the constructor is the one place that sets Tile_Height directly.
    ''' </summary>
    Private Tile_Type As TileTypes
    Private Tile_Height As TileHeights
    Private Tile_Color As Color
    Private Tile_Image As Image
    Private Tile_Complete As Boolean
    Private Tile_Placeable As PlacementConstants

    ''' <summary>
    ''' Each tile gets its own catalog record, and import fills its option arrays and PD.
    ''' </summary>
    Public sifData As New cSifDataStructure.SIFDataStructure
    Public Specials As cSelriliaSpecials.OblaNia
    ''' <summary>
    ''' ImportingOptions fills TileON_Counter, GTable_Counter, TileON_Level, TileOptions and
    ''' TileOptionDescriptions together on import; TileON_Counter is its return value, and Complete
    ''' is set from it being above 0.
    ''' </summary>
    Public TileON_Counter As Integer
    Public GTable_Counter As Integer
    Public TileON_Level() As Integer
    Public TileOptions As String
    Public TileOptionDescriptions As String
    ''' <summary>
    ''' WithEvents lets the mouse handlers below catch the status mark's events; as a child control,
    ''' the mark takes the clicks that land on it, and the tile would not receive them.
    ''' </summary>
    Public WithEvents picOption As New PictureBox

    ''' <summary>
    ''' Shadows hides UserControl's own mouse events, so listeners on the tile get these re-raised
    ''' ones, whose sender is the tile even when the mark was hit.
    ''' </summary>
    Public Shadows Event MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Shadows Event MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Shadows Event MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Shadows Event MouseLeave(ByVal sender As Object, ByVal e As EventArgs)

    Public Property ACADColor As String
    Public Property Caption As String
    Public Property Index As Short
    Public Property Level As Short
    Public Property StackOnLevel As Short
    Public Property PlacedLevel As Short
    Public Property PartNumber As String
    Public Property Placed As Boolean
    Public Property PlacedLeft As Integer
    Public Property PlacedTop As Integer
    Public Property TileBottom As Integer
    Public Property Imported As Boolean
    Public Property VeritcalPosition As Integer
    Public Property Place_Type As TileTypes
    Public Property PanelLocation As PanelLocations
    Public Property PlacedLocation As PanelLocations
    Public Property Patterns As TilePatterns
    Public Property GlazingStyles As TileGlazingStyles
    Public Property ArchitecturalStyles As TileArchitecturalStyles
    Public Property FinishStyle As TileFinishStyles
    Public Property WhiteBoardOption As WhiteBoardOptions

    Public Sub New()
        BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        BackgroundImageLayout = ImageLayout.Stretch
        ' A height of 45 matches TH_15, which is assigned two steps below without going through
        ' TileHeight.
        Size = New Size(115, 45)
        ' The 11-pixel mark spans x 98 to 109 inside the 115-pixel width; anchoring top and right
        ' keeps it in the top-right corner when the tile is resized.
        picOption.SetBounds(98, 2, 11, 11)
        picOption.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        picOption.BackColor = Color.Transparent
        picOption.SizeMode = PictureBoxSizeMode.StretchImage
        Controls.Add(picOption)
        Tile_Height = TileHeights.TH_15
        ' This goes through the property, so a new tile already has the fabric colour, the
        ' "Fabric" Tag, an ACAD colour and a caption.
        Type = TileTypes.Acoustic
    End Sub

    ''' <summary>
    ''' Sets the colour (fabric types take the fabric colour and the Tag "Fabric", which the colour
    ''' jobs look for), the ACAD colour from it, and the caption.
    ''' </summary>
    Public Property Type() As TileTypes
        Get
            Return Tile_Type
        End Get
        Set(ByVal Value As TileTypes)
            ' The Tag is cleared first so that only fabric types keep "Fabric"; a tile changed
            ' from Acoustic to Glazed loses it.
            Me.Tag = ""
            Select Case Value
                Case TileTypes.None_PT
                    ButtonColor = cColor.tileColorNone
                Case TileTypes.Acoustic, TileTypes.Acoustic_Base, TileTypes.Acoustic_Square, TileTypes.Acoustic_Base_Square, _
                     TileTypes.Tackable, TileTypes.Tackable_Square, TileTypes.Access_Door, TileTypes.Access_Cover, TileTypes.Split_Access_Door, _
                     TileTypes.Power, TileTypes.Power_Square, TileTypes.Communications, TileTypes.Communications_Square
                    ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case TileTypes.Glazed, TileTypes.Glazed_Back, TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Back
                    ButtonColor = cColor.tileColorGlazed
                Case TileTypes.Open, TileTypes.Open_Back
                    ButtonColor = cColor.tileColorOpen
                Case TileTypes.Accessory, TileTypes.Grill
                    ButtonColor = cColor.tileColorSteel
                Case TileTypes.Whiteboard
                    ButtonColor = cColor.tileColorWhiteboard
                Case TileTypes.Flintwood
                    ButtonColor = cColor.tileColorWood
                Case TileTypes.Architectural, TileTypes.Architectural_Access_Door
                    ButtonColor = cColor.tileColorFundation
                Case TileTypes.Special
                    ButtonColor = cColor.tileColorSpecial
            End Select
            ' Tile_Type is stored before Caption is set because TypeSTR reads Tile_Type, not
            ' Value; swapping the two lines would caption the tile with its old type.
            Tile_Type = Value
            ' The ACAD colour is derived from ButtonColor, so it has to come after the Select that
            ' sets it.
            ACADColor = cColor.FindACAD_Color(ButtonColor)
            Caption = TypeSTR
            ' Paint draws Caption, so the new caption needs a repaint.
            Invalidate()
        End Set
    End Property

    Public ReadOnly Property TypeSTR() As String
        Get
            Return ConvertTileType_TT_STR(Tile_Type)
        End Get
    End Property

    Public Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal Value As TileHeights)
            Tile_Height = Value
            ' Only Height changes here; the width stays as the constructor or a caller set it.
            Me.Height = Value
        End Set
    End Property

    Public ReadOnly Property HeightSTR() As String
        Get
            Return ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property

    ''' <summary>"Base" for the base frame, else "Add-On n".</summary>
    Public ReadOnly Property tStackOnLevelSTR() As String
        Get
            Return If(StackOnLevel = 0, "Base", "Add-On " & CStr(StackOnLevel))
        End Get
    End Property

    ''' <summary>
    ''' This colour is kept apart from BackColor so that Placeable can return to the tile's own
    ''' colour after the red or green drag tint.
    ''' </summary>
    Public Property ButtonColor() As Color
        Get
            Return Tile_Color
        End Get
        Set(ByVal Value As Color)
            Tile_Color = Value
            Me.BackColor = Value
        End Set
    End Property

    Public Property Picture() As Image
        Get
            Return Tile_Image
        End Get
        Set(ByVal Value As Image)
            Tile_Image = Value
            Me.BackgroundImage = Value
        End Set
    End Property

    ''' <summary>A placed tile shows the complete or incomplete mark; an unplaced one none.</summary>
    Public Property Complete() As Boolean
        Get
            Return Tile_Complete
        End Get
        Set(ByVal Value As Boolean)
            Tile_Complete = Value
            ' This reads Placed, so Placed must be set before Complete; setting Placed afterwards
            ' doesn't redraw the mark.
            If Not Placed Then
                picOption.Image = Nothing
            ElseIf Value Then
                picOption.Image = My.Resources.Complete
            Else
                picOption.Image = My.Resources.Incomplete
            End If
        End Set
    End Property

    ''' <summary>Light red where the tile can't go, light green where it can, else its colour.</summary>
    Public Property Placeable() As PlacementConstants
        Get
            Return Tile_Placeable
        End Get
        Set(ByVal Value As PlacementConstants)
            Tile_Placeable = Value
            Select Case Value
                Case PlacementConstants.Place_Default
                    ' Only the colour is restored; a Picture cleared by a tint stays cleared.
                    Me.BackColor = ButtonColor
                Case PlacementConstants.Place_NotOK
                    Me.BackColor = Color.FromArgb(255, 128, 128)
                    ' The background image is dropped so that the tint shows across the whole
                    ' tile.
                    Picture = Nothing
                Case PlacementConstants.Place_OK
                    Me.BackColor = Color.FromArgb(128, 255, 128)
                    Picture = Nothing
            End Select
        End Set
    End Property

    Public Sub TileMove(ByVal left As Integer, ByVal top As Integer)
        ' This moves the control in its parent's coordinates only; PlacedLeft and PlacedTop are
        ' left to the caller.
        Me.Left = left
        Me.Top = top
    End Sub

    ''' <summary>The caption centred, red for a special tile.</summary>
    Private Sub TOSPAD_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint
        ' The text is drawn over the whole client area, so the caption stays centred at any
        ' TileHeight.
        TextRenderer.DrawText(e.Graphics, Caption, Font, ClientRectangle, If(Specials.special, Color.Red, Color.Black), _
            TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>
    ''' One handler serves both the tile and its mark, so a drag can start on either.
    ''' </summary>
    Private Sub Tile_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown, picOption.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub
    Private Sub Tile_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove, picOption.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub
    Private Sub Tile_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp, picOption.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub
    Private Sub Tile_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.MouseLeave, picOption.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

End Class
