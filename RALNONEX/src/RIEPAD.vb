''' <summary>
''' A panel tile control that stores a panel's type, height, placement, part number and option data
''' as properties, and turns some of them straight into visuals. Type picks the background colour
''' and resets Caption, TileHeight resizes the control, Placeable tints it for drop feedback, and
''' Complete with PanelLocation picks the small status icon. Mouse events from the four border
''' labels and the icon are raised again as the tile's own events with the tile as sender, so the
''' host handles one object whichever child was hit. Visuals change only inside setters, so the
''' order in which properties are assigned matters.
''' </summary>
Public Class RIEPAD
    'Events
    Public Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event Resize(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    ''' <summary>
    ''' Each tile gets its own instance. The icon tooltip reads PD as the first line and the ONs and
    ''' ODs tables, indexed from 1 by GTable and option position.
    ''' </summary>
    Public sifData As New SIFDataStructure

    'SIF OPTIONS stuff
    Public TileON_Counter As Integer 'counting the ON levels per tile
    Public GTable_Counter As Integer 'counting the GTables per tile
    ''' <summary>
    ''' Indexed from 1 by GTable number. The tooltip loop reads these bounds from the cTile entry at
    ''' this tile's Index, not from this field directly.
    ''' </summary>
    Public TileON_Level() As Integer 'storing the level of the tyle per tile
    Public TileOptions As String 'all desccriptions concatenated in 1 string
    Public TileOptionDescriptions As String 'all code+desccriptions concatenated in 1 string


    'Property variables
    Private Tile_Height As Heights
    Private Tile_Type As Types
    Private Tile_PlaceType As Types
    Private Tile_VerticalPosition As Integer
    Private Tile_Imported As Boolean
    Private Tile_WConfiguration As WhiteboardConfigurations
    Private Tile_AConfiguration As AccessoryConfigurations
    Private Tile_Partnumber As String
    Private Tile_complete As Boolean
    ''' <summary>
    ''' Starts at NP, so TypeSTR has a defined power value before any caller sets ServiceBeamPower.
    ''' </summary>
    Private Tile_ServiceBeamPower As ServiceBeamPowerOptions = ServiceBeamPowerOptions.NP
    Private Tile_Index As Short
    Private Tile_Caption As String
    Private Tile_ACAD_Color As String
    Private Tile_StackOnLevel As Short
    Private Tile_Level As Short


    Private Tile_Placed As Boolean
    Private Tile_PlaceLeft As Integer
    Private Tile_PlaceTop As Integer
    Private Tile_PlaceLevel As Short

    ''' <summary>
    ''' Without these initializers both fields would default to 0, which is PanelOutside.
    ''' Panel2sides means a new tile shows no status icon.
    ''' </summary>
    Private Tile_PlaceLocation As PanelLocations = PanelLocations.Panel2sides
    Private Tile_Location As PanelLocations = PanelLocations.Panel2sides

    Private Tile_Placeable As PlacementConstants

    Private Tile_Placed_Location As Point
    Private Tile_Color As Color
    Private Tile_Image As Image
    Private Tile_StackOnLevelSTR As String
    Private Tile_Bottom As Integer
    Private tile_PlacedColor As Color


    ''' <summary>
    ''' Only PanelOutside drives the completeness icon; the other two values clear it.
    ''' </summary>
    Enum PanelLocations
        PanelInside = 1
        PanelOutside = 0
        Panel2sides = 2
    End Enum

    Enum ServiceBeamPowerOptions
        NP = 0
        P1 = 1
        P2 = 2
    End Enum

    Enum WhiteboardConfigurations
        None = 0
        WF = 1
        WW = 2
    End Enum
    Enum AccessoryConfigurations
        None = 0
        AF = 1
        AA = 2
    End Enum
    Enum Types
        None_PT = 0
        Fabric = 1
        Laminate = 2
        Membrane = 3
        Translucent = 4
        Metal = 5
        Whiteboard = 6
        Accessory = 7
        Beam = 8
        Service_Beam = 9
    End Enum
    ''' <summary>
    ''' The numeric values are used directly as pixel heights: TileHeight assigns the value to
    ''' Me.Height, and TileBottom adds it to PlacedTop.
    ''' </summary>
    Enum Heights
        TH_0 = 1
        TH_3 = 12
        TH_6 = 24
        TH_9 = 36
        TH_14 = 44
        TH_20 = 68
        TH_28 = 100
        TH_40 = 148
        TH_48 = 180
        TH_60 = 228
        TH_80 = 308
    End Enum
    ''' <summary>
    ''' Thresholds compared with a tile's Heights value: only a 60" H fabric tile is at or above
    ''' TH_19, the one fabric height that the powered service beam checks keep apart.
    ''' </summary>
    Enum TileHeights
        TH_19 = 228
    End Enum
    ''' <summary>
    ''' Implicit numbering gives Place_NotOK = 1 and Place_OK = 2.
    ''' </summary>
    Enum PlacementConstants
        Place_Default = 0
        Place_NotOK
        Place_OK
    End Enum
    Public Property ServiceBeamPower() As ServiceBeamPowerOptions
        Get
            Return Tile_ServiceBeamPower
        End Get
        Set(ByVal ServiceBeamPower As ServiceBeamPowerOptions)
            Tile_ServiceBeamPower = ServiceBeamPower
        End Set
    End Property
    Public Property WConfiguration() As WhiteboardConfigurations
        Get
            Return Tile_WConfiguration
        End Get
        Set(ByVal WConfiguration As WhiteboardConfigurations)
            Tile_WConfiguration = WConfiguration
        End Set
    End Property
    Public Property AConfiguration() As AccessoryConfigurations
        Get
            Return Tile_AConfiguration
        End Get
        Set(ByVal AConfiguration As AccessoryConfigurations)
            Tile_AConfiguration = AConfiguration
        End Set
    End Property
    Public Property Imported() As Boolean
        Get
            Return Tile_Imported
        End Get
        Set(ByVal Value As Boolean)
            Tile_Imported = Value
        End Set
    End Property
    ''' <summary>
    ''' Plain store; nothing in this class reads the value.
    ''' </summary>
    Public Property VeritcalPosition() As Integer
        Get
            Return Tile_VerticalPosition
        End Get
        Set(ByVal Value As Integer)
            Tile_VerticalPosition = Value
        End Set
    End Property
    ''' <summary>
    ''' Setting this property resizes the control. For example, TH_20 makes the tile 68 pixels tall.
    ''' </summary>
    Public Property TileHeight() As Heights
        Get
            Return Tile_Height
        End Get
        Set(ByVal Height As Heights)
            Tile_Height = Height
            Me.Height = Tile_Height
        End Set
    End Property
    ''' <summary>
    ''' Derived from the stored enum rather than the control's current Height, so a direct resize of
    ''' the control does not change this text.
    ''' </summary>
    Public ReadOnly Property HeightSTR() As String
        Get
            Return ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property
    Public Property Place_Type() As Types
        Get
            Return Tile_PlaceType
        End Get
        Set(ByVal Type As Types)
            Tile_PlaceType = Type
        End Set
    End Property

    ''' <summary>
    ''' The colour is chosen first, then Tile_Type is stored, and only then is Caption taken from
    ''' TypeSTR, which reads Tile_Type. Moving the Caption line above the assignment would give the
    ''' caption of the previous type. Only Fabric leaves a non-empty Tag. A value outside the enum
    ''' keeps the previous colour but is still stored.
    ''' </summary>
    Public Property Type() As Types
        Get
            Return Tile_Type
        End Get
        Set(ByVal Type As Types)
            Select Case Type
                Case Types.None_PT
                    ButtonColor = cColor.tileColorNone
                    Me.Tag = ""
                Case Types.Fabric
                    ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case Types.Whiteboard
                    ButtonColor = System.Drawing.ColorTranslator.FromOle(RGB(234, 234, 234))
                    Me.Tag = ""
                Case Types.Laminate
                    ButtonColor = cColor.tileColorLaminate
                    Me.Tag = ""
                Case Types.Membrane
                    ButtonColor = cColor.tileColorFundation
                    Me.Tag = ""
                Case Types.Translucent
                    ButtonColor = cColor.tileColorGlazed
                    Me.Tag = ""
                Case Types.Metal
                    ButtonColor = cColor.tileColorSteel
                    Me.Tag = ""
                Case Types.Accessory
                    ButtonColor = cColor.tileColorPerforated
                    Me.Tag = ""
                Case Types.Beam, Types.Service_Beam
                    ButtonColor = cColor.tileColorPerforated
                    Me.Tag = ""
            End Select
            Tile_Type = Type
            ' TypeSTR also reads power, whiteboard and accessory configuration, so those should be
            ' set before Type. Changing them later does not refresh Caption.
            Caption = TypeSTR
        End Set
    End Property
    ''' <summary>
    ''' Computed on every read from the current type and its three configuration options.
    ''' </summary>
    Public ReadOnly Property TypeSTR() As String
        Get
            Return ConvertTileType_TT_STR(Tile_Type, Tile_ServiceBeamPower, Tile_WConfiguration, Tile_AConfiguration)
        End Get
    End Property

    ''' <summary>
    ''' Gives drag feedback. Default restores the type colour kept in ButtonColor, while NotOK and
    ''' OK tint the tile red or green and also clear the background picture. Returning to Default
    ''' does not bring the picture back.
    ''' </summary>
    Public Property Placeable() As PlacementConstants
        Get
            Return Tile_Placeable
        End Get
        Set(ByVal Placeable As PlacementConstants)
            Tile_Placeable = Placeable
            Select Case Placeable
                Case PlacementConstants.Place_Default
                    Me.BackColor = ButtonColor
                Case PlacementConstants.Place_NotOK
                    ' RGB packs red into the low byte, and FromOle reads that same layout, so the
                    ' tint is red 255, green 128, blue 128.
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 128))
                    Picture = Nothing
                Case PlacementConstants.Place_OK
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(128, 255, 128))
                    Picture = Nothing
            End Select
        End Set
    End Property
    Public Property Picture() As Image
        Get
            Return Tile_Image
        End Get
        Set(ByVal Image As Image)
            Tile_Image = Image
            Me.BackgroundImage = Image
        End Set
    End Property

    ''' <summary>
    ''' Tile_Color keeps the type colour apart from BackColor. This lets Placeable tint BackColor
    ''' temporarily and later restore the type colour.
    ''' </summary>
    Public Property ButtonColor() As Color
        Get
            Return Tile_Color
        End Get
        Set(ByVal Color As Color)
            Tile_Color = Color
            Me.BackColor = Color
        End Set
    End Property

    ''' <summary>
    ''' Outside panels show Complete or Incomplete according to the current Complete value, and
    ''' other locations clear the icon. This setter does not check Placed, unlike the Complete
    ''' setter.
    ''' </summary>
    Public Property PanelLocation() As PanelLocations
        Get
            Return Tile_Location
        End Get
        Set(ByVal Location As PanelLocations)
            Tile_Location = Location
            If Tile_Location = PanelLocations.PanelOutside Then
                If Not Complete Then
                    picOption.Image = My.Resources.Incomplete
                Else
                    picOption.Image = My.Resources.Complete
                End If
            Else
                picOption.Image = Nothing
            End If
        End Set
    End Property
    Public Property PlacedLocation() As PanelLocations
        Get
            Return Tile_PlaceLocation
        End Get
        Set(ByVal PlaceLocation As PanelLocations)
            Tile_PlaceLocation = PlaceLocation
        End Set
    End Property
    Public Property Index() As Short
        Get
            Return Tile_Index
        End Get
        Set(ByVal Index As Short)
            Tile_Index = Index
        End Set
    End Property
    Public Property Caption() As String
        Get
            Return Tile_Caption
        End Get
        Set(ByVal Caption As String)
            Tile_Caption = Caption
        End Set
    End Property
    ''' <summary>
    ''' Looked up from ButtonColor on every read, so it follows the type colour and not a temporary
    ''' placement tint.
    ''' </summary>
    Public ReadOnly Property ACADColor() As String
        Get
            Return cColor.FindACAD_Color(ButtonColor)
        End Get
    End Property
    Public Property PlacedColor() As Color
        Get
            Return tile_PlacedColor
        End Get
        Set(ByVal PlaceColor As Color)
            tile_PlacedColor = PlaceColor
        End Set
    End Property

    ''' <summary>
    ''' The label text is built when the level is set. For example, 0 gives "Base" and 3 gives
    ''' "Add-On 3".
    ''' </summary>
    Public Property StackOnLevel() As Short
        Get
            Return Tile_StackOnLevel
        End Get
        Set(ByVal StackOnLevel As Short)
            If StackOnLevel = 0 Then
                Tile_StackOnLevelSTR = "Base"
            Else
                Tile_StackOnLevelSTR = "Add-On " & StackOnLevel
            End If
            Tile_StackOnLevel = StackOnLevel
        End Set
    End Property
    ''' <summary>
    ''' Returns Nothing until StackOnLevel has been assigned at least once, because the text field
    ''' is filled only by that setter.
    ''' </summary>
    Public ReadOnly Property tStackOnLevelSTR() As String
        Get
            Dim StackOnLevel As String
            StackOnLevel = Tile_StackOnLevelSTR
            Return StackOnLevel
        End Get
    End Property
    Public Property Level() As Short
        Get
            Return Tile_Level
        End Get
        Set(ByVal Level As Short)
            Tile_Level = Level
        End Set
    End Property
    Public Property PlacedLevel() As Short
        Get
            Return Tile_PlaceLevel
        End Get
        Set(ByVal PlaceLevel As Short)
            Tile_PlaceLevel = PlaceLevel
        End Set
    End Property

    Public Property PartNumber() As String
        Get
            Return Tile_Partnumber
        End Get
        Set(ByVal PartNumber As String)
            Tile_Partnumber = PartNumber
        End Set
    End Property
    Public Property Placed() As Boolean
        Get
            Return Tile_Placed
        End Get
        Set(ByVal Placed As Boolean)
            Tile_Placed = Placed
        End Set
    End Property

    Public Property PlacedLeft() As Integer
        Get
            Return Tile_PlaceLeft
        End Get
        Set(ByVal PlacedLeft As Integer)
            Tile_PlaceLeft = PlacedLeft
        End Set
    End Property
    Public Property PlacedTop() As Integer
        Get
            Return Tile_PlaceTop
        End Get
        Set(ByVal PlacedTop As Integer)
            Tile_PlaceTop = PlacedTop
        End Set
    End Property
    ''' <summary>
    ''' Placed top plus the height enum value. For example, PlacedTop 100 with TH_6 gives 124.
    ''' </summary>
    Public ReadOnly Property TileBottom() As Integer
        Get
            Return Tile_PlaceTop + Tile_Height
        End Get
    End Property

    ''' <summary>
    ''' The icon appears only for a placed tile on the outside location. Set Placed and
    ''' PanelLocation before Complete, because changing Placed afterwards does not refresh the icon.
    ''' </summary>
    Public Property Complete() As Boolean
        Get
            Return Tile_complete
        End Get
        Set(ByVal Complete As Boolean)
            Tile_complete = Complete
            If Placed Then
                If PanelLocation = PanelLocations.PanelOutside Then
                    If Not Complete Then
                        picOption.Image = My.Resources.Incomplete
                    Else
                        picOption.Image = My.Resources.Complete
                    End If
                Else
                    picOption.Image = Nothing
                End If
            Else
                picOption.Image = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' The sender is replaced with the tile so the host sees one control. The coordinates in e
    ''' remain relative to the border label, not to the tile.
    ''' </summary>
    Private Sub lnBottom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseDown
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
    ''' Clicks on the status icon act as clicks on the tile.
    ''' </summary>
    Private Sub picOption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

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

    ''' <summary>
    ''' Builds the tooltip fresh on each move, and only when the tile has options or is complete.
    ''' Moves over the icon drive the tooltip only and are not raised as MouseMove to the host.
    ''' </summary>
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove

        If TileON_Counter > 0 Or Complete Then
            ToolTip.ToolTipTitle = PartNumber
            Dim i, j As Integer
            Dim msg, descrStr As String
            msg = Nothing
            ' The first argument 1 marks a header row, and the literal column names form the
            ' heading above the dashed rule.
            descrStr = OptionsOnToolTip(1, "Option", "Description") 'inserts the GT header into the tooltip
            descrStr = descrStr & "-----------------------------------------------------"
            msg = sifData.PD & vbCr & vbCr
            msg = msg & descrStr & vbCr

            ' The loop bounds come from the cTile entry at this tile's Index, so Index must
            ' address a valid entry whose counts fit within sifData's ONs and ODs tables. For
            ' example, GTable_Counter 2 with levels 3 and 1 appends four option rows.
            For i = 1 To cTile(Index).GTable_Counter   '  for each GTable

                For j = 1 To cTile(Index).TileON_Level(i) ' for the number of ONS on this level

                    msg = msg & OptionsOnToolTip(TileON_Counter, sifData.ONs(i, j), sifData.ODs(i, j))

                Next

            Next i
            ' The sender is not replaced here, so the tooltip is attached to the icon itself.
            ToolTip.SetToolTip(sender, msg)
        Else
            ToolTip.SetToolTip(sender, "")
        End If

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
    ''' For events raised by the tile itself, the sender is already the tile. This assignment and
    ''' the pass-through in the handlers below therefore behave the same way.
    ''' </summary>
    Public Sub TileButton_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Public Sub TileButton_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp
        RaiseEvent MouseUp(sender, e)
    End Sub

    Public Sub TileButton_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        RaiseEvent MouseMove(sender, e)
    End Sub

    Public Sub TileButton_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        RaiseEvent Resize(sender, e)
    End Sub
    Public Sub TileButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.MouseLeave
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Public Sub Tilebutton_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        RaiseEvent Paint(sender, e)
    End Sub
    

    ''' <summary>
    ''' Tile_Height is set through the field, not through TileHeight, so the control keeps the
    ''' 47-pixel designer height while HeightSTR and TileBottom use TH_6. Setting Type to Fabric
    ''' applies the colour and a TypeSTR caption, and the next line then replaces that caption with
    ''' "Fabric".
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Tile_Height = Heights.TH_6
        Type = Types.Fabric

        Caption = "Fabric"

    End Sub
    ''' <summary>
    ''' Moves the control within its parent in two steps. PlacedLeft and PlacedTop are separate
    ''' stored values and are not updated here.
    ''' </summary>
    Public Sub TileMove(ByVal left As Integer, ByVal top As Integer)
        Me.Left = left
        Me.Top = top
    End Sub

End Class
