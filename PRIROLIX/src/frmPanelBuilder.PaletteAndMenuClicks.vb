Option Strict Off
Option Explicit On
Imports System.Windows.Forms

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Only a left-button press starts a tile. The digit after the 13-character prefix of the
	''' control name picks the option: for "Ex_Whiteboard3", Substring(13, 1) is "3", which gives
	''' WhiteBoardOptions.NT. The Select compares strings, so a digit other than 1 to 4 creates no
	''' tile.
	''' </summary>
	Private Sub Ex_Whiteboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Whiteboard2.MouseDown, Ex_Whiteboard1.MouseDown, Ex_Whiteboard4.MouseDown, Ex_Whiteboard3.MouseDown
		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If runcatalog = True Then Exit Sub

		Select Case CType(sender, PictureBox).Name.Substring(13, 1)
			Case "1", "2" : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Whiteboard, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.NN)
			Case "3", "4" : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Whiteboard, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.NT)
		End Select
	End Sub

	''' <summary>
	''' Starts an access-door tile and then sets its door style and finish from the digit at index
	''' 13 of the control name, for example "Ex_AccessDoor4" gives 4.
	''' </summary>
	Private Sub Ex_AccessDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor3.MouseDown, Ex_AccessDoor4.MouseDown, Ex_AccessDoor1.MouseDown, Ex_AccessDoor2.MouseDown
		Dim itmNumber As Integer

		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If runcatalog = True Then Exit Sub

		' With Option Strict Off, the one-character string is converted to an Integer on
		' assignment. The Case values below therefore compare numbers, not text.
		itmNumber = CType(sender, PictureBox).Name.Substring(13, 1)

		' The style and finish below are written to cTile(intcurrentTile) after this call returns.
		' They land on whichever tile entry the index points to once newTile_MouseDown is done, so
		' the call has to stay first.
		newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Access_Door, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)

		' The table crosses two door styles with two finishes: 1 gives S/N, 2 gives D/N, 3 gives
		' S/S and 4 gives D/S. The style alternates on odd and even digits, and the finish changes
		' after 2.
		Select Case itmNumber
			Case 1
				cTile(intcurrentTile).AccessDoorStyle = TSTPAD.TileAccessDoorStyles.S
				cTile(intcurrentTile).AccessDoorFinish = TSTPAD.TileAccessDoorFinish.N
			Case 2
				cTile(intcurrentTile).AccessDoorStyle = TSTPAD.TileAccessDoorStyles.D
				cTile(intcurrentTile).AccessDoorFinish = TSTPAD.TileAccessDoorFinish.N
			Case 3
				cTile(intcurrentTile).AccessDoorStyle = TSTPAD.TileAccessDoorStyles.S
				cTile(intcurrentTile).AccessDoorFinish = TSTPAD.TileAccessDoorFinish.S
			Case 4
				cTile(intcurrentTile).AccessDoorStyle = TSTPAD.TileAccessDoorStyles.D
				cTile(intcurrentTile).AccessDoorFinish = TSTPAD.TileAccessDoorFinish.S
		End Select
	End Sub

	''' <summary>
	''' The digit at index 8 of the name (after "Ex_Power") picks both the tile type passed to
	''' newTile_MouseDown and the power application set on the new tile afterwards. Digits 6 to 9
	''' also set a cut-out count. For example, "Ex_Power7" gives International_P_Comm with
	''' application B and Two_Cut_Out.
	''' </summary>
	Private Sub Power_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Power2.MouseDown, Ex_Power3.MouseDown, Ex_Power5.MouseDown, Ex_Power4.MouseDown, Ex_Power9.MouseDown, Ex_Power8.MouseDown, Ex_Power7.MouseDown, Ex_Power6.MouseDown, Ex_Power1.MouseDown

		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If runcatalog = True Then Exit Sub

		Select Case CInt(CType(sender, PictureBox).Name.Substring(8, 1))
			Case 1 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Power_AD, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 ' Like every property set in this Select, this one goes on the entry at
				 ' intcurrentTile after newTile_MouseDown has run, so it must come after that
				 ' call.
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.A

			Case 2 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Power, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.B

			Case 3 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Power, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.D

			Case 4 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Wood_Power, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.A

			Case 5 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Wood_Power_Comm, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.B

			' Palette images 6 to 9 share one tile type and differ only in application and
			' cut-out: 6 is D with two cut-outs, 7 is B with two, 8 is D with one and 9 is B with
			' one.
			Case 6 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.International_P_Comm, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.D
				 cTile(intcurrentTile).PowerCutOut = TSTPAD.PowerCutOuts.Two_Cut_Out

			Case 7 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.International_P_Comm, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.B
				 cTile(intcurrentTile).PowerCutOut = TSTPAD.PowerCutOuts.Two_Cut_Out

			Case 8 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.International_P_Comm, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.D
				 cTile(intcurrentTile).PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out

			Case 9 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.International_P_Comm, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).PowerApplication = TSTPAD.TilePowerApplications.B
				 cTile(intcurrentTile).PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		End Select
	End Sub

	''' <summary>
	''' Perforated has a single palette image, so no name digit is read. The tile is created with
	''' every style argument set to None.
	''' </summary>
	Private Sub Ex_Perforated_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Perforated.MouseDown
		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If runcatalog = True Then Exit Sub

		newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Perforated, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
	End Sub


	''' <summary>
	''' Starts an architectural tile, then sets its style and pattern from the digit at index 16,
	''' after the 16-character "Ex_Architectural" prefix.
	''' </summary>
	Private Sub Ex_Architectural_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural6.MouseDown, Ex_Architectural5.MouseDown, Ex_Architectural2.MouseDown, Ex_Architectural1.MouseDown, Ex_Architectural8.MouseDown, Ex_Architectural7.MouseDown, Ex_Architectural4.MouseDown, Ex_Architectural3.MouseDown
		Dim itmNumber As Integer

		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If runcatalog = True Then Exit Sub

		itmNumber = CType(sender, PictureBox).Name.Substring(16, 1)

		newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)

		' Digits map in pairs. 1/2 and 5/6 give style P, and 3/4 and 7/8 give style E. Within each
		' style, the lower pair gets SquareCollective and the upper pair SquareSolo. For example,
		' "Ex_Architectural6" gives P with SquareSolo.
		Select Case itmNumber
			Case 1, 2 : cTile(intcurrentTile).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P
				cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareCollective
			Case 5, 6 : cTile(intcurrentTile).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P
				cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareSolo
			Case 3, 4 : cTile(intcurrentTile).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.E
				cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareCollective
			Case 7, 8 : cTile(intcurrentTile).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.E
				cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareSolo
		End Select
	End Sub

	''' <summary>
	''' Both open-tile images create the same kind of tile, so the sender only supplies its Tag and
	''' the mouse event.
	''' </summary>
	Private Sub Ex_Open_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open2.MouseDown, Ex_Open1.MouseDown
		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If runcatalog = True Then Exit Sub

		newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Open, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
	End Sub

	''' <summary>
	''' Substring(9) takes everything after "Ex_Glazed", so two-digit names work too. For example,
	''' "Ex_Glazed14" gives 14, which is a Louvered Architectural_Glazed tile with glazing D.
	''' Numbers 1 to 8 set glazing S and numbers 11 to 20 set glazing D. Any number that matches no
	''' Case, such as 9 or 10, creates no tile.
	''' </summary>
	Private Sub Glazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed8.MouseDown, Ex_Glazed6.MouseDown, Ex_Glazed4.MouseDown, Ex_Glazed2.MouseDown, Ex_Glazed5.MouseDown, Ex_Glazed7.MouseDown, Ex_Glazed3.MouseDown, Ex_Glazed1.MouseDown, Ex_Glazed20.MouseDown, Ex_Glazed18.MouseDown, Ex_Glazed16.MouseDown, Ex_Glazed14.MouseDown, Ex_Glazed12.MouseDown, Ex_Glazed19.MouseDown, Ex_Glazed15.MouseDown, Ex_Glazed13.MouseDown, Ex_Glazed11.MouseDown, Ex_Glazed17.MouseDown
		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If runcatalog = True Then Exit Sub

		Select Case CInt(CType(sender, PictureBox).Name.Substring(9))
			' The first pair of each glazing group is a plain Glazed tile with no pattern. The
			' later pairs create Architectural_Glazed tiles and then set a pattern on the new
			' entry.
			Case 1, 2 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.S


			Case 3, 4 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.S

				 cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.Louvered


			Case 5, 6 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.S
				 cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareSolo


			Case 7, 8 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.S
				 cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareCollective

			Case 11, 12 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.D


			Case 13, 14 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.D
				 cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.Louvered

			Case 15, 16 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.D
				 cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareSolo

			Case 17, 18 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.D
				 cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquareCollective

			' SquarePortal appears only in this double-glazed pair. The single-glazed range stops
			' at SquareCollective.
			Case 19, 20 : newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileArchitecturalStyles.None, TSTPAD.TileGlazingStyles.None, TSTPAD.TilePatterns.None, TSTPAD.TileFinishStyles.None, TSTPAD.TileAccessDoorFinish.None, TSTPAD.WhiteBoardOptions.None)
				 cTile(intcurrentTile).GlazingStyles = TSTPAD.TileGlazingStyles.D
				 cTile(intcurrentTile).Patterns = TSTPAD.TilePatterns.SquarePortal
		End Select
	End Sub

	''' <summary>
	''' One handler for every palette image returns the pointer to the default cursor whenever it
	''' leaves any of them.
	''' </summary>
	Private Sub Ex_Acoustic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_wood6.MouseLeave, Ex_wood5.MouseLeave, Ex_wood4.MouseLeave, Ex_wood3.MouseLeave, Ex_wood2.MouseLeave, Ex_wood1.MouseLeave, Ex_wood0.MouseLeave, Ex_Laminate6.MouseLeave, Ex_Laminate5.MouseLeave, Ex_Laminate4.MouseLeave, Ex_Laminate3.MouseLeave, Ex_Laminate2.MouseLeave, Ex_Laminate1.MouseLeave, Ex_Laminate0.MouseLeave, Ex_Power2.MouseLeave, Ex_Power3.MouseLeave, Ex_Power5.MouseLeave, Ex_Power4.MouseLeave, Ex_Power9.MouseLeave, Ex_Power8.MouseLeave, Ex_Power7.MouseLeave, Ex_Power6.MouseLeave, Ex_AccessDoor3.MouseLeave, Ex_AccessDoor4.MouseLeave, Ex_AccessDoor1.MouseLeave, Ex_AccessDoor2.MouseLeave, Ex_Power1.MouseLeave, Ex_Glazed8.MouseLeave, Ex_Glazed6.MouseLeave, Ex_Glazed4.MouseLeave, Ex_Glazed2.MouseLeave, Ex_Glazed5.MouseLeave, Ex_Glazed7.MouseLeave, Ex_Glazed3.MouseLeave, Ex_Glazed1.MouseLeave, Ex_Glazed20.MouseLeave, Ex_Glazed18.MouseLeave, Ex_Glazed16.MouseLeave, Ex_Glazed14.MouseLeave, Ex_Glazed12.MouseLeave, Ex_Glazed19.MouseLeave, Ex_Glazed15.MouseLeave, Ex_Glazed13.MouseLeave, Ex_Glazed11.MouseLeave, Ex_Glazed17.MouseLeave, Ex_Open2.MouseLeave, Ex_Open1.MouseLeave, Ex_Baseboard3.MouseLeave, Ex_Baseboard2.MouseLeave, Ex_Baseboard1.MouseLeave, Ex_Accessory1.MouseLeave, Ex_Accessory0.MouseLeave, Ex_Whiteboard2.MouseLeave, Ex_Whiteboard1.MouseLeave, Ex_Perforated.MouseLeave, Ex_Special6.MouseLeave, Ex_Special5.MouseLeave, Ex_Special4.MouseLeave, Ex_Special3.MouseLeave, Ex_Special2.MouseLeave, Ex_Special1.MouseLeave, Ex_Special0.MouseLeave, Ex_Architectural6.MouseLeave, Ex_Architectural5.MouseLeave, Ex_Architectural2.MouseLeave, Ex_Architectural1.MouseLeave, Ex_Architectural8.MouseLeave, Ex_Architectural7.MouseLeave, Ex_Architectural4.MouseLeave, Ex_Architectural3.MouseLeave, Ex_Acoustic4.MouseLeave, Ex_Acoustic1.MouseLeave, Ex_Acoustic0.MouseLeave, Ex_Tackable.MouseLeave, Ex_Whiteboard4.MouseLeave, Ex_Whiteboard3.MouseLeave
		Me.Cursor = Cursors.Default
	End Sub

	''' <summary>
	''' During a drag, each move over a palette image is passed to TileMouseMove for the tile being
	''' dragged. Otherwise the cursor shows whether a drag can start: default while runcatalog is
	''' True, and custom cursor 1 when it is not.
	''' </summary>
	Private Sub Ex_Acoustic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_wood6.MouseMove, Ex_wood5.MouseMove, Ex_wood4.MouseMove, Ex_wood3.MouseMove, Ex_wood2.MouseMove, Ex_wood1.MouseMove, Ex_wood0.MouseMove, Ex_Laminate6.MouseMove, Ex_Laminate5.MouseMove, Ex_Laminate4.MouseMove, Ex_Laminate3.MouseMove, Ex_Laminate2.MouseMove, Ex_Laminate1.MouseMove, Ex_Laminate0.MouseMove, Ex_Power2.MouseMove, Ex_Power3.MouseMove, Ex_Power5.MouseMove, Ex_Power4.MouseMove, Ex_Power9.MouseMove, Ex_Power8.MouseMove, Ex_Power7.MouseMove, Ex_Power6.MouseMove, Ex_AccessDoor3.MouseMove, Ex_AccessDoor4.MouseMove, Ex_AccessDoor1.MouseMove, Ex_AccessDoor2.MouseMove, Ex_Power1.MouseMove, Ex_Glazed8.MouseMove, Ex_Glazed6.MouseMove, Ex_Glazed4.MouseMove, Ex_Glazed2.MouseMove, Ex_Glazed5.MouseMove, Ex_Glazed7.MouseMove, Ex_Glazed3.MouseMove, Ex_Glazed1.MouseMove, Ex_Glazed20.MouseMove, Ex_Glazed18.MouseMove, Ex_Glazed16.MouseMove, Ex_Glazed14.MouseMove, Ex_Glazed12.MouseMove, Ex_Glazed19.MouseMove, Ex_Glazed15.MouseMove, Ex_Glazed13.MouseMove, Ex_Glazed11.MouseMove, Ex_Glazed17.MouseMove, Ex_Open2.MouseMove, Ex_Open1.MouseMove, Ex_Baseboard3.MouseMove, Ex_Baseboard2.MouseMove, Ex_Baseboard1.MouseMove, Ex_Accessory1.MouseMove, Ex_Accessory0.MouseMove, Ex_Whiteboard2.MouseMove, Ex_Whiteboard1.MouseMove, Ex_Perforated.MouseMove, Ex_Special6.MouseMove, Ex_Special5.MouseMove, Ex_Special4.MouseMove, Ex_Special3.MouseMove, Ex_Special2.MouseMove, Ex_Special1.MouseMove, Ex_Special0.MouseMove, Ex_Architectural6.MouseMove, Ex_Architectural5.MouseMove, Ex_Architectural2.MouseMove, Ex_Architectural1.MouseMove, Ex_Architectural8.MouseMove, Ex_Architectural7.MouseMove, Ex_Architectural4.MouseMove, Ex_Architectural3.MouseMove, Ex_Acoustic4.MouseMove, Ex_Acoustic1.MouseMove, Ex_Acoustic0.MouseMove, Ex_Tackable.MouseMove, Ex_Whiteboard4.MouseMove, Ex_Whiteboard3.MouseMove
		If Dragging Then
			TileMouseMove(intcurrentTile)
		ElseIf runcatalog = True Then
			Me.Cursor = Cursors.Default
		Else
			Me.Cursor = cCursors.customCursors(1)
		End If
	End Sub

	''' <summary>
	''' Ends a drag begun on a palette image by passing the current tile to TileMouseUp with False.
	''' A release without a drag does nothing here.
	''' </summary>
	Private Sub Ex_Acoustic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_wood6.MouseUp, Ex_wood5.MouseUp, Ex_wood4.MouseUp, Ex_wood3.MouseUp, Ex_wood2.MouseUp, Ex_wood1.MouseUp, Ex_wood0.MouseUp, Ex_Laminate6.MouseUp, Ex_Laminate5.MouseUp, Ex_Laminate4.MouseUp, Ex_Laminate3.MouseUp, Ex_Laminate2.MouseUp, Ex_Laminate1.MouseUp, Ex_Laminate0.MouseUp, Ex_Power2.MouseUp, Ex_Power3.MouseUp, Ex_Power5.MouseUp, Ex_Power4.MouseUp, Ex_Power9.MouseUp, Ex_Power8.MouseUp, Ex_Power7.MouseUp, Ex_Power6.MouseUp, Ex_AccessDoor3.MouseUp, Ex_AccessDoor4.MouseUp, Ex_AccessDoor1.MouseUp, Ex_AccessDoor2.MouseUp, Ex_Power1.MouseUp, Ex_Glazed8.MouseUp, Ex_Glazed6.MouseUp, Ex_Glazed4.MouseUp, Ex_Glazed2.MouseUp, Ex_Glazed5.MouseUp, Ex_Glazed7.MouseUp, Ex_Glazed3.MouseUp, Ex_Glazed1.MouseUp, Ex_Glazed20.MouseUp, Ex_Glazed18.MouseUp, Ex_Glazed16.MouseUp, Ex_Glazed14.MouseUp, Ex_Glazed12.MouseUp, Ex_Glazed19.MouseUp, Ex_Glazed15.MouseUp, Ex_Glazed13.MouseUp, Ex_Glazed11.MouseUp, Ex_Glazed17.MouseUp, Ex_Open2.MouseUp, Ex_Open1.MouseUp, Ex_Baseboard3.MouseUp, Ex_Baseboard2.MouseUp, Ex_Baseboard1.MouseUp, Ex_Accessory1.MouseUp, Ex_Accessory0.MouseUp, Ex_Whiteboard2.MouseUp, Ex_Whiteboard1.MouseUp, Ex_Perforated.MouseUp, Ex_Special6.MouseUp, Ex_Special5.MouseUp, Ex_Special4.MouseUp, Ex_Special3.MouseUp, Ex_Special2.MouseUp, Ex_Special1.MouseUp, Ex_Special0.MouseUp, Ex_Architectural6.MouseUp, Ex_Architectural5.MouseUp, Ex_Architectural2.MouseUp, Ex_Architectural1.MouseUp, Ex_Architectural8.MouseUp, Ex_Architectural7.MouseUp, Ex_Architectural4.MouseUp, Ex_Architectural3.MouseUp, Ex_Acoustic4.MouseUp, Ex_Acoustic1.MouseUp, Ex_Acoustic0.MouseUp, Ex_Tackable.MouseUp, Ex_Whiteboard4.MouseUp, Ex_Whiteboard3.MouseUp
		If Dragging Then
            TileMouseUp(intcurrentTile, False)
        End If
	End Sub

    Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The checked state is toggled first. Its CStr text, "True" or "False", is then saved under
    ''' key "TAG 1" in the "Options" section of the INI file, and only after that is it copied into
    ''' bool_TAG1.
    ''' </summary>
    Private Sub mnuSIFTag1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
        mnuSIFTag1.Checked = Not mnuSIFTag1.Checked

        INI_Write("Options", "TAG 1", CStr(mnuSIFTag1.Checked), strPathINI)

        bool_TAG1 = mnuSIFTag1.Checked
    End Sub

    ''' <summary>
    ''' The menu handlers send a keyword to Menu_Click, which does the work in one place.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Menu_Click("New")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Menu_Click("PN")
    End Sub

    ''' <summary>
    ''' Acts on the keyword it is given. "Open" loads a .pty panel-type file. "PN", "Graph", "OnTop"
    ''' and "StatusBar" each flip a view flag and then call the routine that applies it. "New" calls
    ''' ClearAll, and "Help" shows the About box modally. A keyword that matches no Case does
    ''' nothing.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Dim filStream As System.IO.Stream
        Dim OpenFileDialog1 As OpenFileDialog
        Dim lngCount As Integer
        Dim lngName As Integer

        Select Case mnuName
            Case "Open"
                OpenFileDialog1 = New OpenFileDialog
                With OpenFileDialog1
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    .InitialDirectory = strTheProjectPath

                    If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        ' InStrRev gives the 1-based position of the last ".pty" in the chosen
                        ' path, or 0 if there is none. A path without it ends the method before
                        ' any file is opened or loaded.
                        lngCount = InStrRev(.FileName, ".pty", , CompareMethod.Text)
                        If lngCount <= 0 Then Exit Sub

                        ' The stream is used here only as a check that the file could be opened.
                        ' Load_PTY is given the path, and the stream is closed after the load
                        ' attempt whether it succeeded or not.
                        filStream = .OpenFile

                        If Not filStream Is Nothing Then
                            If Load_PTY(.FileName) Then
                                ' InStrRev gives the 1-based position of the last backslash. Used
                                ' as a 0-based start index, that is the first character of the
                                ' file name, and the length leaves off four characters for ".pty".
                                ' For example, "C:\P\Wall.pty" has length 13 and lngName is 5, so
                                ' Substring(5, 4) gives "Wall".
                                lngName = Math.Max(InStrRev(.FileName, "\"), InStrRev(.FileName, "/"))

                                ' If the path has no backslash, strPanelTypeName keeps its
                                ' previous value, but PicturePanelType still runs.
                                If lngName > 0 Then strPanelTypeName = .FileName.Substring(lngName, .FileName.Length - lngName - 4)

                                PicturePanelType()
                            Else
                                ' A failed load resets SelectedListIndex to 0 and does not draw
                                ' the panel type.
                                SelectedListIndex = 0
                            End If
                            filStream.Close()
                        End If
                    End If
                End With

            Case "PN"
                ' The flag is flipped before ViewPN runs, so ViewPN applies the new state. The
                ' same order holds in the "Graph", "OnTop" and "StatusBar" branches.
                boolViewPartNumber = Not boolViewPartNumber
                ViewPN()

            Case "Graph"
                boolViewImgOnTile = Not boolViewImgOnTile
                ViewImg()

            Case "New"
                ClearAll()

            Case "OnTop"
                boolAlwaysOnTop = Not boolAlwaysOnTop
                AllWaysOnTop()

            Case "StatusBar"
                boolViewStatusBar = Not boolViewStatusBar
                ViewStatusbar()

            Case "Help"
                Dim objfrmAbout As New frmAbout

                objfrmAbout.ShowDialog()
        End Select

    End Sub

    ''' <summary>
    ''' Shows the project explorer modally. After it closes, TopMost is set from boolAlwaysOnTop.
    ''' </summary>
    Private Sub mnuPath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        Dim objProjectPath As New frmProjectExplorer

        objProjectPath.ShowDialog()

        Me.TopMost = boolAlwaysOnTop
    End Sub

    Private Sub mnuOnTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")

    End Sub

    Private Sub mnuStatusbar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")

    End Sub

    ''' <summary>
    ''' Toggles the tip flag and then calls ShowTips to apply the new value.
    ''' </summary>
    Private Sub mnuShowTip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        boolViewTips = Not boolViewTips
        ShowTips()
    End Sub

	''' <summary>
	''' The handler name differs from the menu it handles. mnuSIFTag3SideLevel calls sifOption_Color
	''' with False, and mnuSIFTag3Color, below, calls it with True.
	''' </summary>
	Private Sub mnuSIFTag3SideLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click
        sifOption_Color(False)
    End Sub

	Private Sub mnuSIFTag3Color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click
        sifOption_Color(True)
    End Sub

    ''' <summary>
    ''' TopMost is cleared while the input box is open and set from boolAlwaysOnTop when the method
    ''' ends. This happens on every path, so the form returns to the always-on-top setting afterwards.
    ''' </summary>
    Private Sub mnuSIFTAG2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
        Dim strEntry As String

        Me.TopMost = False

        ' InputBox returns an empty string when the user cancels or enters nothing. The check
        ' below treats both the same and leaves the tag text unchanged.
        strEntry = InputBox(vbLf & "Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value")

        If strEntry <> "" Then
            txtTag2.Text = strEntry

            ' Assigning the text raises txtTag2_TextChanged, which updates strsifTag2. For a
            ' 25-character entry, the field first receives all 25 characters and then, on the
            ' second assignment, the first 20.
            If txtTag2.TextLength > 20 Then
                txtTag2.Text = strEntry.Substring(0, 20)
            End If

            txtTag2.Focus()
        End If

        Me.TopMost = boolAlwaysOnTop
    End Sub

    ''' <summary>
    ''' Keeps strsifTag2 equal to the text box on every change, whether the user typed it or code
    ''' set it.
    ''' </summary>
    Private Sub txtTag2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTag2.TextChanged
        strsifTag2 = txtTag2.Text
    End Sub

#Region "Right Menu Click"
    ''' <summary>
    ''' The "C" and plain versions of each context-menu item run the same code. Here both pass the
    ''' first panel's current StackOnCount to AddOn_Remove.
    ''' </summary>
    Private Sub mnuRemoveTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub

    Private Sub mnuCRemoveTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub

    Private Sub mnuRemoveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    Private Sub mnuCRemoveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    ''' <summary>
    ''' CheckIfTilesPlaced acts as a gate. When it returns False, ClearAllTiles is not called at
    ''' all.
    ''' </summary>
    Private Sub mnuClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        If CheckIfTilesPlaced() = False Then Exit Sub

        ClearAllTiles()
    End Sub

    Private Sub mnuCClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        If CheckIfTilesPlaced() = False Then Exit Sub

        ClearAllTiles()
    End Sub

    ''' <summary>
    ''' Opens the property window and then calls ShowTileProperties with False and tile index 0. The
    ''' "C" variant below only opens the window.
    ''' </summary>
    Private Sub mnuProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        ShowPropertyWindow(True)
        ShowTileProperties(False, 0)

    End Sub

    Private Sub mnuCProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
        ShowPropertyWindow(True)

    End Sub

    ''' <summary>
    ''' After the current tile is cleared, CheckForStrays runs, so any check it makes sees the panel
    ''' without that tile.
    ''' </summary>
    Private Sub mnuDeleteTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ClearTile(intcurrentTile)
        CheckForStrays()
    End Sub

    ''' <summary>
    ''' The tile's properties are loaded for intcurrentTile before the property window is shown,
    ''' which is the reverse of the panel Properties handler above.
    ''' </summary>
    Private Sub mnuTileProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        ShowTileProperties(True, intcurrentTile)
        ShowPropertyWindow(True)

    End Sub

    ''' <summary>
    ''' UseSpecialName is set before frmInput opens modally. The part number is then recomputed from
    ''' the tile's height, converted by ConvertTileHeight_TH_STR, and its special width, and
    ''' AssignTilePartnumber is called. This runs however the dialog was closed, because no
    ''' DialogResult is checked.
    ''' </summary>
    Private Sub mnuInputSpecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInput.Click
        UseSpecialName = True

        Dim objfrmInput As New frmInput

        objfrmInput.ShowDialog()

        cTile(intcurrentTile).PartNumber = FindPartNumber_Tile(intcurrentTile, ConvertTileHeight_TH_STR(cTile(intcurrentTile).TileHeight), cTile(intcurrentTile).Specials.sWidth)
        AssignTilePartnumber(intcurrentTile)

    End Sub

    Private Sub mnuMatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        MatchInside2Outside()
    End Sub

    Private Sub mnuCMatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchInside2Outside()
    End Sub

    ''' <summary>
    ''' Copies the status-bar colour swatch onto the current tile. The tile's ACADColor is looked up
    ''' from that same colour, so the two values stay matched. The shared typeChanged flag is then
    ''' raised.
    ''' </summary>
    Private Sub mnuTileToDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        cTile(intcurrentTile).ButtonColor = picStatusBarColor.BackColor
        cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)

        typeChanged = True

    End Sub

    ''' <summary>
    ''' Works in the reverse direction: only the status-bar swatch takes the tile's ButtonColor. The
    ''' tile and typeChanged are not touched.
    ''' </summary>
    Private Sub mnuDefaultToTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        picStatusBarColor.BackColor = cTile(intcurrentTile).ButtonColor
    End Sub

#End Region

End Class
