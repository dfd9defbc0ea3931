Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Imports QUALALIN.TDIPAD

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
#Region "Tile Options"
#Region "   Create New Tile - Common entry point when user clicks on catalog item"
	''' <summary>
	''' Turns mouse actions on the catalog pictures and on the fifteen placed tile controls into
	''' drag-and-drop of tiles onto the panel, and runs the main and right-click menus. A catalog
	''' press claims a free slot in the shared cTile array and maps the item's Tag to a tile height.
	''' It then starts the drag through TileMouseDown and fills in default power settings. Moves and
	''' releases go to TileMouseMove and TileMouseUp only while the shared Dragging flag is set, and
	''' the runcatalog and CtrL_Down flags decide which handlers act at all. IntcurrentTile is the
	''' shared cursor: press handlers set it, and the delete, property, special and colour commands
	''' act on whichever slot it holds. Menu commands flip view flags and call refresh routines,
	''' reset the design, or remove add-ons and tiles.
	''' </summary>
	Private Sub newTile_MouseDown(ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileType As TileTypes)
		' The drag cursor is set first, so it stays in place even when no slot is free and the
		' method exits early.
		Me.Cursor = cCursors.customCursors(0)
		IntcurrentTile = FindAvailableTileIndex ' Find an open tile.
		' FindAvailableTileIndex returns 100 when every slot is taken. The method then warns and
		' exits before any tile state is written, which leaves IntcurrentTile at 100.
		If IntcurrentTile = 100 Then
			MsgBox("Error - Ran out of Fascias to place.", MsgBoxStyle.Information Or MsgBoxStyle.Question, "  ProjectPanel - Error")
			Exit Sub
		End If
		' Index is the catalog item's position from its Tag, and each of 1 through 14 picks one
		' height; for example, Tag "4" gives TH_13. Cases 12 and 13 give TH_37 and TH_35, so the
		' list is not in height order. Any other value skips TileMouseDown, so no drag starts, but
		' the power defaults below are still written to the claimed slot.
		Select Case Index
			Case 1
				' The final False marks a new tile from the catalog; cTile_MouseDown passes True
				' when re-dragging a tile already placed.
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_6, e, False)
			Case 2
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_7, e, False)
			Case 3
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_9, e, False)
			Case 4
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_13, e, False)
			Case 5
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_15, e, False)
			Case 6
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_22, e, False)
			Case 7
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_23, e, False)
			Case 8
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_24, e, False)
			Case 9
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_28, e, False)
			Case 10
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_29, e, False)
			Case 11
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_30, e, False)
			Case 12
				TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_37, e, False)
            Case 13
                TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_35, e, False)
            Case 14
                TileMouseDown(IntcurrentTile, TileType, TileHeights.TH_41, e, False)
            Case Else

        End Select
		' POwer and Base Feeds
		Select Case TileType
			' The international power types get the four cut-out with R and B orientation, and
			' their PowerOutletConfiguration is not touched here.
			Case TileTypes.SolidPowerIntD, TileTypes.MetalPowerIntL, TileTypes.TackablePowerIntL
				cTile(IntcurrentTile).InternationalPowerCutOut = InternationalPowerCutOuts.Four_Cut_Out
				cTile(IntcurrentTile).PowerCommOrientation = PowerCommOrientations.R
				cTile(IntcurrentTile).VertPowerCommOrientation = VertPowerCommOrientations.B
			' The standard power and both base-feed types get the DulplexOutletPlusVDM_1 outlet
			' configuration with the same R and B orientation.
			Case TileTypes.SolidPowerD, TileTypes.MetalPowerL, TileTypes.TackablePowerL, TileTypes.MetalBaseFeedL, TileTypes.FabricBaseFeedL
				cTile(IntcurrentTile).PowerOutletConfiguration = PowerOutletConfigurations.DulplexOutletPlusVDM_1
				cTile(IntcurrentTile).PowerCommOrientation = PowerCommOrientations.R
				cTile(IntcurrentTile).VertPowerCommOrientation = VertPowerCommOrientations.B
			' Every other type is cleared to no outlets and orientation N. All three branches set
			' the vertical orientation to B.
			Case Else
				cTile(IntcurrentTile).PowerOutletConfiguration = PowerOutletConfigurations.None
				cTile(IntcurrentTile).PowerCommOrientation = PowerCommOrientations.N
				cTile(IntcurrentTile).VertPowerCommOrientation = VertPowerCommOrientations.B
		End Select

	End Sub
#End Region

#Region "Picture Box's associated with the Tile Classes - Moving tiles around"
#Region "   When Mouse goes down over a tile"
	''' <summary>
	''' One handler serves all fifteen placed tile controls, and the sender's Index is the tile's
	''' slot in cTile. IntcurrentTile is set for any button, so the right-click menu that opens next
	''' acts on this tile.
	''' </summary>
	Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TDIPAD0.MouseDown, Tdipad13.MouseDown, Tdipad14.MouseDown, Tdipad9.MouseDown, Tdipad10.MouseDown, Tdipad11.MouseDown, Tdipad12.MouseDown, Tdipad5.MouseDown, Tdipad6.MouseDown, Tdipad7.MouseDown, Tdipad8.MouseDown, Tdipad3.MouseDown, Tdipad4.MouseDown, Tdipad2.MouseDown, Tdipad1.MouseDown
		Dim Index As Short = CType(sender, TDIPAD).Index
		IntcurrentTile = Index
		' A plain left press (no Ctrl) re-drags the existing tile with its current type and
		' height, passing True because the tile is already placed.
		If e.Button = System.Windows.Forms.MouseButtons.Left And CtrL_Down = False Then ' This will allow a new instance of the tile type you are currently clicking on.
			Me.Cursor = cCursors.customCursors(0)
			TileMouseDown(Index, cTile(Index).Type, cTile(Index).TileHeight, e, True)
        Else
            Dragging = False
            Select Case cTile(Index).Type
                Case TileTypes.TackableD, TileTypes.TackableL, TileTypes.TackablePowerL, TileTypes.TackablePowerIntL, TileTypes.FabricBaseFeedL
                    mnuTileColor.Enabled = True
                Case Else
                    mnuTileColor.Enabled = False
            End Select
        End If
    End Sub
#End Region

#Region "   When Mouse leaves a tile"
    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDIPAD0.MouseLeave, Tdipad13.MouseLeave, Tdipad14.MouseLeave, Tdipad9.MouseLeave, Tdipad10.MouseLeave, Tdipad11.MouseLeave, Tdipad12.MouseLeave, Tdipad5.MouseLeave, Tdipad6.MouseLeave, Tdipad7.MouseLeave, Tdipad8.MouseLeave, Tdipad3.MouseLeave, Tdipad4.MouseLeave, Tdipad2.MouseLeave, Tdipad1.MouseLeave
		' Leaving a tile restores the default cursor and blanks the tool tip by passing empty
		' title and text.
		Me.Cursor = System.Windows.Forms.Cursors.Default
		SetToolTips(sender, "", "", System.Windows.Forms.ToolTipIcon.None)
	End Sub
#End Region

#Region "   When Mouse moves over a tile"
	Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TDIPAD0.MouseMove, Tdipad13.MouseMove, Tdipad14.MouseMove, Tdipad9.MouseMove, Tdipad10.MouseMove, Tdipad11.MouseMove, Tdipad12.MouseMove, Tdipad5.MouseMove, Tdipad6.MouseMove, Tdipad7.MouseMove, Tdipad8.MouseMove, Tdipad3.MouseMove, Tdipad4.MouseMove, Tdipad2.MouseMove, Tdipad1.MouseMove
		Dim Index As Integer = CType(sender, TDIPAD).Index
		' There are three branches. A left-button drag without Ctrl moves the tile. Hovering
		' without Ctrl shows the hover cursor and a status hint. With Ctrl held, the cursor comes
		' from InsertStatus(False).
		If Dragging = True And e.Button = System.Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
			TileMouseMove(Index)
        ElseIf CtrL_Down = False Then
            Me.Cursor = cCursors.customCursors(1)
            ' Complete is false while the tile still lacks required options, so the hint tells the
            ' user to finish them through the right-click menu.
            If cTile(Index).Complete = False Then
                Status_Text_Icon("Option Incomplete. Right click for Options", Nothing)
            Else
                Status_Text_Icon("Right click for changing options", Nothing)
            End If
        Else
            Me.Cursor = InsertStatus(False)
        End If
    End Sub
#End Region

#Region "   When Mouse button goes up OVER a TILE"
#Region "   When Mouse BUTTON goes UP over a tile"
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TDIPAD0.MouseUp, Tdipad13.MouseUp, Tdipad14.MouseUp, Tdipad9.MouseUp, Tdipad10.MouseUp, Tdipad11.MouseUp, Tdipad12.MouseUp, Tdipad5.MouseUp, Tdipad6.MouseUp, Tdipad7.MouseUp, Tdipad8.MouseUp, Tdipad3.MouseUp, Tdipad4.MouseUp, Tdipad2.MouseUp, Tdipad1.MouseUp
		Dim Index As Short = CType(sender, TDIPAD).Index
		' A drop happens only when a drag is in progress without Ctrl. True tells TileMouseUp that
		' the release came over a placed tile, and Dragging is cleared only after TileMouseUp
		' returns.
		If Dragging = True And CtrL_Down = False Then
			TileMouseUp(Index, True)
			Dragging = False
		End If
	End Sub
#End Region
#End Region
#End Region
#End Region

#Region "Picture Box's associated with the Fascia graphic items in the Tile Catalog"
#Region "    When Mouse BUTTON goes down over a FASCIA"
	''' <summary>
	''' Every catalog handler below follows this pattern: it ignores presses unless the left button
	''' is used and runcatalog is off. It converts the control's Tag text to the 1 to 14 position
	''' that newTile_MouseDown maps to a height. Only the tile type passed on differs.
	''' </summary>
	Private Sub Ex_SingleGlazedD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SingleGlazedD2.MouseDown, Ex_SingleGlazedD5.MouseDown, Ex_SingleGlazedD4.MouseDown, Ex_SingleGlazedD3.MouseDown, Ex_SingleGlazedD1.MouseDown, Ex_SingleGlazedD0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.WindowSingleD)
		End If
	End Sub
	''' <summary>
	''' Double-glazed dark items, the same six-control pattern as the single-glazed handler above.
	''' </summary>
	Private Sub Ex_DoubleGlazedD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleGlazedD2.MouseDown, Ex_DoubleGlazedD5.MouseDown, Ex_DoubleGlazedD4.MouseDown, Ex_DoubleGlazedD3.MouseDown, Ex_DoubleGlazedD1.MouseDown, Ex_DoubleGlazedD0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.WindowDoubleD)
		End If
	End Sub
	Private Sub Ex_SingleGlazedL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SingleGlazedL2.MouseDown, Ex_SingleGlazedL5.MouseDown, Ex_SingleGlazedL4.MouseDown, Ex_SingleGlazedL3.MouseDown, Ex_SingleGlazedL1.MouseDown, Ex_SingleGlazedL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.WindowSingleL)
		End If
	End Sub
	Private Sub Ex_DoubleGlazedL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleGlazedL2.MouseDown, Ex_DoubleGlazedL5.MouseDown, Ex_DoubleGlazedL4.MouseDown, Ex_DoubleGlazedL3.MouseDown, Ex_DoubleGlazedL1.MouseDown, Ex_DoubleGlazedL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.WindowDoubleL)
		End If
	End Sub
	''' <summary>
	''' Ten solid items are wired here, so Tags up to 10 can reach the height table.
	''' </summary>
	Private Sub Ex_SolidD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Solid9.MouseDown, Ex_Solid8.MouseDown, Ex_Solid7.MouseDown, Ex_Solid6.MouseDown, Ex_Solid5.MouseDown, Ex_Solid4.MouseDown, Ex_Solid3.MouseDown, Ex_Solid2.MouseDown, Ex_Solid1.MouseDown, Ex_Solid0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.SolidD)
		End If
	End Sub
	''' <summary>
	''' Only two full-height solid controls are wired to this handler.
	''' </summary>
	Private Sub Ex_FullHeightSolidD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FullHeightSolid1.MouseDown, Ex_FullHeightSolid0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.FullHeightSolidD)
		End If
	End Sub
	''' <summary>
	''' SolidPowerD items get the standard outlet defaults in newTile_MouseDown.
	''' </summary>
	Private Sub Ex_SolidPowerD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SolidPowerD4.MouseDown, Ex_SolidPowerD3.MouseDown, Ex_SolidPowerD2.MouseDown, Ex_SolidPowerD1.MouseDown, Ex_SolidPowerD0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.SolidPowerD)
		End If
	End Sub
	''' <summary>
	''' SolidPowerIntD items get the international cut-out defaults in newTile_MouseDown.
	''' </summary>
	Private Sub Ex_SolidPowerIntD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SolidPowerIntD4.MouseDown, Ex_SolidPowerIntD3.MouseDown, Ex_SolidPowerIntD2.MouseDown, Ex_SolidPowerIntD1.MouseDown, Ex_SolidPowerIntD0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.SolidPowerIntD)
		End If
	End Sub
	Private Sub Ex_TackD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackD6.MouseDown, Ex_TackD5.MouseDown, Ex_TackD4.MouseDown, Ex_TackD3.MouseDown, Ex_TackD2.MouseDown, Ex_TackD1.MouseDown, Ex_TackD0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.TackableD)
		End If
	End Sub
	''' <summary>
	''' The tackable light items share the colour menu rule in cTile_MouseDown with the other
	''' tackable types.
	''' </summary>
	Private Sub Ex_TackL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackL9.MouseDown, Ex_TackL8.MouseDown, Ex_TackL7.MouseDown, Ex_TackL6.MouseDown, Ex_TackL5.MouseDown, Ex_TackL4.MouseDown, Ex_TackL3.MouseDown, Ex_TackL2.MouseDown, Ex_TackL1.MouseDown, Ex_TackL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.TackableL)
		End If
	End Sub
	Private Sub Ex_TackPowerL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackPowerL4.MouseDown, Ex_TackPowerL3.MouseDown, Ex_TackPowerL2.MouseDown, Ex_TackPowerL1.MouseDown, Ex_TackPowerL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.TackablePowerL)
		End If
	End Sub
	Private Sub Ex_TackPowerIntL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackPowerIntL4.MouseDown, Ex_TackPowerIntL3.MouseDown, Ex_TackPowerIntL2.MouseDown, Ex_TackPowerIntL1.MouseDown, Ex_TackPowerIntL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.TackablePowerIntL)
		End If
	End Sub
	Private Sub Ex_MetalL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Metal9.MouseDown, Ex_Metal8.MouseDown, Ex_Metal7.MouseDown, Ex_Metal6.MouseDown, Ex_Metal5.MouseDown, Ex_Metal4.MouseDown, Ex_Metal3.MouseDown, Ex_Metal2.MouseDown, Ex_Metal1.MouseDown, Ex_Metal0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.MetalL)
		End If
	End Sub
	''' <summary>
	''' MetalPowerL items fall into the standard power branch in newTile_MouseDown.
	''' </summary>
	Private Sub Ex_MetalPowerL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_MetalPowerL4.MouseDown, Ex_MetalPowerL3.MouseDown, Ex_MetalPowerL2.MouseDown, Ex_MetalPowerL1.MouseDown, Ex_MetalPowerL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.MetalPowerL)
		End If
	End Sub
	''' <summary>
	''' MetalPowerIntL items fall into the international power branch in newTile_MouseDown.
	''' </summary>
	Private Sub Ex_MetalPowerIntL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_MetalPowerIntL4.MouseDown, Ex_MetalPowerIntL3.MouseDown, Ex_MetalPowerIntL2.MouseDown, Ex_MetalPowerIntL1.MouseDown, Ex_MetalPowerIntL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.MetalPowerIntL)
		End If
	End Sub
	''' <summary>
	''' Whiteboard dark items; the tray option belongs to the light whiteboard only.
	''' </summary>
	Private Sub Ex_WhiteboardD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_WhiteboardD3.MouseDown, Ex_WhiteboardD2.MouseDown, Ex_WhiteboardD1.MouseDown, Ex_WhiteboardD0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.WhiteboardD)
		End If
	End Sub
	Private Sub Ex_WhiteboardL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_WhiteboardL3.MouseDown, Ex_WhiteboardL2.MouseDown, Ex_WhiteboardL1.MouseDown, Ex_WhiteboardL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.WhiteboardL)
		End If
	End Sub
	''' <summary>
	''' A single control feeds this handler, as with both base-feed handlers below.
	''' </summary>
	Private Sub Ex_AccessoryD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessoryD0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.AccessoryD)
		End If
	End Sub
	Private Sub Ex_AccessoryL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessoryL2.MouseDown, Ex_AccessoryL1.MouseDown, Ex_AccessoryL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.AccessoryL)
		End If
	End Sub
	''' <summary>
	''' Fabric base-feed tiles get the standard outlet defaults and also enable the colour menu
	''' item.
	''' </summary>
	Private Sub Ex_FBaseFeedL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FBaseFeedL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.FabricBaseFeedL)
		End If
	End Sub
	''' <summary>
	''' Metal base-feed tiles get the standard outlet defaults but not the colour menu item.
	''' </summary>
	Private Sub Ex_MBaseFeedL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_MBaseFeedL0.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.MetalBaseFeedL)
		End If
	End Sub
	''' <summary>
	''' This handler chooses dark or light from the thirteenth character of the PictureBox's Name:
	''' "0" gives AccessoryD, "1" gives AccessoryL, and anything else does nothing. A name shorter
	''' than 13 characters makes Substring throw ArgumentOutOfRangeException.
	''' </summary>
	Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
			Select Case CType(sender, PictureBox).Name.Substring(12, 1)
				Case "0" ' Dark
					newTile_MouseDown(Index, e, TileTypes.AccessoryD)
				Case "1" ' Light
					newTile_MouseDown(Index, e, TileTypes.AccessoryL)
				Case Else

			End Select
		End If
	End Sub
	''' <summary>
	''' Special items come from PictureBox senders, and every one becomes a TileTypes.Special tile
	''' at the height its Tag picks.
	''' </summary>
	Private Sub Ex_Special_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		If e.Button = System.Windows.Forms.MouseButtons.Left And runcatalog = False Then
			Dim Index As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
			newTile_MouseDown(Index, e, TileTypes.Special)
		End If
	End Sub
#End Region

#Region "    When Mouse goes leave movement over a FASCIA"
	Private Sub Ex_Base_Fascias1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_SingleGlazedD2.MouseLeave, Ex_SingleGlazedD5.MouseLeave, Ex_SingleGlazedD4.MouseLeave, Ex_SingleGlazedD3.MouseLeave, Ex_SingleGlazedD1.MouseLeave, Ex_SingleGlazedD0.MouseLeave, Ex_DoubleGlazedD2.MouseLeave, Ex_DoubleGlazedD5.MouseLeave, Ex_DoubleGlazedD4.MouseLeave, Ex_DoubleGlazedD3.MouseLeave, Ex_DoubleGlazedD1.MouseLeave, Ex_DoubleGlazedD0.MouseLeave, Ex_SingleGlazedL2.MouseLeave, Ex_SingleGlazedL5.MouseLeave, Ex_SingleGlazedL4.MouseLeave, Ex_SingleGlazedL3.MouseLeave, Ex_SingleGlazedL1.MouseLeave, Ex_SingleGlazedL0.MouseLeave, Ex_DoubleGlazedL2.MouseLeave, Ex_DoubleGlazedL5.MouseLeave, Ex_DoubleGlazedL4.MouseLeave, Ex_DoubleGlazedL3.MouseLeave, Ex_DoubleGlazedL1.MouseLeave, Ex_DoubleGlazedL0.MouseLeave, Ex_WhiteboardD3.MouseLeave, Ex_WhiteboardD2.MouseLeave, Ex_WhiteboardD1.MouseLeave, Ex_WhiteboardD0.MouseLeave, Ex_WhiteboardL3.MouseLeave, Ex_WhiteboardL2.MouseLeave, Ex_WhiteboardL1.MouseLeave, Ex_WhiteboardL0.MouseLeave, Ex_Solid9.MouseLeave, Ex_Solid8.MouseLeave, Ex_Solid7.MouseLeave, Ex_Solid6.MouseLeave, Ex_Solid5.MouseLeave, Ex_Solid4.MouseLeave, Ex_Solid3.MouseLeave, Ex_Solid2.MouseLeave, Ex_Solid1.MouseLeave, Ex_Solid0.MouseLeave, Ex_FullHeightSolid1.MouseLeave, Ex_FullHeightSolid0.MouseLeave, Ex_Metal5.MouseLeave, Ex_Metal4.MouseLeave, Ex_Metal3.MouseLeave, Ex_Metal2.MouseLeave, Ex_Metal1.MouseLeave, Ex_Metal0.MouseLeave, Ex_MetalPowerL4.MouseLeave, Ex_MetalPowerL3.MouseLeave, Ex_MetalPowerL2.MouseLeave, Ex_MetalPowerL1.MouseLeave, Ex_MetalPowerL0.MouseLeave, Ex_MetalPowerIntL4.MouseLeave, Ex_MetalPowerIntL3.MouseLeave, Ex_MetalPowerIntL2.MouseLeave, Ex_MetalPowerIntL1.MouseLeave, Ex_MetalPowerIntL0.MouseLeave, Ex_TackD6.MouseLeave, Ex_TackD5.MouseLeave, Ex_TackD4.MouseLeave, Ex_TackD3.MouseLeave, Ex_TackD2.MouseLeave, Ex_TackD1.MouseLeave, Ex_TackD0.MouseLeave, Ex_TackL9.MouseLeave, Ex_TackL8.MouseLeave, Ex_TackL7.MouseLeave, Ex_TackL6.MouseLeave, Ex_TackL5.MouseLeave, Ex_TackL4.MouseLeave, Ex_TackL3.MouseLeave, Ex_TackL2.MouseLeave, Ex_TackL1.MouseLeave, Ex_TackL0.MouseLeave, Ex_AccessoryD0.MouseLeave, Ex_AccessoryL2.MouseLeave, Ex_AccessoryL1.MouseLeave, Ex_AccessoryL0.MouseLeave, Ex_TackPowerL4.MouseLeave, Ex_TackPowerL3.MouseLeave, Ex_TackPowerL2.MouseLeave, Ex_TackPowerL1.MouseLeave, Ex_TackPowerL0.MouseLeave, Ex_TackPowerIntL4.MouseLeave, Ex_TackPowerIntL3.MouseLeave, Ex_TackPowerIntL2.MouseLeave, Ex_TackPowerIntL1.MouseLeave, Ex_TackPowerIntL0.MouseLeave, Ex_SolidPowerD4.MouseLeave, Ex_SolidPowerD3.MouseLeave, Ex_SolidPowerD2.MouseLeave, Ex_SolidPowerD1.MouseLeave, Ex_SolidPowerD0.MouseLeave, Ex_SolidPowerIntD4.MouseLeave, Ex_SolidPowerIntD3.MouseLeave, Ex_SolidPowerIntD2.MouseLeave, Ex_SolidPowerIntD1.MouseLeave, Ex_SolidPowerIntD0.MouseLeave, Ex_MBaseFeedL0.MouseLeave, Ex_FBaseFeedL0.MouseLeave
		' Leaving a catalog picture restores the default cursor.
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region

#Region "    When Mouse moves over a FASCIA"
	Private Sub Ex_Base_Fascias1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SingleGlazedD2.MouseMove, Ex_SingleGlazedD5.MouseMove, Ex_SingleGlazedD4.MouseMove, Ex_SingleGlazedD3.MouseMove, Ex_SingleGlazedD1.MouseMove, Ex_SingleGlazedD0.MouseMove, Ex_DoubleGlazedD2.MouseMove, Ex_DoubleGlazedD5.MouseMove, Ex_DoubleGlazedD4.MouseMove, Ex_DoubleGlazedD3.MouseMove, Ex_DoubleGlazedD1.MouseMove, Ex_DoubleGlazedD0.MouseMove, Ex_SingleGlazedL2.MouseMove, Ex_SingleGlazedL5.MouseMove, Ex_SingleGlazedL4.MouseMove, Ex_SingleGlazedL3.MouseMove, Ex_SingleGlazedL1.MouseMove, Ex_SingleGlazedL0.MouseMove, Ex_DoubleGlazedL2.MouseMove, Ex_DoubleGlazedL5.MouseMove, Ex_DoubleGlazedL4.MouseMove, Ex_DoubleGlazedL3.MouseMove, Ex_DoubleGlazedL1.MouseMove, Ex_DoubleGlazedL0.MouseMove, Ex_WhiteboardD3.MouseMove, Ex_WhiteboardD2.MouseMove, Ex_WhiteboardD1.MouseMove, Ex_WhiteboardD0.MouseMove, Ex_WhiteboardL3.MouseMove, Ex_WhiteboardL2.MouseMove, Ex_WhiteboardL1.MouseMove, Ex_WhiteboardL0.MouseMove, Ex_Solid9.MouseMove, Ex_Solid8.MouseMove, Ex_Solid7.MouseMove, Ex_Solid6.MouseMove, Ex_Solid5.MouseMove, Ex_Solid4.MouseMove, Ex_Solid3.MouseMove, Ex_Solid2.MouseMove, Ex_Solid1.MouseMove, Ex_Solid0.MouseMove, Ex_FullHeightSolid1.MouseMove, Ex_FullHeightSolid0.MouseMove, Ex_Metal9.MouseMove, Ex_Metal8.MouseMove, Ex_Metal7.MouseMove, Ex_Metal6.MouseMove, Ex_Metal5.MouseMove, Ex_Metal4.MouseMove, Ex_Metal3.MouseMove, Ex_Metal2.MouseMove, Ex_Metal1.MouseMove, Ex_Metal0.MouseMove, Ex_MetalPowerL4.MouseMove, Ex_MetalPowerL3.MouseMove, Ex_MetalPowerL2.MouseMove, Ex_MetalPowerL1.MouseMove, Ex_MetalPowerL0.MouseMove, Ex_MetalPowerIntL4.MouseMove, Ex_MetalPowerIntL3.MouseMove, Ex_MetalPowerIntL2.MouseMove, Ex_MetalPowerIntL1.MouseMove, Ex_MetalPowerIntL0.MouseMove, Ex_TackD6.MouseMove, Ex_TackD5.MouseMove, Ex_TackD4.MouseMove, Ex_TackD3.MouseMove, Ex_TackD2.MouseMove, Ex_TackD1.MouseMove, Ex_TackD0.MouseMove, Ex_TackL9.MouseMove, Ex_TackL8.MouseMove, Ex_TackL7.MouseMove, Ex_TackL6.MouseMove, Ex_TackL5.MouseMove, Ex_TackL4.MouseMove, Ex_TackL3.MouseMove, Ex_TackL2.MouseMove, Ex_TackL1.MouseMove, Ex_TackL0.MouseMove, Ex_AccessoryD0.MouseMove, Ex_AccessoryL2.MouseMove, Ex_AccessoryL1.MouseMove, Ex_AccessoryL0.MouseMove, Ex_TackPowerL4.MouseMove, Ex_TackPowerL3.MouseMove, Ex_TackPowerL2.MouseMove, Ex_TackPowerL1.MouseMove, Ex_TackPowerL0.MouseMove, Ex_TackPowerIntL4.MouseMove, Ex_TackPowerIntL3.MouseMove, Ex_TackPowerIntL2.MouseMove, Ex_TackPowerIntL1.MouseMove, Ex_TackPowerIntL0.MouseMove, Ex_SolidPowerD4.MouseMove, Ex_SolidPowerD3.MouseMove, Ex_SolidPowerD2.MouseMove, Ex_SolidPowerD1.MouseMove, Ex_SolidPowerD0.MouseMove, Ex_SolidPowerIntD4.MouseMove, Ex_SolidPowerIntD3.MouseMove, Ex_SolidPowerIntD2.MouseMove, Ex_SolidPowerIntD1.MouseMove, Ex_SolidPowerIntD0.MouseMove, Ex_MBaseFeedL0.MouseMove, Ex_FBaseFeedL0.MouseMove
		' Windows Forms gives mouse capture to the control that got the press, so during a drag
		' started from the catalog the moves arrive here. They are passed on to move the tile in
		' IntcurrentTile.
		If Dragging = True Then
			TileMouseMove(IntcurrentTile)
		Else
			' When not dragging, the catalog cursor shows the hover cursor only while runcatalog
			' is off, matching the press handlers, which ignore clicks while it is on.
			If runcatalog = True Then ' while the design's catalog is open, show it as the default.
				Me.Cursor = System.Windows.Forms.Cursors.Default
			Else
				Me.Cursor = cCursors.customCursors(1)
			End If
		End If
	End Sub
#End Region

#Region "    When Mouse button goes up over a FASCIA"
	Private Sub Ex_Base_Fascias1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SingleGlazedD2.MouseUp, Ex_SingleGlazedD5.MouseUp, Ex_SingleGlazedD4.MouseUp, Ex_SingleGlazedD3.MouseUp, Ex_SingleGlazedD1.MouseUp, Ex_SingleGlazedD0.MouseUp, Ex_DoubleGlazedD2.MouseUp, Ex_DoubleGlazedD5.MouseUp, Ex_DoubleGlazedD4.MouseUp, Ex_DoubleGlazedD3.MouseUp, Ex_DoubleGlazedD1.MouseUp, Ex_DoubleGlazedD0.MouseUp, Ex_SingleGlazedL2.MouseUp, Ex_SingleGlazedL5.MouseUp, Ex_SingleGlazedL4.MouseUp, Ex_SingleGlazedL3.MouseUp, Ex_SingleGlazedL1.MouseUp, Ex_SingleGlazedL0.MouseUp, Ex_DoubleGlazedL2.MouseUp, Ex_DoubleGlazedL5.MouseUp, Ex_DoubleGlazedL4.MouseUp, Ex_DoubleGlazedL3.MouseUp, Ex_DoubleGlazedL1.MouseUp, Ex_DoubleGlazedL0.MouseUp, Ex_WhiteboardD3.MouseUp, Ex_WhiteboardD2.MouseUp, Ex_WhiteboardD1.MouseUp, Ex_WhiteboardD0.MouseUp, Ex_WhiteboardL3.MouseUp, Ex_WhiteboardL2.MouseUp, Ex_WhiteboardL1.MouseUp, Ex_WhiteboardL0.MouseUp, Ex_Solid9.MouseUp, Ex_Solid8.MouseUp, Ex_Solid7.MouseUp, Ex_Solid6.MouseUp, Ex_Solid5.MouseUp, Ex_Solid4.MouseUp, Ex_Solid3.MouseUp, Ex_Solid2.MouseUp, Ex_Solid1.MouseUp, Ex_Solid0.MouseUp, Ex_FullHeightSolid1.MouseUp, Ex_FullHeightSolid0.MouseUp, Ex_Metal9.MouseUp, Ex_Metal8.MouseUp, Ex_Metal7.MouseUp, Ex_Metal6.MouseUp, Ex_Metal5.MouseUp, Ex_Metal4.MouseUp, Ex_Metal3.MouseUp, Ex_Metal2.MouseUp, Ex_Metal1.MouseUp, Ex_Metal0.MouseUp, Ex_MetalPowerL4.MouseUp, Ex_MetalPowerL3.MouseUp, Ex_MetalPowerL2.MouseUp, Ex_MetalPowerL1.MouseUp, Ex_MetalPowerL0.MouseUp, Ex_MetalPowerIntL4.MouseUp, Ex_MetalPowerIntL3.MouseUp, Ex_MetalPowerIntL2.MouseUp, Ex_MetalPowerIntL1.MouseUp, Ex_MetalPowerIntL0.MouseUp, Ex_TackD6.MouseUp, Ex_TackD5.MouseUp, Ex_TackD4.MouseUp, Ex_TackD3.MouseUp, Ex_TackD2.MouseUp, Ex_TackD1.MouseUp, Ex_TackD0.MouseUp, Ex_TackL9.MouseUp, Ex_TackL8.MouseUp, Ex_TackL7.MouseUp, Ex_TackL6.MouseUp, Ex_TackL5.MouseUp, Ex_TackL4.MouseUp, Ex_TackL3.MouseUp, Ex_TackL2.MouseUp, Ex_TackL1.MouseUp, Ex_TackL0.MouseUp, Ex_AccessoryD0.MouseUp, Ex_AccessoryL2.MouseUp, Ex_AccessoryL1.MouseUp, Ex_AccessoryL0.MouseUp, Ex_TackPowerL4.MouseUp, Ex_TackPowerL3.MouseUp, Ex_TackPowerL2.MouseUp, Ex_TackPowerL1.MouseUp, Ex_TackPowerL0.MouseUp, Ex_TackPowerIntL4.MouseUp, Ex_TackPowerIntL3.MouseUp, Ex_TackPowerIntL2.MouseUp, Ex_TackPowerIntL1.MouseUp, Ex_TackPowerIntL0.MouseUp, Ex_SolidPowerD4.MouseUp, Ex_SolidPowerD3.MouseUp, Ex_SolidPowerD2.MouseUp, Ex_SolidPowerD1.MouseUp, Ex_SolidPowerD0.MouseUp, Ex_SolidPowerIntD4.MouseUp, Ex_SolidPowerIntD3.MouseUp, Ex_SolidPowerIntD2.MouseUp, Ex_SolidPowerIntD1.MouseUp, Ex_SolidPowerIntD0.MouseUp, Ex_MBaseFeedL0.MouseUp, Ex_FBaseFeedL0.MouseUp
		' A drag started in the catalog ends here because of mouse capture. False tells
		' TileMouseUp the release came through a catalog control. Unlike cTile_MouseUp, this
		' handler does not clear Dragging itself.
		If Dragging = True Then
			TileMouseUp(IntcurrentTile, False)
		End If
	End Sub
#End Region
#End Region

#Region "MenuBar Bar on Main Window"
	Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
		Me.Close()
	End Sub

	Private Sub mnuSIFTag1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
		' The check mark is flipped first, so the INI file and bool_TAG1 both get the new state,
		' stored as the CStr text of the Boolean under the Options section.
		mnuSIFTag1.Checked = Not (mnuSIFTag1.Checked)
		INI_Write("Options", "TAG 1", CStr(mnuSIFTag1.Checked), strPathINI)
		bool_TAG1 = mnuSIFTag1.Checked
	End Sub

	Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
		Menu_Click("New")
	End Sub

	Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
		Menu_Click("Graph")
	End Sub

	Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
		Menu_Click("PN")
	End Sub

	''' <summary>
	''' Central dispatcher keyed by text; a key with no matching case does nothing. Each toggle case
	''' flips its flag before calling the routine that applies it, so that routine sees the new
	''' value.
	''' </summary>
	Private Sub Menu_Click(ByVal mnuName As String)
		Dim itemStream As System.IO.Stream
		Select Case mnuName
			Case "Open"
				Dim TDIPAD_OpenFileDialog As New OpenFileDialog
				With TDIPAD_OpenFileDialog
					.DefaultExt = "pty"
					.Title = "Open PTY File"
					.FileName = ""
					.Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
					.InitialDirectory = strTheProjectPath
					If .ShowDialog = Windows.Forms.DialogResult.OK Then
						' Only a name containing ".pty", in any case, goes on; choosing "*.*"
						' with another extension does nothing.
						Dim n1 As Integer = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
						If n1 > 0 Then
							itemStream = .OpenFile() ' This actually doesn't appear to do anything with the opened file
							If Not (itemStream Is Nothing) Then
								' Load_PTY reads from the path. On success, the panel type name is
								' the file name without its folder and its four-character
								' extension. For "C:\P\Desk.pty" (length 13), the last "\" is at
								' position 5, so ToCharArray(5, 4) takes "Desk".
								If Load_PTY(.FileName) = True Then
									Dim n As Integer = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
									If n > 0 Then
										strPanelTypeName = .FileName.ToCharArray(n, .FileName.Length - n - 4)
									End If
									PicturePanelType()
								Else
									' On a failed load, SelectedListIndex goes back to 0, and the
									' stream is still closed below.
									SelectedListIndex = 0
								End If
								itemStream.Close()
							End If
						End If
					End If
				End With
			Case "PN"
				' Flips part-number display, and ViewPN applies the new state.
				boolViewPartNumber = Not (boolViewPartNumber)
				ViewPN()
			Case "Graph"
				' Flips the tile image display, and ViewImg applies it.
				boolViewImgOnTile = Not (boolViewImgOnTile)
				ViewImg()
			Case "New"
				ClearAll()
			Case "OnTop"
				boolAlwaysOnTop = Not (boolAlwaysOnTop)
				AllWaysOnTop()
			Case "StatusBar"
				boolViewStatusBar = Not (boolViewStatusBar)
				ViewStatusbar()
			Case "Help"

				' The about box is shown modally, so the main window waits until it closes.
				Dim TDIPAD_frmAbout As New frmAbout()
				TDIPAD_frmAbout.ShowDialog()
		End Select
	End Sub

	Private Sub ClearAll()
		' Resets the whole design: tile frames and their options first, then the panel records,
		' part list, height labels, type selection and specials, and finally a repaint.
		ClearFrame()
		ClearFrameOPtions()
		' The base panel keeps PH_29 as its height, while the add-on record goes to PH_0 and the
		' base type to PT_None.
		cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
		cPanel(1).pHeight = cBELROLIOPanel.PanelHeights.PH_0
		cPanel(0).Type = cBELROLIOPanel.PanelTypes.PT_None
		lstPanelPartnumber.Items.Clear()
		' The labels return to zero placeholders that keep the same digit widths as before.
		lblTotalHeight.Text = "000"
		lblBaseHeight.Text = "00"
		lblAddOnHeight.Text = "00"
		lblNumberOfAddOn.Text = "(0)"
		typeChanged = False
		cboTypes.Text = ""
		pnlType.Visible = False
		' Both context menus are detached, so right-clicking the panel does nothing until other
		' code attaches them again.
		pnlType.ContextMenuStrip = Nothing
		pnlDesign.ContextMenuStrip = Nothing
		mSelriliaSpecials.specialWidth = ""
		mSelriliaSpecials.MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.None
		pnlDesign.Refresh()
	End Sub

	Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
		' SHow the project Explorer window.
		Dim frmShowExplorer As New frmProjectExplorer
		' The explorer is modal, and TopMost is turned off only after it closes.
		frmShowExplorer.ShowDialog()
		Me.TopMost = False
	End Sub

	Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
		Menu_Click("OnTop")
	End Sub

	Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
		Menu_Click("Help")
	End Sub

	Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
		Menu_Click("StatusBar")
	End Sub

	Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
		' Flips the tips flag, and ShowTips applies it.
		boolViewTips = Not (boolViewTips)
		ShowTips()
	End Sub

	Private Sub mnuSIFTag3SideLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click
		' Despite the handler names, these serve the SIF Tag 3 items: the side-level item passes
		' False and the colour item passes True to sifOption_Color.
		sifOption_Color(False)
	End Sub

	Private Sub mnuSIFTag3Color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click
		sifOption_Color(True)
	End Sub

	Private Sub mnuSIFTAG2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
		' TopMost is off while the prompt is open and is set True afterwards, even if it was off
		' before.
		Me.TopMost = False
		Dim tmpstr As String = InputBox(vbLf & "Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value")

		' An empty answer leaves Tag 2 unchanged. InputBox also returns an empty string on Cancel.
		If tmpstr <> "" Then
			txtTag2.Text = tmpstr
			' Entries over 20 characters are cut to their first 20; a 25-character entry keeps
			' characters 1 to 20. Each assignment fires TextChanged, so strsifTag2 ends with the
			' cut text.
			If txtTag2.TextLength > 20 Then
				txtTag2.Text = tmpstr.Substring(0, 20)
			End If
			txtTag2.Focus()
		End If
		Me.TopMost = True
	End Sub

	Private Sub txtTag2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTag2.TextChanged
		' strsifTag2 follows every change to the box, whether typed or set by code.
		strsifTag2 = txtTag2.Text
	End Sub

	''' <summary>
	''' True when the base panel has at least one add-on stacked on it.
	''' </summary>
	Private Function FoundAddOn() As Boolean
		If cPanel(0).StackOnCount > 0 Then
			FoundAddOn = True
		Else
			FoundAddOn = False
		End If
	End Function

	Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
		' StackOnCount doubles as the top position; with three add-ons this removes number 3. The
		' context-menu handler below does the same.
		AddOn_Remove(cPanel(0).StackOnCount)
	End Sub

	Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
		AddOn_Remove(cPanel(0).StackOnCount)
	End Sub

	Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
		' The menu-bar and context-menu handlers both remove every add-on through RemoveAllAddOns.
		RemoveAllAddOns()
	End Sub

	Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
		RemoveAllAddOns()
	End Sub

	Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
		' Clearing runs only when at least one tile is placed; the menu state below keeps the item
		' disabled otherwise.
		If CheckIfTilesPlaced() = True Then ClearAllTiles()
	End Sub

	Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
		If CheckIfTilesPlaced() = True Then ClearAllTiles()
	End Sub

	Private Sub mnuOptions_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOptions.DropDownOpened
		' The enabled states are worked out again each time the menu opens, so they match the
		' current add-on count and tiles.
		If FoundAddOn() = True Then
			mnuRemoveTop.Enabled = True
			mnuRemoveAll.Enabled = True
		Else
			mnuRemoveTop.Enabled = False
			mnuRemoveAll.Enabled = False
		End If
		If CheckIfTilesPlaced() = True Then
			mnuClearAll.Enabled = True
		Else
			mnuClearAll.Enabled = False
		End If
	End Sub

	Private Sub mnuPopupPanel_Opening(ByVal sender As Object, ByVal e As CancelEventArgs) Handles mnuPopupPanel.Opening
		' The same rules as the Options menu, applied to the panel's context-menu items.
		If FoundAddOn() = True Then
			mnuCRemoveTop.Enabled = True
			mnuCRemoveAll.Enabled = True
		Else
			mnuCRemoveTop.Enabled = False
			mnuCRemoveAll.Enabled = False
		End If
		If CheckIfTilesPlaced() = True Then
			mnuCClearAll.Enabled = True
		Else
			mnuCClearAll.Enabled = False
		End If
	End Sub
#End Region

#Region "Right Click Menu Bar on Panel"
	Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
		' Opens the property window, then calls ShowTileProperties with False and slot 0 rather
		' than the current tile.
		ShowPropertyWindow(True)
		ShowTileProperties(False, 0)
	End Sub

	Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
		' The context-menu version only opens the property window and does not call
		' ShowTileProperties.
		ShowPropertyWindow(True)
	End Sub


#End Region

#Region "Right Click Menu Bar on Tile"
	Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
		' Acts on IntcurrentTile, which the last press on a tile set, then runs CheckForStrays.
		ClearTile(IntcurrentTile)
		CheckForStrays() ' Figures out where the eggroll broke.
	End Sub

	Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
		' Unlike mnuProperties, this fills the tile properties for the current slot first and then
		' opens the window.
		ShowTileProperties(True, IntcurrentTile)
		ShowPropertyWindow(True)
	End Sub

	Private Sub mnuPopupTile_Opening(ByVal sender As Object, ByVal e As CancelEventArgs) Handles mnuPopupTile.Opening
		' The specials-removal item is enabled only when the current tile has its special flag
		' set.
		If cTile(IntcurrentTile).Specials.special = True Then
			munRemoveSpecials.Enabled = True
		Else
			munRemoveSpecials.Enabled = False
		End If
		' The power and comm options appear only for the eight power and base-feed types, the same
		' types given outlet defaults in newTile_MouseDown.
		If cTile(IntcurrentTile).Type = TDIPAD.TileTypes.MetalPowerL Or cTile(IntcurrentTile).Type = TDIPAD.TileTypes.MetalPowerIntL Or cTile(IntcurrentTile).Type = TDIPAD.TileTypes.SolidPowerD Or cTile(IntcurrentTile).Type = TDIPAD.TileTypes.SolidPowerIntD Or cTile(IntcurrentTile).Type = TDIPAD.TileTypes.TackablePowerL Or cTile(IntcurrentTile).Type = TDIPAD.TileTypes.TackablePowerIntL Or cTile(IntcurrentTile).Type = TDIPAD.TileTypes.FabricBaseFeedL Or cTile(IntcurrentTile).Type = TDIPAD.TileTypes.MetalBaseFeedL Then
			mnuPowerCommOption.Visible = True
		Else
			mnuPowerCommOption.Visible = False
		End If
		' The tray option appears only for WhiteboardL, the whiteboard whose part number carries it.
		If cTile(IntcurrentTile).Type = TDIPAD.TileTypes.WhiteboardL Then
			mnuWhiteboardTrayOption.Visible = True
		Else
			mnuWhiteboardTrayOption.Visible = False
		End If
	End Sub

	Private Sub mnuInputSpecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInput.Click
		' UseSpecialName is set before the modal frmInput opens.
		UseSpecialName = True
		Dim frmInput As New frmInput
		frmInput.ShowDialog()
		' After the dialog closes, the part number is rebuilt from the tile's height text and "xx"
		' and then applied with AssignTilePartnumber.
		cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), "xx")
		AssignTilePartnumber(IntcurrentTile)
	End Sub

	Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
		' The menu-bar and context-menu items both call MatchInside2Outside.
		MatchInside2Outside()
	End Sub

	Private Sub mnuCMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
		MatchInside2Outside()
	End Sub

	Private Sub mnuTileToDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
		' Copies the status-bar default colour onto the current tile, derives its ACAD colour with
		' cColor.FindACAD_Color, and sets typeChanged.
		cTile(IntcurrentTile).ButtonColor = picStatusBarColor.BackColor
		cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
		typeChanged = True
	End Sub

	Private Sub mnuDefaultToTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
		' The reverse copy: the tile's colour becomes the default, and neither the ACAD colour nor
		' typeChanged is touched.
		picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor
	End Sub


#End Region
End Class
