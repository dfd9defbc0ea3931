''' <summary>
''' The tile control of this product line (it was missing; written after the tile controls of the
''' other lines, TSTPAD and RIEPAD, with the members this line's code uses). It holds a tile's
''' type, height, options, placement and catalog data. TileHeight sets the pixel height (3 pixels
''' to the inch, as the frame heights of cTLEPanel), Type sets the default colour, the Tag the
''' popup menu reads and the caption, Placeable tints the tile while it is dragged and Complete
''' shows the Complete/Incomplete mark. The mouse events of the mark are raised as the tile's own.
''' </summary>
Public Class TLEPAD
    Inherits UserControl

    ''' <summary>
    ''' The 11-pixel mark at y 15 has its middle at 20.5, the middle of the 41-pixel tile; anchored
    ''' only to the right, it keeps its distance from the right edge and stays vertically centred as
    ''' TileHeight changes the height.
    ''' </summary>
    Public WithEvents picOption As New PictureBox With {.Location = New Point(98, 15), .Size = New Size(11, 11), .Anchor = AnchorStyles.Right, .BackColor = Color.Transparent, .SizeMode = PictureBoxSizeMode.StretchImage}
    ''' <summary>
    ''' Each tile has one tooltip, refilled by picOption_MouseMove every time the pointer moves over
    ''' the mark.
    ''' </summary>
    Private ReadOnly ToolTip As New ToolTip
    ''' <summary>
    ''' This is the tile's own catalog record; picOption_MouseMove reads PD, ONs and ODs from it.
    ''' </summary>
    Public sifData As cSifDataStructure.SIFDataStructure = New cSifDataStructure.SIFDataStructure
    ''' <summary>
    ''' When TileON_Counter is above 0, the mark's tooltip lists the options; GTable_Counter and
    ''' TileON_Level set how many groups, and how many options in each group, that list walks.
    ''' </summary>
    Public TileON_Counter As Integer
    Public GTable_Counter As Integer
    Public TileON_Level() As Integer
    Public TileOptions As String
    Public TileOptionDescriptions As String

    Public Specials As cSelriliaSpecials.OblaNia

    ''' <summary>
    ''' These events are re-raised from the handlers below with the tile as sender, so listeners get
    ''' the tile even when the mark was hit.
    ''' </summary>
    Public Event MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Event MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Event MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Event MouseLeave(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' These are backing fields; Tile_StackOnLevelSTR is kept up to date by the StackOnLevel setter
    ''' rather than computed on each read.
    ''' </summary>
    Dim Tile_Height As TileHeights
    Dim Tile_Type As TileTypes
    Dim Tile_Placeable As PlacementConstants
    Dim Tile_Image As Image
    Dim Tile_Color As Color
    Dim Tile_complete As Boolean
    Dim Tile_StackOnLevel As Short
    Dim Tile_StackOnLevelSTR As String

    ''' <summary>
    ''' Type gives every value it doesn't list, such as the Metal types and Accessory, the steel
    ''' colour and no Tag.
    ''' </summary>
    Public Enum TileTypes
        None_PT = 0
        Acoustic = 1
        Acoustic_Corridor = 2
        Acoustic_FloorFlush = 3
        Acoustic_FloorFlush_Corridor = 4
        Acoustic_PowerComm = 5
        Fabric = 6
        Fabric_Corridor = 7
        Fabric_FloorFlush = 8
        Fabric_FloorFlush_Corridor = 9
        Fabric_PowerComm = 10
        Metal = 11
        Metal_Corridor = 12
        Metal_FloorFlush = 13
        Metal_FloorFlush_Corridor = 14
        Metal_PowerComm = 15
        Wood = 16
        Wood_Corridor = 17
        Wood_PowerComm = 18
        BaseBoard = 19
        BaseBoard_Corridor = 20
        International_PowerComm = 21
        Accessory = 22
        Whiteboard = 23
        Architectural = 24
        Architectural_Corridor = 25
        Architectural_FloorFlush = 26
        Architectural_FloorFlush_Corridor = 27
        Glazed = 28
        Glazed_Corridor = 29
        Double_Glazed = 30
        Double_Glazed_Corridor = 31
        Architectural_Glazed = 32
        Architectural_Glazed_Corridor = 33
        Double_Architectural_Glazed = 34
        Double_Architectural_Glazed_Corridor = 35
        Glazed_Back = 36
        Glazed_Corridor_Back = 37
        Double_Glazed_Back = 38
        Double_Glaze_Corridor_Back = 39
        Architectural_Glazed_Back = 40
        Architectural_Glazed_Corridor_Back = 41
        Double_Architectural_Glazed_Back = 42
        Double_Architectural_Glazed_Corridor_Back = 43
    End Enum
    ''' <summary>The value is the height in pixels, 3 to the inch.</summary>
    Public Enum TileHeights
        ''' <summary>
        ''' Here TH_0 is 0, so that height sets the control's Height to 0; TH_15 = 15 × 3 = 45.
        ''' </summary>
        TH_0 = 0
        TH_5 = 15
        TH_6 = 18
        TH_9 = 27
        TH_12 = 36
        TH_15 = 45
        TH_20 = 60
        TH_21 = 63
        TH_24 = 72
        TH_26 = 78
        TH_29 = 87
        TH_30 = 90
        TH_32 = 96
        TH_35 = 105
        TH_36 = 108
        TH_41 = 123
        TH_45 = 135
    End Enum
    Public Enum TilePatterns
        None = 0
        SquareSolo = 1
        DotSolo = 2
        LargeDot = 3
        Louvered = 4
        LouverSolo = 5
    End Enum
    Public Enum TileFrameStyles
        N = 0
        S = 1
        W = 2
    End Enum
    Public Enum GlazingFinishStyles
        None = 0
        Clear = 1
        Frost = 2
    End Enum
    Public Enum PowerConfigurations
        None = 0
        Power = 1
        Power_Comm = 2
        Comm = 3
    End Enum
    Public Enum InternationalPowerConfigurations
        None = 0
        PowerCutOut_4_NoComm = 1
        PowerCutOut_4_1Comm = 2
        Comm_1_CutOut = 3
        Power_2_CutOut = 4
        Times_2_PowerCutOut_2 = 5
    End Enum
    Public Enum TileFinishStyles
        None = 0
        F = 1
        M = 2
        W = 3
    End Enum
    Public Enum WhiteBoardOptions
        None = 0
        NN = 1
        NT = 2
    End Enum
    Public Enum PanelLocations
        PanelInside = 1
        PanelOutside = 0
        Panel2sides = 2
    End Enum
    Public Enum PlacementConstants
        Place_Default = 0
        Place_NotOK = 1
        Place_OK = 2
    End Enum

    Public Property Patterns As TilePatterns
    Public Property TileFrameStyle As TileFrameStyles
    Public Property GlazingFinish As GlazingFinishStyles
    Public Property PowerConfiguration As PowerConfigurations
    Public Property InterationalPowerConfiguration As InternationalPowerConfigurations
    Public Property FinishStyle As TileFinishStyles
    Public Property WhiteBoardOption As WhiteBoardOptions
    Public Property VeritcalPosition As Integer
    Public Property Imported As Boolean
    Public Property Index As Short
    Public Property Caption As String
    Public Property ACADColor As String
    Public Property Level As Short
    Public Property PartNumber As String
    Public Property Placed As Boolean
    Public Property PlacedLeft As Integer
    Public Property PlacedTop As Integer
    Public Property PlacedLevel As Short
    ''' <summary>
    ''' Both locations start as Panel2sides (2), not as PanelOutside (0).
    ''' </summary>
    Public Property PlacedLocation As PanelLocations = PanelLocations.Panel2sides
    Public Property PanelLocation As PanelLocations = PanelLocations.Panel2sides
    Public Property Place_Type As TileTypes

    Public Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal Value As TileHeights)
            Tile_Height = Value
            ' Only Height changes here; the width stays 115 unless a caller changes it.
            Me.Height = Tile_Height
        End Set
    End Property

    Public ReadOnly Property HeightSTR() As String
        Get
            Return ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property

    ''' <summary>
    ''' Sets the type's default colour and its ACAD colour, the Tag by which the popup menu offers
    ''' the colour ("Fabric"), the glazing finish ("Glazed") or the pattern ("Architectural",
    ''' "Architectural Glazed"), and the type's caption. A baseboard takes the colour of its finish.
    ''' </summary>
    Public Property Type() As TileTypes
        Get
            Return Tile_Type
        End Get
        Set(ByVal Value As TileTypes)
            ' The Tag is cleared first, so wood, baseboard, whiteboard and steel types keep no Tag
            ' from the previous type.
            Me.Tag = ""
            Select Case Value
                Case TileTypes.None_PT
                    ButtonColor = cColor.tileColorNone
                Case TileTypes.Acoustic, TileTypes.Acoustic_Corridor, TileTypes.Acoustic_FloorFlush, TileTypes.Acoustic_FloorFlush_Corridor, _
                     TileTypes.Fabric, TileTypes.Fabric_Corridor, TileTypes.Fabric_FloorFlush, TileTypes.Fabric_FloorFlush_Corridor, _
                     TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.International_PowerComm
                    ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case TileTypes.Glazed, TileTypes.Glazed_Corridor, TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, _
                     TileTypes.Glazed_Back, TileTypes.Glazed_Corridor_Back, TileTypes.Double_Glazed_Back, TileTypes.Double_Glaze_Corridor_Back
                    ButtonColor = cColor.tileColorGlazed
                    Me.Tag = "Glazed"
                ' These types take the same colour as plain glazing but a different Tag, so the
                ' popup menu offers the pattern rather than the glazing finish.
                Case TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor, _
                     TileTypes.Architectural_Glazed_Back, TileTypes.Architectural_Glazed_Corridor_Back, TileTypes.Double_Architectural_Glazed_Back, TileTypes.Double_Architectural_Glazed_Corridor_Back
                    ButtonColor = cColor.tileColorGlazed
                    Me.Tag = "Architectural Glazed"
                Case TileTypes.Architectural, TileTypes.Architectural_Corridor, TileTypes.Architectural_FloorFlush, TileTypes.Architectural_FloorFlush_Corridor
                    ButtonColor = cColor.tileColorPerforated
                    Me.Tag = "Architectural"
                Case TileTypes.Wood, TileTypes.Wood_Corridor, TileTypes.Wood_PowerComm
                    ButtonColor = cColor.tileColorWood
                Case TileTypes.BaseBoard, TileTypes.BaseBoard_Corridor
                    ' FinishStyle is read at the moment Type is set, so it has to be set first:
                    ' FinishStyle W followed by Type BaseBoard gives wood, and changing
                    ' FinishStyle afterwards leaves the colour as it was; None and M fall through
                    ' to steel.
                    If FinishStyle = TileFinishStyles.F Then
                        ButtonColor = cColor.tileColorFabric
                    ElseIf FinishStyle = TileFinishStyles.W Then
                        ButtonColor = cColor.tileColorWood
                    Else
                        ButtonColor = cColor.tileColorSteel
                    End If
                Case TileTypes.Whiteboard
                    ButtonColor = cColor.tileColorWhiteboard
                Case Else
                    ButtonColor = cColor.tileColorSteel
            End Select
            ' The caption is taken from Value, so its order against Tile_Type doesn't matter; the
            ' new caption appears at the next repaint.
            Tile_Type = Value
            ' The ACAD colour is derived from ButtonColor, so it has to come after the Select.
            ACADColor = cColor.FindACAD_Color(ButtonColor)
            Caption = ConvertTileType_TT_STR(Value)
        End Set
    End Property

    ''' <summary>The drag feedback: light red where the tile can't go, light green where it can.</summary>
    Public Property Placeable() As PlacementConstants
        Get
            Return Tile_Placeable
        End Get
        Set(ByVal Value As PlacementConstants)
            Tile_Placeable = Value
            Select Case Value
                Case PlacementConstants.Place_Default
                    ' Only the colour is restored; a Picture cleared while the tile was tinted
                    ' stays cleared.
                    Me.BackColor = ButtonColor
                Case PlacementConstants.Place_NotOK
                    ' RGB packs red into the low byte of an OLE colour, which FromOle reads back
                    ' as red 255, green 128 and blue 128.
                    Me.BackColor = ColorTranslator.FromOle(RGB(255, 128, 128))
                    Picture = Nothing
                Case PlacementConstants.Place_OK
                    Me.BackColor = ColorTranslator.FromOle(RGB(128, 255, 128))
                    Picture = Nothing
            End Select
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

    ''' <summary>
    ''' This colour is kept apart from BackColor so that Placeable can return to it after the drag
    ''' tint.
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

    ''' <summary>A placed tile shows the Complete or the Incomplete mark; an unplaced one none.</summary>
    Public Property Complete() As Boolean
        Get
            Return Tile_complete
        End Get
        Set(ByVal Value As Boolean)
            Tile_complete = Value
            ' This reads Placed, so Placed must be set first; setting Placed later doesn't update
            ' the mark.
            If Not Placed Then
                picOption.Image = Nothing
            ElseIf Value Then
                picOption.Image = My.Resources.Complete
            Else
                picOption.Image = My.Resources.Incomplete
            End If
        End Set
    End Property

    ''' <summary>0 is the base frame ("Base"), n the n-th add-on ("Add-On n").</summary>
    Public Property StackOnLevel() As Short
        Get
            Return Tile_StackOnLevel
        End Get
        Set(ByVal Value As Short)
            ' For example, a value of 2 gives "Add-On 2"; until the first assignment the text is
            ' Nothing, because the field starts unset.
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
            Return Tile_StackOnLevelSTR
        End Get
    End Property

    Public Sub New()
        ' A height of 41 matches no TileHeights value; Tile_Height is set to TH_6 directly, so the
        ' height stays 41 until TileHeight is assigned.
        Size = New Size(115, 41)
        Controls.Add(picOption)
        BackgroundImageLayout = ImageLayout.Stretch
        Tile_Height = TileHeights.TH_6
        ' This goes through the property, so a new tile starts with the None colour, an empty Tag,
        ' an ACAD colour and its caption.
        Type = TileTypes.None_PT
    End Sub

    Public Sub TileMove(ByVal left As Integer, ByVal top As Integer)
        ' This moves the control only; PlacedLeft and PlacedTop are not touched.
        Me.Left = left
        Me.Top = top
    End Sub

    ''' <summary>A raised border and the caption, centred, in ForeColor (red for a special, set by frmSpecials).</summary>
    Private Sub TLEPAD_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint
        ' With no BorderStyle set on the control, the raised border is drawn here on every paint.
        ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.RaisedInner)
        TextRenderer.DrawText(e.Graphics, Caption, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>
    ''' The mark forwards mouse down, up and leave to the tile, so a drag can start on it; its mouse
    ''' move goes to picOption_MouseMove instead and is not raised.
    ''' </summary>
    Private Sub Part_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown, picOption.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub
    Private Sub Part_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub
    Private Sub Part_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp, picOption.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub
    Private Sub Part_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.MouseLeave, picOption.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    ''' <summary>Over the mark, the tooltip lists the tile's catalog options.</summary>
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picOption.MouseMove
        Dim strTemp As String = ""
        ' With no options and not complete, strTemp stays empty, and setting that empty text means
        ' the mark shows no tooltip.
        If TileON_Counter > 0 Or Complete Then
            ToolTip.ToolTipTitle = PartNumber
            ' The text starts with the PD line, a header row and a dashed rule, then adds one
            ' OptionsOnToolTip line per option.
            strTemp = sifData.PD & vbCr & vbCr & OptionsOnToolTip(1, "Option", "Description") & "-----------------------------------------------------" & vbCr
            ' Groups and options are counted from 1: for group i, options 1 to TileON_Level(i) are
            ' read from ONs(i, j) and ODs(i, j), so GTable_Counter 2 with levels 3 and 1 gives
            ' four lines.
            For i As Integer = 1 To GTable_Counter
                For j As Integer = 1 To TileON_Level(i)
                    strTemp = strTemp & OptionsOnToolTip(TileON_Counter, sifData.ONs(i, j), sifData.ODs(i, j))
                Next
            Next
        End If
        ' The tooltip text is set on every move, so it follows option changes without any other
        ' refresh.
        ToolTip.SetToolTip(picOption, strTemp)
    End Sub

End Class
