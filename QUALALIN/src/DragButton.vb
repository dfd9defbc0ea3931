''' <summary>
''' Holds the data of one part tile in the layout builder and turns its placement state into
''' colours, a completeness icon and a centred caption. The host reads and writes the public
''' properties, and most of them are plain stores with no side effects. Placeable, Picture,
''' ButtonColor and Complete change what the tile looks like at once. Placed only takes effect
''' through later calls: Complete reads it when choosing the icon, and Paint reads it when deciding
''' whether to draw the caption. The four one-pixel border labels and the option picture box are
''' child controls, so their mouse events are re-raised through the class's own Mouse events with
''' sender replaced by the tile.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(DragButton), "dragbutton.bmp")> Public Class DragButton

    Public TileON_Counter As Integer
    Public GTable_Counter As Integer
    ''' <summary>
    ''' Never allocated here, so it stays Nothing until a caller assigns an array.
    ''' </summary>
    Public TileON_Level() As Integer
    Public TileOptions As String
    Public TileOptionDescriptions As String
    Private Tile_complete As Boolean

    ''' <summary>
    ''' These Shadows events hide the UserControl events of the same name. A handler attached
    ''' through a DragButton reference receives them, while one attached through a Control or
    ''' UserControl reference binds to the base event and misses clicks on the child controls.
    ''' </summary>
    Public Shadows Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Although declared without Shadows, Resize and Paint still hide the base events of the same
    ''' name, because Visual Basic treats the missing keyword as shadowing.
    ''' </summary>
    Public Event Resize(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    'Possible locations of buttons on the builder panel.
    Public Enum PanelLocations
        None_TL
        Outside
        Inside
    End Enum
    Private Tile_Index As Int16
    Private Tile_Caption As String
    Private Tile_ACAD_Color As String
    Private Tile_StackOnLevel As Int16
    Private Tile_Level As Int16
    Private Tile_PartNumber As String
    Private Tile_Placed As Boolean
    Private Tile_PlaceLeft As Int32
    Private Tile_PlaceTop As Int32
    Private Tile_PlaceLevel As Int16
    Enum PlacementConstants
        Place_Default = 0
        Place_NotOK = 1
        Place_OK = 2
    End Enum
    ''' <summary>
    ''' Stores PlacedLocation. Tile_Location below stores PanelLocation, and the two are set
    ''' independently.
    ''' </summary>
    Private Tile_PlaceLocation As PanelLocations
    Private Tile_Location As PanelLocations
    Private Tile_Placeable As PlacementConstants
    Private Tile_Placed_Location As Point
    Private Tile_Color As System.Drawing.Color
    Private Tile_Image As System.Drawing.Image
    ''' <summary>
    ''' Filled only by the StackOnLevel setter.
    ''' </summary>
    Private Tile_StackOnLevelSTR As String
    Private Tile_Bottom As Integer
    ''' <summary>
    ''' Stores the overridden ForeColor, which is never passed to the base control, so the base
    ''' ForeColor does not change. RenderText draws with this value.
    ''' </summary>
    Private Tile_ForeColor As System.Drawing.Color

    <System.ComponentModel.Browsable(False)> _
    Public Property Complete() As Boolean
        Set(ByVal value As Boolean)
            ' The icon is chosen from Placed at the moment this is set. For example, with Placed
            ' False and value True the icon is cleared, and setting Placed to True afterwards
            ' leaves it blank until Complete is assigned again.
            Tile_complete = value
            If Placed = True Then
                If value = False Then
                    Me.picOption.Image = My.Resources.Incomplete
                Else
                    Me.picOption.Image = My.Resources.Complete
                End If
            Else
                Me.picOption.Image = Nothing
            End If
        End Set
        Get
            Return Tile_complete
        End Get
    End Property

    ''' <summary>
    ''' Holds the placement state of the tile.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property Placeable() As PlacementConstants
        Get
            Return Tile_Placeable
        End Get
        Set(ByVal value As PlacementConstants)
            ' Place_Default restores the remembered ButtonColor. The other two states paint fixed
            ' light red or light green and drop the background picture so it cannot hide the tint.
            ' Returning to Place_Default brings the picture back. RGB(255, 128, 128) packs
            ' red in the low byte: 255 + 128*256 + 128*65536 = 8421631, which FromOle reads back
            ' as R255 G128 B128.
            Tile_Placeable = value
            Select Case value
                Case PlacementConstants.Place_Default
                    Me.BackColor = Me.ButtonColor
                    Me.BackgroundImage = Me.Picture
                Case PlacementConstants.Place_NotOK
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 128))
                    Me.BackgroundImage = Nothing
                Case PlacementConstants.Place_OK
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(128, 255, 128))
                    Me.BackgroundImage = Nothing
            End Select
        End Set
    End Property

    Public Property Picture() As System.Drawing.Image
        Get
            Return Tile_Image
        End Get
        Set(ByVal value As System.Drawing.Image)
            ' The designer sets BackgroundImageLayout to Stretch, so the image fills the whole
            ' tile.
            Tile_Image = value
            Me.BackgroundImage = value
        End Set
    End Property

    Public Property ButtonColor() As System.Drawing.Color
        Get
            Return Tile_Color
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Kept separately from BackColor because the highlight colours overwrite BackColor,
            ' and Place_Default needs this value to undo them.
            Tile_Color = value
            Me.BackColor = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property PanelLocation() As PanelLocations
        Get
            Return Tile_Location
        End Get
        Set(ByVal value As PanelLocations)
            Tile_Location = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property PlacedLocation() As PanelLocations
        Get
            Return Tile_PlaceLocation
        End Get
        Set(ByVal value As PanelLocations)
            Tile_PlaceLocation = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property Index() As Int16
        Get
            Return Tile_Index
        End Get
        Set(ByVal value As Int16)
            Tile_Index = value
        End Set
    End Property

    Public Property Caption() As String
        Get
            Return Tile_Caption
        End Get
        Set(ByVal value As String)
            ' Nothing here calls Invalidate, so a new caption appears only at the next repaint,
            ' and only while Placed is True.
            Tile_Caption = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property ACADColor() As String
        Get
            Return Tile_ACAD_Color
        End Get
        Set(ByVal value As String)
            Tile_ACAD_Color = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property StackOnLevel() As Int16
        Get
            Return Tile_StackOnLevel
        End Get
        Set(ByVal value As Int16)
            ' Zero gives "Base" and any other value gives "Add-On " followed by the number, for
            ' example 2 gives "Add-On 2" and -1 gives "Add-On -1".
            If value = 0 Then
                Tile_StackOnLevelSTR = "Base"
            Else
                Tile_StackOnLevelSTR = "Add-On " & value
            End If
            Tile_StackOnLevel = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property tStackOnLevelSTR() As String
        Get
            ' Returns Nothing until StackOnLevel has been set at least once.
            tStackOnLevelSTR = Tile_StackOnLevelSTR
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property Level() As Int16
        Get
            Return Tile_Level
        End Get
        Set(ByVal value As Int16)
            Tile_Level = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property PlacedLevel() As Int16
        Get
            Return Tile_PlaceLevel
        End Get
        Set(ByVal value As Int16)
            Tile_PlaceLevel = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property PartNumber() As String
        Get
            Return Tile_PartNumber
        End Get
        Set(ByVal value As String)
            Tile_PartNumber = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property Placed() As Boolean
        Get
            Return Tile_Placed
        End Get
        Set(ByVal value As Boolean)
            ' Only stores the flag. To show the caption and the matching icon, the caller has to
            ' repaint the tile and set Complete again.
            Tile_Placed = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property PlacedLeft() As Int32
        Get
            Return Tile_PlaceLeft
        End Get
        Set(ByVal value As Int32)
            Tile_PlaceLeft = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property PlacedTop() As Int32
        Get
            Return Tile_PlaceTop
        End Get
        Set(ByVal value As Int32)
            Tile_PlaceTop = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property TileBottom() As Int32
        Get
            Return Tile_Bottom
        End Get
        Set(ByVal value As Int32)
            Tile_Bottom = value
        End Set
    End Property

    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return Tile_ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Tile_ForeColor = value
        End Set
    End Property

    Private Sub lnBottom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseDown
        ' Reassigning sender makes the host see the tile rather than the label. The coordinates in
        ' e stay relative to the label, which is a one-pixel strip at the tile's edge.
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

    Private Sub picOption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Moving the pointer from a child control onto the tile's own surface also raises this, so the
    ''' host can get MouseLeave while the pointer is still over the tile.
    ''' </summary>
    Private Sub picOption_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOption.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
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

    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove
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
    ''' Handles mouse down on the tile. All mouse events are handled this way.
    ''' </summary>
    ''' <param name="sender">This parameter is for the standard mouse event. "Me" indicates this button.</param>
    ''' <param name="e">Standard mouse event.</param>
    ''' <remarks>Standard mouse event.</remarks>
    Public Sub TileButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' Here sender is already this control, because the handler is attached to
        ' MyBase.MouseDown.
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the base event, so sender is already the tile and e already uses the tile's
    ''' coordinates. No substitution is needed.
    ''' </summary>
    Public Sub TileButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        RaiseEvent MouseUp(sender, e)
    End Sub

    Public Sub TileButton_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        RaiseEvent MouseMove(sender, e)
    End Sub

    Public Sub TileButton_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Passes the base Resize on through the shadowing Resize event.
        RaiseEvent Resize(sender, e)
    End Sub

    Public Sub TileButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Public Sub Tilebutton_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Unplaced tiles show only their colour and picture, with no caption.
        If Me.Placed = True Then
            RenderText(e)
        End If
        RaiseEvent Paint(sender, e)
    End Sub

    Private Sub RenderText(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim txtStyle As TextFormatFlags
        Dim sizeText As New SizeF
        ' The caption is measured with GDI+ but drawn with TextRenderer. With Option Strict off,
        ' the Single sizes are rounded to Integer on assignment.
        sizeText = e.Graphics.MeasureString(Caption, Me.Font)
        Dim txtWidth As Integer = sizeText.Width
        Dim txtHeight As Integer = sizeText.Height

        txtStyle = TextFormatFlags.Default
        ' TextFormatFlags.Default draws at the top-left of the rectangle, so the centring comes
        ' only from the rectangle's position. For a 115x30 tile and a caption measuring 60.4x13,
        ' width rounds to 60, left is CInt(27.5) = 28 (rounding to even) and top is CInt(8.5) = 8.
        System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Caption, Me.Font, New Rectangle(CInt((Me.Width - txtWidth) / 2), CInt((Me.Height - txtHeight) / 2), txtWidth, txtHeight), Me.ForeColor, txtStyle)
    End Sub

    ''' <summary>
    ''' Sets Left and then Top, which moves the control twice. PlacedLeft and PlacedTop are not
    ''' updated.
    ''' </summary>
    Public Sub TileMove(ByVal left As Int32, ByVal top As Int32)
        Me.Left = left
        Me.Top = top
    End Sub
End Class
