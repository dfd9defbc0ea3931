Imports LANLADOR.TOSPAD

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Declare Variables"

#End Region
    ''' <summary>
    ''' Tiles that are not placed are left untouched, so they keep whatever picture they already
    ''' had. Tile types with no Case here also keep their previous picture.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)
        If cTile(Index).Placed Then
            If boolViewImgOnTile Then
                Select Case cTile(Index).Type
                    Case TOSPAD.TileTypes.Acoustic, TOSPAD.TileTypes.Acoustic_Base
                        cTile(Index).Picture = My.Resources.Fabric
                    Case TOSPAD.TileTypes.Acoustic_Square, TOSPAD.TileTypes.Acoustic_Base_Square, TOSPAD.TileTypes.Access_Cover
                        cTile(Index).Picture = My.Resources.Fab_Square
                    Case TOSPAD.TileTypes.Access_Door
                        If cTile(Index).FinishStyle = TileFinishStyles.W Then
                            cTile(Index).Picture = My.Resources.wood
                        Else
                            cTile(Index).Picture = My.Resources.Fabric
                        End If
                    Case TOSPAD.TileTypes.Split_Access_Door
                        If cTile(Index).FinishStyle = TileFinishStyles.W Then
                            cTile(Index).Picture = My.Resources.Wood_door6
                        Else
                            cTile(Index).Picture = My.Resources.access_Door
                        End If
                    Case TOSPAD.TileTypes.Power : cTile(Index).Picture = My.Resources.Power
                    Case TOSPAD.TileTypes.Communications : cTile(Index).Picture = My.Resources.Communications
                    Case TOSPAD.TileTypes.Tackable : cTile(Index).Picture = My.Resources.Tackable
                    Case TOSPAD.TileTypes.Tackable_Square : cTile(Index).Picture = My.Resources.Tackable_Square
                    Case TOSPAD.TileTypes.Accessory : cTile(Index).Picture = My.Resources.accessory
                    Case TOSPAD.TileTypes.Architectural, TOSPAD.TileTypes.Architectural_Access_Door
                        ' If the style/pattern pair matches none of these four combinations, the
                        ' picture is not changed. The same holds for glazed patterns other than
                        ' Circle, Dot_Solo and Louvered.
                        If cTile(Index).ArchitecturalStyles = TileArchitecturalStyles.P And cTile(Index).Patterns = TilePatterns.Circle Then
                            cTile(Index).Picture = My.Resources.Architectural_Circle
                        ElseIf cTile(Index).ArchitecturalStyles = TileArchitecturalStyles.E And cTile(Index).Patterns = TilePatterns.Circle Then
                            cTile(Index).Picture = My.Resources.Architectural_Circle_Emb
                        ElseIf cTile(Index).ArchitecturalStyles = TileArchitecturalStyles.P And cTile(Index).Patterns = TilePatterns.Dot_Solo Then
                            cTile(Index).Picture = My.Resources.Architectural_Dot
                        ElseIf cTile(Index).ArchitecturalStyles = TileArchitecturalStyles.E And cTile(Index).Patterns = TilePatterns.Dot_Solo Then
                            cTile(Index).Picture = My.Resources.Architectural_Dot_Emb
                        End If
                    Case TOSPAD.TileTypes.Architectural_Glazed
                        If cTile(Index).Patterns = TilePatterns.Circle Then
                            cTile(Index).Picture = My.Resources.Glazed_Circled
                        ElseIf cTile(Index).Patterns = TilePatterns.Dot_Solo Then
                            cTile(Index).Picture = My.Resources.Glazed_Dot
                        ElseIf cTile(Index).Patterns = TilePatterns.Louvered Then
                            cTile(Index).Picture = My.Resources.Glazed_Louvered
                        End If
                    Case TOSPAD.TileTypes.Architectural_Glazed_Back
                        ' Only glazing style D takes a patterned image. Every other glazing style
                        ' falls back to the plain Glazed picture.
                        If cTile(Index).GlazingStyles = TileGlazingStyles.D Then
                            If cTile(Index).Patterns = TilePatterns.Circle Then
                                cTile(Index).Picture = My.Resources.Glazed_Circled
                            ElseIf cTile(Index).Patterns = TilePatterns.Dot_Solo Then
                                cTile(Index).Picture = My.Resources.Glazed_Dot
                            ElseIf cTile(Index).Patterns = TilePatterns.Louvered Then
                                cTile(Index).Picture = My.Resources.Glazed_Louvered
                            End If
                        Else : cTile(Index).Picture = My.Resources.Glazed
                        End If
                    Case TOSPAD.TileTypes.Glazed, TOSPAD.TileTypes.Glazed_Back
                        cTile(Index).Picture = My.Resources.Glazed
                    Case TOSPAD.TileTypes.Grill : cTile(Index).Picture = My.Resources.grill
                    Case TOSPAD.TileTypes.Open, TOSPAD.TileTypes.Open_Back
                        cTile(Index).Picture = My.Resources.Open
                    Case TOSPAD.TileTypes.Whiteboard : cTile(Index).Picture = My.Resources.Whiteboard
                    Case TOSPAD.TileTypes.Flintwood : cTile(Index).Picture = My.Resources.wood
                    Case TOSPAD.TileTypes.Communications_Square : cTile(Index).Picture = My.Resources.CommunicationSquare
                    Case TOSPAD.TileTypes.Power_Square : cTile(Index).Picture = My.Resources.PowerSquare
                    Case TOSPAD.TileTypes.Special
                        cTile(Index).Picture = My.Resources.Special45
                End Select
            Else : cTile(Index).Picture = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Covers tile slots 0 to 14, so cTile must hold at least fifteen entries.
    ''' </summary>
    Private Sub AssignAllTileImage()
        For I As Integer = 0 To 14
            AssignTileImage(I)
        Next
    End Sub

    Private Sub AssignPanelPartnumber(ByVal I As Integer)
        ' Reset to black first so that a panel which stops being special does not keep the red
        ' colour from an earlier call.
        lblpanelpartnumber(I).ForeColor = Color.Black
        If boolViewPartNumber Then
            ' Panel 0 never shows a special part number in red. Only panels 1 to 4 consult
            ' Special.
            If I > 0 Then
                If cPanel(I).Special.special Then
                    lblpanelpartnumber(I).ForeColor = Color.Red
                    lblpanelpartnumber(I).Text = UCase(cPanel(I).Special.sPartnumber)
                Else : lblpanelpartnumber(I).Text = cPanel(I).PartNumber
                End If
            Else : lblpanelpartnumber(I).Text = cPanel(I).PartNumber
            End If
        Else : lblpanelpartnumber(I).Text = cPanel(I).Type.ToString
        End If
        ' Called on every panel update, so the top-trim label is refreshed each time.
        ' AssignAllPartNumber therefore rewrites it five times.
        AssignToptrimPartnumber()
    End Sub

    Private Sub AssignToptrimPartnumber()
        ' Top trim always comes from panel 0. A special trim number is shown in red, exactly as it
        ' is stored.
        If cPanel(0).SpecialTopTrim.special Then
            lblToptrim.Text = cPanel(0).SpecialTopTrim.sPartnumber
            lblToptrim.ForeColor = Color.Red
        Else : lblToptrim.Text = cPanel(0).TopTrimPartnumber
            lblToptrim.ForeColor = Color.Black
        End If
    End Sub

    Private Sub AssignAllPartNumber()
        For I As Integer = 0 To 14
            mTileInfo.AssignTilePartnumber(I)
        Next
        ' Panels 0 to 4, which matches the size of lblpanelpartnumber.
        For I As Integer = 0 To 4
            AssignPanelPartnumber(I)
        Next
    End Sub

    Private Sub CanNotPlace(ByVal Index As Integer)
        'Set tile.placeable to false, and tile.location to 2 panel sides
        cTile(Index).Placeable = PlacementConstants.Place_NotOK
        cTile(Index).PanelLocation = PanelLocations.Panel2sides
        ' Level 0 marks the tile as not sitting on any level.
        cTile(Index).Level = 0
        With StatusBar
            ' Clears the level and side texts that CheckIf_OK_ToPlaceTile writes on success.
            .Items(2).Text = ""
            .Items(1).Text = ""
            If IconRed = False Then
                Status_Text_Icon("", My.Resources.Button_Red)
                IconRed = True
                IconGreen = False
            End If
        End With
    End Sub
    ''' <summary>
    ''' Returns True when any other placed tile overlaps this one. Vertically, an edge only counts
    ''' as overlapping once it is more than 3 pixels inside the other tile. Horizontally, the test
    ''' passes when either of this tile's edges lies within the other's span, with both ends
    ''' inclusive, or when this tile spans the other's full width. Example: the other tile spans
    ''' Top 100 to Bottom 150. This tile with Top 148 fails the first test (148 &gt; 147). With
    ''' height 50 its bottom is 198, so it fails the second test too. Its Top is not at or above
    ''' 100, so it fails the third, and the two do not overlap.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        For I As Integer = 0 To 14
            If I <> Index Then
                If cTile(I).Placed Then
                    Dim thisTile_Left, thisTile_Right, thisTile_Bottom, thisTile_Top As Integer
                    Dim itsTile_Left, itsTile_Right, itsTile_Bottom, itsTile_Top As Integer
                    itsTile_Left = cTile(I).Left
                    itsTile_Right = cTile(I).Left + cTile(I).Width
                    itsTile_Top = cTile(I).Top
                    itsTile_Bottom = cTile(I).Top + cTile(I).Height
                    thisTile_Left = cTile(Index).Left
                    thisTile_Right = cTile(Index).Left + cTile(Index).Width
                    thisTile_Top = cTile(Index).Top
                    thisTile_Bottom = cTile(Index).Top + cTile(Index).Height
                    If thisTile_Top >= itsTile_Top And thisTile_Top <= itsTile_Bottom - 3 Then
                        'thisTile.top is in between ti-bottom and ti-top 3 pixel
                        If thisTile_Left >= itsTile_Left And thisTile_Left <= itsTile_Right Then
                            Return True
                        ElseIf thisTile_Right <= itsTile_Right And thisTile_Right >= itsTile_Left Then
                            Return True
                        ElseIf thisTile_Left <= itsTile_Left And thisTile_Right >= itsTile_Right Then
                            Return True
                        End If
                    ElseIf thisTile_Bottom >= itsTile_Top + 3 And thisTile_Bottom <= itsTile_Bottom Then
                        'thisTile.bottom is in between ti-bottom and ti-top 3 pixel
                        If thisTile_Left >= itsTile_Left And thisTile_Left <= itsTile_Right Then
                            Return True
                        ElseIf thisTile_Right <= itsTile_Right And thisTile_Right >= itsTile_Left Then
                            Return True
                        ElseIf thisTile_Left <= itsTile_Left And thisTile_Right >= itsTile_Right Then
                            Return True
                        End If
                    ElseIf thisTile_Top <= itsTile_Top And thisTile_Bottom >= itsTile_Bottom Then
                        'thisTile.top <= ti-top and thisTile.bottom >= ti-bottom
                        If thisTile_Left >= itsTile_Left And thisTile_Left <= itsTile_Right Then
                            Return True
                        ElseIf thisTile_Right <= itsTile_Right And thisTile_Right >= itsTile_Left Then
                            Return True
                        ElseIf thisTile_Left <= itsTile_Left And thisTile_Right >= itsTile_Right Then
                            Return True
                        End If
                    End If
                End If
            End If
        Next
        Return False
    End Function

    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As PanelLocations) As Boolean
        'check Tile available to place or not
        'Not place then set Tile.placeable to false
        cTile(Index).StackOnLevel = CheckTileStackOnLevel(Index)
        cTile(Index).Level = CheckTileLevel(cTile(Index).Top)

        Dim I As Integer
        If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None Then I = 1
        ' The checks run in this order, and the first failure stops the rest. Overlap is tested
        ' last, after the glazed/open rule.
        If Outsidepanel(I).Visible = False Or Insidepanel(I).Visible = False Then
            PlaceResultFalse(Index) : Return False
        ElseIf CheckTilePlacement(Index) = False Then
            PlaceResultFalse(Index) : Return False
        ElseIf CheckPlaceOpenGlazedTile(Index) Then
            PlaceResultFalse(Index) : Return False
        ElseIf CheckIfTileOverTile(Index) Then
            PlaceResultFalse(Index) : Return False
        Else
            cTile(Index).PanelLocation = Location
            If cTile(Index).PanelLocation = PanelLocations.PanelInside Then
                ' The side text is written only when it differs, which avoids repainting the
                ' status bar needlessly.
                If StatusBar.Items(1).Text <> "Inside" Then StatusBar.Items(1).Text = "Inside"
            ElseIf cTile(Index).PanelLocation = PanelLocations.PanelOutside Then
                If StatusBar.Items(1).Text <> "Outside" Then StatusBar.Items(1).Text = "Outside"
            End If
            With StatusBar
                ' Level is shown as its integer value, for example "Level: 3".
                .Items(2).Text = "Level: " & CInt(cTile(Index).Level)
                If IconGreen = False Then
                    Status_Text_Icon("", My.Resources.Button_Green)
                    IconGreen = True
                    IconRed = False
                End If
            End With

            Return True
        End If
    End Function
    ''' <summary>
    ''' Returns the first placed tile, searching in index order, whose vertical span overlaps this
    ''' tile's with a 3-pixel tolerance. Horizontal position is ignored, so a tile on the same rows
    ''' anywhere is returned. 100 means none was found. Example: the other tile spans 100 to 150 and
    ''' this one spans 90 to 120. The first test fails because 120 &lt; 150. The second fails
    ''' because 90 &lt; 100. The third passes because 120 &gt;= 103 and 120 &lt;= 150, so that
    ''' tile's index is returned.
    ''' </summary>
    Private Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim thisTile_Top, thisTile_Bottom, itsTile_Top, itsTile_Bottom As Integer
        For I As Integer = 0 To 14
            If I <> Index Then
                If cTile(I).Placed Then
                    thisTile_Top = cTile(Index).Top
                    thisTile_Bottom = cTile(Index).Top + cTile(Index).Height
                    itsTile_Top = cTile(I).Top
                    itsTile_Bottom = cTile(I).Top + cTile(I).Height
                    If thisTile_Top <= itsTile_Bottom - 3 And thisTile_Bottom >= itsTile_Bottom Then Return I
                    If thisTile_Top >= itsTile_Top And thisTile_Bottom <= itsTile_Bottom Then Return I
                    If thisTile_Bottom >= itsTile_Top + 3 And thisTile_Bottom <= itsTile_Bottom Then Return I
                End If
            End If
        Next
        Return 100
    End Function

    ''' <summary>
    ''' True means placement is refused. Only Glazed, Open and Architectural_Glazed tiles are
    ''' tested. All other types fall through and return the default False.
    ''' </summary>
    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean
        Dim i_OppSide_Index As Integer = FindTile_OppositeSide_Index(Index)
        Select Case cTile(Index).Type
            Case TOSPAD.TileTypes.Glazed, TOSPAD.TileTypes.Open, TOSPAD.TileTypes.Architectural_Glazed
                ' A right edge more than 3 pixels past the outside panel's right edge puts the
                ' tile on the inside frame.
                If cTile(Index).Left + cTile(Index).Width > Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    Status_Text_Icon("Glazed / Open Elements cannot be placed on inside frame.", My.Resources.Button_Red)
                    Return True
                ElseIf i_OppSide_Index <> 100 Then
                    ' Only the first tile found at the same height is examined. It must be one of
                    ' the three back types, or the glazed or open tile is rejected.
                    If cTile(i_OppSide_Index).Type <> TOSPAD.TileTypes.Glazed_Back And
                       cTile(i_OppSide_Index).Type <> TOSPAD.TileTypes.Open_Back And
                       cTile(i_OppSide_Index).Type <> TOSPAD.TileTypes.Architectural_Glazed_Back Then
                        Status_Text_Icon("Glazed / Open Elements cannot placed on the side of another Elements.", My.Resources.Button_Red)
                        Return True
                    End If
                End If
        End Select
    End Function

    ''' <summary>
    ''' True when tile I's vertical extent fits an allowed band for panel 0's type, with a 3-pixel
    ''' tolerance at each end. For example, a tile with Top = Tile_Level4 - 2 and Bottom =
    ''' Tile_Level2 + 1 passes the second test here.
    ''' </summary>
    Private Function CheckTilePlacement_15(I As Integer) As Boolean
        Select Case cPanel(0).Type
            ' Modular power panels and super panels accept any band that ends at Tile_Level2 and
            ' starts at Tile_Level3, 4, 5 or 6.
            Case cTOSPanel.PanelTypes.Modular_Power_Panel, cTOSPanel.PanelTypes.Super_Panel
                If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                Return False
            Case cTOSPanel.PanelTypes.Power_Panel
                ' Power panels with heights 36 and 51 use the same bands as modular and super
                ' panels.
                If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36 Or cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_51 Then
                    If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    Return False
                Else
                    ' Power panels of other heights only allow bands between adjacent levels: 4 to
                    ' 3, 5 to 4 and 6 to 5.
                    If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Bottom <= Tile_Level3 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Bottom <= Tile_Level4 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Bottom <= Tile_Level5 + 3 Then Return True
                    Return False
                End If
            Case cTOSPanel.PanelTypes.PT_None
                ' Panel types not listed here reach the end of the function and return the Boolean
                ' default, False.
                Return True
        End Select

    End Function
End Class
