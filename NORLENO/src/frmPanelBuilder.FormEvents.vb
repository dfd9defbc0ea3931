Imports System.Math
Imports NORLENO.mDeclare
Imports AppGeneralFunction

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Context menu for the panel type file list, with open, select all, preview, delete and
    ''' refresh entries.
    ''' </summary>
    Protected WithEvents mnuPopup_File As System.Windows.Forms.ContextMenuStrip

    Private WithEvents _TLEPAd As TLEPAD

    ''' <summary>
    ''' Rebuilds the title on every tick from the catalog code, project name and panel type name, so
    ''' renames show without further calls; catalog "TQL" gains " Express". For example, catalog
    ''' "ABC", project "P1" and type "T" give "... ABC Leverage - Panel Builder [P1 - T.pty]". It
    ''' also blanks the top trim picture while the first panel has trim N.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Me.Text = "ProjectPanel for Selrilia " & IIf(CatalogCode = "TQL", CatalogCode & " Express", CatalogCode) & " Leverage - Panel Builder [" & strTheProjectName & " - " & strPanelTypeName & ".pty]"
        If (cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N) Then picTopTrimOption.Image = Nothing
    End Sub

    ''' <summary>
    ''' Draws the panel graphic only once the form is visible, after Load has filled the tiles and
    ''' settings.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Load Graphic
        PicturePanelType()
    End Sub

    Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TopMost = True
        ' The print request flag is cleared before the print call, so later activations do not
        ' print again.
        If bPrint Then
            bPrint = False
            Call SetPrintVariables(TotalPanelType, SelectedTypes)
        End If
    End Sub


    Private Sub frmPanelBuilder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = New Size(863, 585)

        Wait = False

        Dim i As Short

        ' Fifteen tile objects, indexes 0 to 14, each told its own index so handlers can tell
        ' which tile raised an event.
        ReDim cTile(14)
        For i = 0 To 14
            cTile(i) = New TLEPAD
            cTile(i).Index = i
        Next

        ' With no database path set, the project folder is used.
        If strTheMDBPath = "" Then strTheMDBPath = strTheProjectPath


        strPanelTypeName = CurrentSelectedType
        ' Both form heights are kept so the status bar can be shown or hidden by resizing, e.g.
        ' 585 with it and 585 minus its height without it.
        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - Me.StatusBar.Height
        ' Sums the offsets of the nested design, group and type panels to turn child positions
        ' into form coordinates; the inside and outside stacks add 2 more.
        panelLeft = Me.pnlDesign.Left + Me.pnlGroup.Left + Me.pnlType.Left
        insidePanelLeft = (Me.InsidePanel_0.Left + panelLeft) + 2
        OutsidePanelLeft = (Me.OutsidePanel_0.Left + panelLeft) + 2
        Stack_Ok = True
        'Setting to initialize tile stack variables and view
        Call SetControlArray()
        Call GetPanelSettings()


        With Me.lstTypesList
            .Items.Clear()
            .Refresh()
            Dim strSearchPTY As String
            ' Dir with a pattern starts the search and each argument-free Dir() returns the next
            ' match. An empty string ends the loop, so only .pty file names (no folder) are
            ' listed.
            strSearchPTY = Dir(strTheProjectPath & "\*.pty", FileAttribute.Normal)
            While strSearchPTY <> vbNullString
                .Items.Add(strSearchPTY)
                strSearchPTY = Dir()
                'Give time for other activity
                Application.DoEvents()
            End While
        End With

        ' Colour slots run 1 to 10 and index 0 is unused; ColorText holds the matching labels FB1
        ' to FB10 at the same indexes.
        With cColor
            'Color list
            ColorColor(1) = .Color_1
            ColorColor(2) = .Color_2
            ColorColor(3) = .Color_3
            ColorColor(4) = .Color_4
            ColorColor(5) = .Color_5
            ColorColor(6) = .Color_6
            ColorColor(7) = .Color_7
            ColorColor(8) = .Color_8
            ColorColor(9) = .Color_9
            ColorColor(10) = .Color_10

            ColorText(1) = "FB1"
            ColorText(2) = "FB2"
            ColorText(3) = "FB3"
            ColorText(4) = "FB4"
            ColorText(5) = "FB5"
            ColorText(6) = "FB6"
            ColorText(7) = "FB7"
            ColorText(8) = "FB8"
            ColorText(9) = "FB9"
            ColorText(10) = "FB10"

            Me.picStatusBarColor.BackColor = .tileColorFabric

        End With

        cCursors.LoadCustomCursors()

        SetPanelOptionLabel()
        ShowTileProperties(False, 0)

        TabG_5.Checked = True

        ' A type chosen before the form opened is loaded once, then the selection is cleared so it
        ' is not reloaded.
        If CurrentSelectedType <> "" Then
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
        End If

        ' The timer starts only after loading, so its first tick reads a filled first panel.
        Timer.Enabled = True

        ShowPropertyWindow(False)
        ClearExFrameImage()
    End Sub

    ''' <summary>
    ''' Returns True when the user cancels, telling the caller to abandon its action. False lets it
    ''' proceed, and with no unsaved changes the function ends without a Return, so it yields the
    ''' Boolean default, False.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        Dim intR As MsgBoxResult
        If typeChanged = True Then
            ' "Untitled" is used only in the prompt text and is reset to empty straight after, so
            ' an unnamed type still goes to SaveAs.
            If strPanelTypeName = "" Then strPanelTypeName = "Untitled"
            intR = MsgBox("Do you want to save changes to """ & strPanelTypeName & """ ?", _
            MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation)
            If strPanelTypeName = "Untitled" Then strPanelTypeName = ""

            Select Case intR
                Case MsgBoxResult.Cancel
                    Return True
                Case MsgBoxResult.No
                    ' Answering No drops the changed flag, so the discarded edits are not prompted
                    ' for again.
                    typeChanged = False
                    Return False
                ' Yes saves under the current name, or asks for one through SaveAs when there is
                ' none, then lets the caller continue.
                Case Else
                    If strPanelTypeName = "" Then
                        Call SaveAs()
                    Else
                        Call SaveFiles(False)
                    End If
                    Return False
            End Select
        End If
    End Function

End Class
