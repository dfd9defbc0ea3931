''' <summary>
''' On load the dialog reads the tile at mTileInfo.IntcurrentTile in cTile, shows only the group
''' that fits its type and checks the button for its stored value. OK writes the checked button back
''' into that same cTile entry and closes, and Cancel only closes. Both handlers read the index
''' again, so it must not change while the dialog is open.
''' </summary>
Public Class frmTileOptions

    ''' <summary>
    ''' The Select repeats the type groups used on load, and each branch tests only the buttons of
    ''' the group shown for that type. If no button in a branch is checked, the tile field keeps its
    ''' old value, and types outside these cases are never written.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim index As Integer = mTileInfo.IntcurrentTile
        Select Case cTile(index).Type
            Case TLEPAD.TileTypes.Architectural, TLEPAD.TileTypes.Architectural_Corridor, TLEPAD.TileTypes.Architectural_FloorFlush, TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                ' Metal tiles use optLouveredSolo, stored as LouverSolo. If a metal tile holds
                ' Louvered, load checks the hidden optLouvered, so none of these tests is true
                ' unless the user picks one, and Patterns stays Louvered.
                If optLouveredSolo.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.LouverSolo
                ElseIf optDotSolo.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo
                ElseIf optSquareSolo.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo
                ElseIf optLargeDot.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.LargeDot
                End If
            Case TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                ' optLargeDot is hidden for these types but is still tested here. A LargeDot value
                ' checked on load is written back unchanged unless the user picks another pattern.
                If optLouvered.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.Louvered
                ElseIf optDotSolo.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo
                ElseIf optSquareSolo.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo
                ElseIf optLargeDot.Checked = True Then
                    cTile(index).Patterns = TLEPAD.TilePatterns.LargeDot
                End If
            Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor
                ' SetGlazingFinishOptions always checks one of these two buttons, so OK always
                ' writes Clear or Frost. A stored value other than those two comes back as Clear.
                If optClear.Checked = True Then
                    cTile(index).GlazingFinish = TLEPAD.GlazingFinishStyles.Clear
                ElseIf optFrost.Checked = True Then
                    cTile(index).GlazingFinish = TLEPAD.GlazingFinishStyles.Frost
                End If
            Case TLEPAD.TileTypes.International_PowerComm
                ' Buttons 1 to 5 map, in order, to the same five configurations that load uses to
                ' check them.
                If optInternationalPower1.Checked = True Then
                    cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_NoComm
                ElseIf optInternationalPower2.Checked = True Then
                    cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_1Comm
                ElseIf optInternationalPower3.Checked = True Then
                    cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.Comm_1_CutOut
                ElseIf optInternationalPower4.Checked = True Then
                    cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.Power_2_CutOut
                ElseIf optInternationalPower5.Checked = True Then
                    cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.Times_2_PowerCutOut_2
                End If
            ' The other power categories are stand alone options
            Case TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TileTypes.Fabric_PowerComm, TLEPAD.TileTypes.Wood_PowerComm, TLEPAD.TileTypes.Metal_PowerComm
                ' A stored configuration outside these three leaves all three buttons unchecked on
                ' load, so nothing is written unless the user picks one.
                If optPower.Checked = True Then
                    cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Power
                ElseIf optPower_Comm.Checked = True Then
                    cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm
                ElseIf optComm.Checked = True Then
                    cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Comm
                End If
        End Select
        ' The chosen value is already stored in cTile at this point, so closing is all that is
        ' left to do.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Nothing has been written to cTile before this, so closing discards the selection.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three groups all sit at (9,7) and are visible by default, so each branch hides the two
    ''' it doesn't need. For a type with no branch, nothing is hidden or checked.
    ''' </summary>
    Private Sub frmTileOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Check which tile we need the options for
        Dim index As Integer = mTileInfo.IntcurrentTile
        ' Select the option with the correct checkbox
        Select Case cTile(index).Type
            ' Architectural tiles have metal pattern options
            Case TLEPAD.TileTypes.Architectural, TLEPAD.TileTypes.Architectural_Corridor, TLEPAD.TileTypes.Architectural_FloorFlush, TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                grpPattern.Visible = True
                grpGlazedFinish.Visible = False
                grpPower.Visible = False
                grpPattern.Text = "Metal Pattern"
                ' The *1 picture boxes sit at x 455 and 587, beyond the 264-pixel client width.
                ' They only hold the metal and glazing images that are copied into the four
                ' visible boxes.
                picLouvered.Image = picMetalLouvered1.Image
                picSquareSolo.Image = picMetalSquareSolo1.Image
                picDotSolo.Image = picMetalDotSolo1.Image
                picLargeDot.Image = picMetalLargeDot1.Image
                ' optLouvered and optLouveredSolo share the spot (136,33), and each branch shows
                ' just one of them. Both are in grpPattern, so checking one clears the other even
                ' while it is hidden.
                optLouvered.Visible = False
                optLouveredSolo.Visible = True
                picLargeDot.Visible = True
                optLargeDot.Visible = True
                ' btnOK and btnCancel are anchored to the bottom and grpPattern stretches from top
                ' to bottom, so all of them follow this height. 313 leaves room for the Large Dot
                ' row.
                Me.Height = 313
                SetPatternOptions()
                'Architectural Glazed tiles have glazing pattern options
            Case TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                grpPattern.Visible = True
                optLouveredSolo.Visible = False
                optLouvered.Visible = True
                grpGlazedFinish.Visible = False
                grpPattern.Text = "Glazing Pattern"
                picLouvered.Image = picGlazeLouvered1.Image
                picSquareSolo.Image = picGlazeSquareSolo1.Image
                picDotSolo.Image = picGlazeDotSolo1.Image
                picLargeDot.Visible = False
                optLargeDot.Visible = False
                grpPower.Visible = False
                ' 13 * 20 = 260, shorter than the metal layout because the Large Dot row is
                ' hidden.
                Me.Height = (13 * 20)
                SetPatternOptions()
                'Glazed tiles have a glazing finish option
            Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor
                grpPattern.Visible = False
                grpGlazedFinish.Visible = True
                grpPower.Visible = False
                SetGlazingFinishOptions()
                ' 215 fits the 120-pixel finish group plus the bottom-anchored buttons.
                Me.Height = 215

            Case TLEPAD.TileTypes.International_PowerComm
                ' A stored value outside these five leaves every international button unchecked.
                If cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_NoComm Then
                    optInternationalPower1.Checked = True
                ElseIf cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_1Comm Then
                    optInternationalPower2.Checked = True
                ElseIf cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.Comm_1_CutOut Then
                    optInternationalPower3.Checked = True
                ElseIf cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.Power_2_CutOut Then
                    optInternationalPower4.Checked = True
                ElseIf cTile(index).InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.Times_2_PowerCutOut_2 Then
                    optInternationalPower5.Checked = True
                End If
                ' powerConfig and internationalConfig overlap at the same spot inside grpPower, so
                ' exactly one of them is shown.
                powerConfig.Visible = False
                grpPattern.Visible = False
                grpGlazedFinish.Visible = False
                internationalConfig.Visible = True
                grpPower.Visible = True
                ' 15 * 18 = 270, enough for the five international rows.
                Me.Height = (15 * 18)
            Case TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TileTypes.Fabric_PowerComm, TLEPAD.TileTypes.Wood_PowerComm, TLEPAD.TileTypes.Metal_PowerComm
                If cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Power Then
                    optPower.Checked = True
                ElseIf cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm Then
                    optPower_Comm.Checked = True
                ElseIf cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Comm Then
                    optComm.Checked = True
                End If
                powerConfig.Visible = True
                internationalConfig.Visible = False
                grpPower.Visible = True
                grpPattern.Visible = False
                grpGlazedFinish.Visible = False
                Me.Height = 251
        End Select
    End Sub

    ' Function determines which architectural pattern type is selected (housed in the Patterns field)
    Private Sub SetPatternOptions()
        ' Louvered and LouverSolo check different buttons, and only one of those buttons is
        ' visible for a given tile type. Any other value leaves every pattern button unchecked.
        Select Case cTile(mTileInfo.IntcurrentTile).Patterns
            Case TLEPAD.TilePatterns.Louvered
                optLouvered.Checked = True
            Case TLEPAD.TilePatterns.DotSolo
                optDotSolo.Checked = True
            Case TLEPAD.TilePatterns.LargeDot
                optLargeDot.Checked = True
            Case TLEPAD.TilePatterns.SquareSolo
                optSquareSolo.Checked = True
            Case TLEPAD.TilePatterns.LouverSolo
                optLouveredSolo.Checked = True
        End Select
    End Sub

    ' Function determines which glazing finish type is selected (housed in the GlazingFinish field)
    Private Sub SetGlazingFinishOptions()
        ' Case Else makes Clear the fallback, so a glazed tile always opens with one finish
        ' checked.
        Select Case cTile(mTileInfo.IntcurrentTile).GlazingFinish
            Case TLEPAD.GlazingFinishStyles.Clear
                optClear.Checked = True
            Case TLEPAD.GlazingFinishStyles.Frost
                optFrost.Checked = True
            Case Else
                optClear.Checked = True
        End Select
    End Sub

End Class
