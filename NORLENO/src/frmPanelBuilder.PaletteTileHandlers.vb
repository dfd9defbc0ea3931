Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.ControlChars


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Tile"

#Region " Tile Extra MouseClick "

    ''' <summary>
    ''' Every MouseDown handler in this region follows one pattern: a left-button press while
    ''' mReadCatalog.RunCatalog is False starts a new tile through newTile_MouseDown. The first
    ''' argument is the pressed PictureBox's Tag text, converted with mComm.ConvertStrToInt, so each
    ''' palette control needs a Tag; a Nothing Tag would throw on ToString before the call. The
    ''' remaining arguments are fixed enum values that define the tile. Here they are
    ''' Double_Glazed_Corridor, no pattern, frame S, clear glazing, no power, no finish and no
    ''' whiteboard option.
    ''' </summary>
    Private Sub Ex_DoubleGlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleGlazedCorridor15.MouseDown, Ex_DoubleGlazedCorridor12.MouseDown, Ex_DoubleGlazedCorridor21.MouseDown, _
         Ex_DoubleGlazedCorridor24.MouseDown, Ex_DoubleGlazedCorridor30.MouseDown

        ' VB's And evaluates both operands, so RunCatalog is read even for right or middle clicks.
        ' The press is acted on only when both tests hold. While the catalog is running the press
        ' is ignored completely and no tile or drag is started.
        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Double_Glazed_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.S, TLEPAD.GlazingFinishStyles.Clear, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Plain glazed tile: TileTypes.Glazed with frame S and clear glazing.
    ''' Ex_GlazedSymmetric_MouseDown passes the same tile type and differs only in frame W and
    ''' frosted glazing. The two groups of controls are therefore told apart by those two values,
    ''' not by the tile type.
    ''' </summary>
    Private Sub Ex_Glazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed15.MouseDown, Ex_Glazed12.MouseDown, Ex_Glazed21.MouseDown, Ex_Glazed24.MouseDown, Ex_Glazed30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Glazed, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.S, TLEPAD.GlazingFinishStyles.Clear, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Creates a TileTypes.Glazed tile like Ex_Glazed_MouseDown, but with TileFrameStyles.W and
    ''' GlazingFinishStyles.Frost. All five Ex_GlazedSymmetric controls share this handler, so
    ''' changing either value changes what every one of them produces.
    ''' </summary>
    Private Sub Ex_GlazedSymmetric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_GlazedSymmetric15.MouseDown, Ex_GlazedSymmetric24.MouseDown, Ex_GlazedSymmetric30.MouseDown, Ex_GlazedSymmetric21.MouseDown, Ex_GlazedSymmetric12.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Glazed, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.W, TLEPAD.GlazingFinishStyles.Frost, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Corridor counterpart of the plain glazed tile: Glazed_Corridor with frame S and clear
    ''' glazing. Three of its controls (suffixes 15, 24 and 30) also raise
    ''' Ex_TQLUnavailableTile_MouseMove. That handler affects only hovering: a left press here still
    ''' starts a tile when the catalog code is TQL, because this handler never checks
    ''' CatalogCode.
    ''' </summary>
    Private Sub Ex_GlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_GlazedCorridor24.MouseDown, Ex_GlazedCorridor30.MouseDown, Ex_GlazedCorridor15.MouseDown, Ex_GlazedCorridor21.MouseDown, Ex_GlazedCorridor12.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.S, TLEPAD.GlazingFinishStyles.Clear, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Architectural glazed tiles are the first group here to carry a pattern: Architectural_Glazed
    ''' with TilePatterns.Louvered and frame S. The glazing finish is None rather than Clear. Only
    ''' three controls (suffixes 15, 24 and 30) are wired to it, against five in each plain glazed
    ''' group.
    ''' </summary>
    Private Sub Ex_ArchitecturalGlazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchGlazed15.MouseDown, Ex_ArchGlazed24.MouseDown, Ex_ArchGlazed30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then

            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TilePatterns.Louvered, TLEPAD.TileFrameStyles.S, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Same tile type as Ex_ArchitecturalGlazed_MouseDown. This group differs only by
    ''' TilePatterns.DotSolo and TileFrameStyles.W instead of Louvered and S.
    ''' </summary>
    Private Sub Ex_ArchitecturalGlazedSymmetric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchGlazedSymmetric15.MouseDown, Ex_ArchGlazedSymmetric24.MouseDown, Ex_ArchGlazedSymmetric30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TilePatterns.DotSolo, TLEPAD.TileFrameStyles.W, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Corridor architectural glazed tile: Architectural_Glazed_Corridor with
    ''' TilePatterns.SquareSolo and frame N. The non-corridor architectural glazed handlers pass
    ''' frame S or W; this one passes N.
    ''' </summary>
    Private Sub Ex_ArchGlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchGlazedCorridor15.MouseDown, Ex_ArchGlazedCorridor24.MouseDown, Ex_ArchGlazedCorridor30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TilePatterns.SquareSolo, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Double architectural glazed tile with the Louvered pattern and frame S. Apart from the tile
    ''' type, the arguments match Ex_ArchitecturalGlazed_MouseDown.
    ''' </summary>
    Private Sub Ex_DoubleArchGlazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleArchGlazed15.MouseDown, Ex_DoubleArchGlazed24.MouseDown, Ex_DoubleArchGlazed30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TilePatterns.Louvered, TLEPAD.TileFrameStyles.S, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Double architectural glazed tile with TilePatterns.SquareSolo and frame W. The single-glazed
    ''' W-frame handler uses DotSolo with the same frame, so the two W-frame families do not share a
    ''' default pattern.
    ''' </summary>
    Private Sub Ex_DoubleArchGlazedSymmetric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleArchGlazedSymmetric15.MouseDown, Ex_DoubleArchGlazedSymmetric24.MouseDown, Ex_DoubleArchGlazedSymmetric30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TilePatterns.SquareSolo, TLEPAD.TileFrameStyles.W, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Double architectural glazed corridor tile: Louvered pattern with frame N. The pattern is the
    ''' reverse of the single corridor handler, which uses SquareSolo. When changing corridor
    ''' defaults, check both handlers.
    ''' </summary>
    Private Sub Ex_ArchDoubleGlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchDoubleGlazedCorridor15.MouseDown, Ex_ArchDoubleGlazedCorridor24.MouseDown, Ex_ArchDoubleGlazedCorridor30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, TLEPAD.TilePatterns.Louvered, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Baseboards are the only group here whose arguments depend on the control name rather than a
    ''' fixed set. One handler serves six controls, and the character after "Ex_Baseboard" selects
    ''' both the tile type and the finish.
    ''' </summary>
    Private Sub Ex_Baseboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Baseboard4.MouseDown, Ex_Baseboard3.MouseDown, Ex_Baseboard1.MouseDown, Ex_Baseboard6.MouseDown, Ex_Baseboard5.MouseDown, Ex_Baseboard2.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            ' Same Tag-to-integer conversion as the other handlers, held in a local because all
            ' six branches pass it.
            Dim intRow As Integer = mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
            ' Index 12 is the first character after the 12-character prefix "Ex_Baseboard", so
            ' Ex_Baseboard4 yields "4". A name shorter than 13 characters would make Substring
            ' throw, and a name with a two-digit suffix would yield only its first digit.
            Dim intColor As String = CType(sender, PictureBox).Name.Substring(12, 1)  '// the last digit of the element name is the color ID

            ' Digits 1 to 3 give TileTypes.BaseBoard and 4 to 6 give BaseBoard_Corridor; each trio
            ' maps to finishes M, F and W in that order. For example, "5" gives BaseBoard_Corridor
            ' with finish F. Any other character matches no case, so the press starts no tile and
            ' reports nothing. Every branch uses frame N and no pattern, glazing, power or
            ' whiteboard option.
            Select Case intColor
                Case "1"
                    newTile_MouseDown(intRow, e, TLEPAD.TileTypes.BaseBoard, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.M, TLEPAD.WhiteBoardOptions.None)
                Case "2"
                    newTile_MouseDown(intRow, e, TLEPAD.TileTypes.BaseBoard, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.F, TLEPAD.WhiteBoardOptions.None)
                Case "3"
                    newTile_MouseDown(intRow, e, TLEPAD.TileTypes.BaseBoard, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.W, TLEPAD.WhiteBoardOptions.None)
                Case "4"
                    newTile_MouseDown(intRow, e, TLEPAD.TileTypes.BaseBoard_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.M, TLEPAD.WhiteBoardOptions.None)
                Case "5"

                    newTile_MouseDown(intRow, e, TLEPAD.TileTypes.BaseBoard_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.F, TLEPAD.WhiteBoardOptions.None)
                Case "6"

                    newTile_MouseDown(intRow, e, TLEPAD.TileTypes.BaseBoard_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.W, TLEPAD.WhiteBoardOptions.None)
            End Select

        End If


    End Sub

    ''' <summary>
    ''' All three Ex_Wood controls share this handler despite its name. It creates a plain
    ''' TileTypes.Wood tile with frame N and every option None.
    ''' </summary>
    Private Sub Ex_Wood6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Wood15.MouseDown, Ex_Wood6.MouseDown, Ex_Wood9.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Wood, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Corridor counterpart of the wood handler, differing only in TileTypes.Wood_Corridor.
    ''' </summary>
    Private Sub Ex_WoodCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_WoodCorridor15.MouseDown, Ex_WoodCorridor6.MouseDown, Ex_WoodCorridor9.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Wood_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Powered acoustic tile: Acoustic_PowerComm with PowerConfigurations.Power. The acoustic,
    ''' fabric, wood and metal power handlers all pass Power and leave
    ''' InternationalPowerConfigurations at None. The international handler does the reverse.
    ''' </summary>
    Private Sub Ex_Acoustic_Power_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic_Power15.MouseDown, Ex_Acoustic_Power12.MouseDown, Ex_Acoustic_Power36.MouseDown, Ex_Acoustic_Power21.MouseDown, Ex_Acoustic_Power24.MouseDown, _
         Ex_Acoustic_Power30.MouseDown, Ex_Acoustic_Power9.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.Power, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Fabric version of the powered tile. Its arguments match Ex_Acoustic_Power_MouseDown except
    ''' for TileTypes.Fabric_PowerComm.
    ''' </summary>
    Private Sub Ex_Fabric_Power_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric_Power15.MouseDown, Ex_Fabric_Power12.MouseDown, Ex_Fabric_Power9.MouseDown, Ex_Fabric_Power36.MouseDown, Ex_Fabric_Power21.MouseDown, Ex_Fabric_Power24.MouseDown, Ex_Fabric_Power30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Fabric_PowerComm, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.Power, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Wood powered tile with PowerConfigurations.Power. Both of its controls are also handled by
    ''' Ex_TQLUnavailableTile_MouseMove, which changes only the hover cursor and tooltip. A press is
    ''' not blocked here when the catalog code is TQL.
    ''' </summary>
    Private Sub Ex_Wood_Power1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Wood_Power1.MouseDown, Ex_Wood_Power3.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Wood_PowerComm, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.Power, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' International powered tile. It passes PowerConfigurations.None and puts its power setting in
    ''' InternationalPowerConfigurations.PowerCutOut_4_NoComm instead. All five of its controls are
    ''' covered by the TQL hover handler, but, as with the wood power tiles, the press is still
    ''' accepted here.
    ''' </summary>
    Private Sub Ex_Internationai_Power1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Internationai_Power21.MouseDown, Ex_Internationai_Power15.MouseDown, Ex_Internationai_Power24.MouseDown, Ex_Internationai_Power9.MouseDown, _
         Ex_Internationai_Power30.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.International_PowerComm, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_NoComm, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Accessory tile with every option None and frame N. The sender is used only for its Tag, so
    ''' the three controls differ only by the integer their Tag converts to.
    ''' </summary>
    Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Accessory0.MouseDown, Ex_Accessory3.MouseDown, Ex_Accessory2.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Accessory, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Whiteboard with WhiteBoardOptions.NT. Ex_WhiteboardNOTray_MouseDown passes the same
    ''' TileTypes.Whiteboard with NN, so that option is the only difference between the two groups.
    ''' </summary>
    Private Sub Ex_Whiteboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Whiteboard15.MouseDown, Ex_Whiteboard12.MouseDown, Ex_Whiteboard21.MouseDown, Ex_Whiteboard24.MouseDown, Ex_Whiteboard30.MouseDown, Ex_Whiteboard36.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Whiteboard, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.NT)
        End If

    End Sub

    ''' <summary>
    ''' Whiteboard passing WhiteBoardOptions.NN; otherwise identical to Ex_Whiteboard_MouseDown,
    ''' with frame N and everything else None.
    ''' </summary>
    Private Sub Ex_WhiteboardNOTray_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_WhiteboardNO24.MouseDown, Ex_WhiteboardNO15.MouseDown, Ex_WhiteboardNO21.MouseDown, Ex_WhiteboardNO30.MouseDown, Ex_WhiteboardNO36.MouseDown, Ex_WhiteboardNO12.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Whiteboard, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.NN)
        End If

    End Sub

    ''' <summary>
    ''' Architectural non-glazed tile, defaulting to TilePatterns.LargeDot with frame N. The
    ''' architectural corridor and floor-flush handlers below use the same pattern and frame and
    ''' differ only in tile type.
    ''' </summary>
    Private Sub Ex_Architectural_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural1.MouseDown, Ex_Architectural0.MouseDown, Ex_Architectural3.MouseDown, Ex_Architectural2.MouseDown, Ex_Architectural5.MouseDown, Ex_Architectural6.MouseDown, Ex_Architectural8.MouseDown, Ex_Architectural10.MouseDown, Ex_Architectural11.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Architectural, TLEPAD.TilePatterns.LargeDot, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Architectural_Corridor, with the same LargeDot pattern and frame N as the plain
    ''' architectural handler.
    ''' </summary>
    Private Sub Ex_Architectural_corridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural_corridor15.MouseDown, Ex_Architectural_corridor6.MouseDown, Ex_Architectural_corridor9.MouseDown, Ex_Architectural_corridor12.MouseDown, Ex_Architectural_corridor21.MouseDown, Ex_Architectural_corridor30.MouseDown, _
         Ex_Architectural_corridor36.MouseDown, Ex_Architectural_corridor45.MouseDown, Ex_Architectural_corridor24.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Architectural_Corridor, TLEPAD.TilePatterns.LargeDot, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Architectural_FloorFlush with LargeDot. Its controls carry suffixes 20, 29, 35 and 41, a
    ''' different set from the wall-tile groups. Only the Tag reaches newTile_MouseDown, so the
    ''' numeric suffix in a control's name has no effect here; only the baseboard handler reads the
    ''' name.
    ''' </summary>
    Private Sub Ex_Architectural_Floor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural_Floor41.MouseDown, Ex_Architectural_Floor35.MouseDown, Ex_Architectural_Floor20.MouseDown, Ex_Architectural_Floor29.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Architectural_FloorFlush, TLEPAD.TilePatterns.LargeDot, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Plain metal tile with frame N and every option None. The metal corridor, floor-flush and
    ''' powered handlers that follow change only the tile type, plus PowerConfigurations.Power for
    ''' the powered one.
    ''' </summary>
    Private Sub ex_Metal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal1.MouseDown, ex_Metal0.MouseDown, ex_Metal3.MouseDown, ex_Metal2.MouseDown, ex_Metal5.MouseDown, ex_Metal6.MouseDown, ex_Metal8.MouseDown, ex_Metal10.MouseDown, ex_Metal12.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Metal, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Metal_Corridor, raised by the ex_Metal_CW controls, with the same remaining arguments as
    ''' ex_Metal_MouseDown.
    ''' </summary>
    Private Sub ex_MetalCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal_CW1.MouseDown, ex_Metal_CW0.MouseDown, ex_Metal_CW3.MouseDown, ex_Metal_CW2.MouseDown, ex_Metal_CW5.MouseDown, ex_Metal_CW6.MouseDown, ex_Metal_CW8.MouseDown, ex_Metal_CW10.MouseDown, _
         ex_Metal_CW12.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Metal_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Metal_FloorFlush, raised by the ex_Metal_FS controls. The ex_Metal_FSC controls go to
    ''' ex_Metal_FSc4_MouseDown instead, so the Handles clauses alone decide which controls get the
    ''' corridor type.
    ''' </summary>
    Private Sub ex_Metal_FS4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal_FS4.MouseDown, ex_Metal_FS7.MouseDown, ex_Metal_FS9.MouseDown, ex_Metal_FS11.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Metal_FloorFlush, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Metal_PowerComm with PowerConfigurations.Power and frame N. This matches the other
    ''' power-comm handlers apart from the tile type.
    ''' </summary>
    Private Sub ex_Metal_Power1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal_Power1.MouseDown, ex_Metal_Power3.MouseDown, ex_Metal_Power2.MouseDown, ex_Metal_Power5.MouseDown, ex_Metal_Power6.MouseDown, ex_Metal_Power8.MouseDown, _
         ex_Metal_Power10.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Metal_PowerComm, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.Power, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Metal_FloorFlush_Corridor for the ex_Metal_FSC controls. The Handles clause writes FSC while
    ''' the method name uses FSc; VB identifiers are case-insensitive, so both refer to the same
    ''' style of name.
    ''' </summary>
    Private Sub ex_Metal_FSc4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal_FSC4.MouseDown, ex_Metal_FSC7.MouseDown, ex_Metal_FSC9.MouseDown, ex_Metal_FSC11.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Metal_FloorFlush_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Architectural_FloorFlush_Corridor with LargeDot, the corridor counterpart of
    ''' Ex_Architectural_Floor_MouseDown. Its controls use the same four suffixes.
    ''' </summary>
    Private Sub Ex_ArchitecturalFloorCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Arch_Floor_Corridor41.MouseDown, Ex_Arch_Floor_Corridor35.MouseDown, Ex_Arch_Floor_Corridor20.MouseDown, Ex_Arch_Floor_Corridor29.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Architectural_FloorFlush_Corridor, TLEPAD.TilePatterns.LargeDot, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Plain fabric tile with frame N and every option None. The three fabric handlers after it
    ''' change only the tile type.
    ''' </summary>
    Private Sub Ex_Fabric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric1.MouseDown, Ex_Fabric0.MouseDown, Ex_Fabric3.MouseDown, Ex_Fabric2.MouseDown, Ex_Fabric5.MouseDown, Ex_Fabric6.MouseDown, Ex_Fabric8.MouseDown, Ex_Fabric10.MouseDown, Ex_Fabric12.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Fabric, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Fabric_Corridor for the Ex_Fabric_CorridorWidth controls.
    ''' </summary>
    Private Sub Ex_Fabric_CorridorWidth_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric_CorridorWidth1.MouseDown, Ex_Fabric_CorridorWidth0.MouseDown, Ex_Fabric_CorridorWidth3.MouseDown, Ex_Fabric_CorridorWidth2.MouseDown, Ex_Fabric_CorridorWidth5.MouseDown, Ex_Fabric_CorridorWidth6.MouseDown, Ex_Fabric_CorridorWidth8.MouseDown, Ex_Fabric_CorridorWidth10.MouseDown, _
         Ex_Fabric_CorridorWidth12.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Fabric_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Fabric_FloorFlush for the four Ex_Fabric_FloorFlush controls.
    ''' </summary>
    Private Sub Ex_Fabric_FloorFlush20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric_FloorFlush41.MouseDown, Ex_Fabric_FloorFlush35.MouseDown, Ex_Fabric_FloorFlush20.MouseDown, Ex_Fabric_FloorFlush29.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Fabric_FloorFlush, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Fabric_FloorFlush_Corridor for the Ex_Fabric_FloorFlushCW controls. Apart from the tile
    ''' type, its arguments match the other fabric handlers.
    ''' </summary>
    Private Sub Ex_Fabric_FloorFlushCW_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric_FloorFlushCW41.MouseDown, Ex_Fabric_FloorFlushCW35.MouseDown, Ex_Fabric_FloorFlushCW29.MouseDown, Ex_Fabric_FloorFlushCW20.MouseDown

        If e.Button = System.Windows.Forms.MouseButtons.Left And mReadCatalog.RunCatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TLEPAD.TileTypes.Fabric_FloorFlush_Corridor, TLEPAD.TilePatterns.None, TLEPAD.TileFrameStyles.N, TLEPAD.GlazingFinishStyles.None, TLEPAD.PowerConfigurations.None, TLEPAD.InternationalPowerConfigurations.None, TLEPAD.TileFinishStyles.None, TLEPAD.WhiteBoardOptions.None)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Shared MouseLeave for the whole palette. It also covers controls such as Ex_Baseboard3 and
    ''' Ex_Wood_Power1, whose MouseMove goes only to the TQL handler. It resets only the form's
    ''' Cursor. A cursor that Ex_TQLUnavailableTile_MouseMove assigned directly to a control stays
    ''' on that control, because a control's own Cursor takes precedence over its parent's.
    ''' </summary>
    Private Sub Ex_Elements_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_ArchGlazed24.MouseLeave, Ex_ArchGlazed15.MouseLeave, Ex_ArchGlazed30.MouseLeave, _
         Ex_ArchGlazedSymmetric30.MouseLeave, Ex_ArchGlazedSymmetric24.MouseLeave, Ex_ArchGlazedSymmetric15.MouseLeave, _
         Ex_ArchGlazedCorridor15.MouseLeave, Ex_ArchGlazedCorridor30.MouseLeave, Ex_ArchGlazedCorridor24.MouseLeave, _
         Ex_DoubleArchGlazed24.MouseLeave, Ex_DoubleArchGlazed15.MouseLeave, Ex_DoubleArchGlazed30.MouseLeave, _
         Ex_DoubleArchGlazedSymmetric15.MouseLeave, Ex_DoubleArchGlazedSymmetric24.MouseLeave, Ex_DoubleArchGlazedSymmetric30.MouseLeave, _
         Ex_ArchDoubleGlazedCorridor24.MouseLeave, Ex_ArchDoubleGlazedCorridor15.MouseLeave, Ex_ArchDoubleGlazedCorridor30.MouseLeave, _
         Ex_Architectural2.MouseLeave, Ex_Architectural1.MouseLeave, Ex_Architectural5.MouseLeave, Ex_Architectural11.MouseLeave, Ex_Architectural10.MouseLeave, _
         Ex_Architectural8.MouseLeave, Ex_Architectural6.MouseLeave, Ex_Architectural3.MouseLeave, Ex_Architectural0.MouseLeave, _
         Ex_Architectural_corridor12.MouseLeave, Ex_Architectural_corridor9.MouseLeave, Ex_Architectural_corridor21.MouseLeave, Ex_Architectural_corridor45.MouseLeave, _
         Ex_Architectural_corridor36.MouseLeave, Ex_Architectural_corridor24.MouseLeave, Ex_Architectural_corridor15.MouseLeave, Ex_Architectural_corridor6.MouseLeave, _
         Ex_Architectural_corridor30.MouseLeave, _
         Ex_Glazed21.MouseLeave, Ex_Glazed12.MouseLeave, Ex_Glazed15.MouseLeave, Ex_Glazed24.MouseLeave, Ex_Glazed30.MouseLeave, _
         Ex_GlazedSymmetric21.MouseLeave, Ex_GlazedSymmetric12.MouseLeave, Ex_GlazedSymmetric15.MouseLeave, Ex_GlazedSymmetric30.MouseLeave, Ex_GlazedSymmetric24.MouseLeave, _
         Ex_GlazedCorridor21.MouseLeave, Ex_GlazedCorridor12.MouseLeave, Ex_GlazedCorridor15.MouseLeave, Ex_GlazedCorridor30.MouseLeave, Ex_GlazedCorridor24.MouseLeave, _
         Ex_DoubleGlazed21.MouseLeave, Ex_DoubleGlazed12.MouseLeave, Ex_DoubleGlazed15.MouseLeave, Ex_DoubleGlazed24.MouseLeave, Ex_DoubleGlazed30.MouseLeave, _
         Ex_DoubleGlazedSym21.MouseLeave, Ex_DoubleGlazedSym15.MouseLeave, Ex_DoubleGlazedSym12.MouseLeave, Ex_DoubleGlazedSym24.MouseLeave, Ex_DoubleGlazedSym30.MouseLeave, _
         Ex_DoubleGlazedCorridor21.MouseLeave, Ex_DoubleGlazedCorridor12.MouseLeave, Ex_DoubleGlazedCorridor30.MouseLeave, Ex_DoubleGlazedCorridor24.MouseLeave, Ex_DoubleGlazedCorridor15.MouseLeave, _
         Ex_Baseboard4.MouseLeave, Ex_Baseboard5.MouseLeave, Ex_Baseboard6.MouseLeave, Ex_Baseboard1.MouseLeave, Ex_Baseboard2.MouseLeave, Ex_Baseboard3.MouseLeave, _
         Ex_Acoustic_Power12.MouseLeave, Ex_Acoustic_Power36.MouseLeave, Ex_Acoustic_Power9.MouseLeave, Ex_Acoustic_Power21.MouseLeave, Ex_Acoustic_Power24.MouseLeave, _
         Ex_Acoustic_Power30.MouseLeave, Ex_Acoustic_Power15.MouseLeave, _
         Ex_Fabric_Power36.MouseLeave, Ex_Fabric_Power12.MouseLeave, Ex_Fabric_Power9.MouseLeave, Ex_Fabric_Power21.MouseLeave, Ex_Fabric_Power24.MouseLeave, _
         Ex_Fabric_Power30.MouseLeave, Ex_Fabric_Power15.MouseLeave, _
         Ex_Wood_Power3.MouseLeave, Ex_Wood_Power1.MouseLeave, _
         Ex_Internationai_Power9.MouseLeave, Ex_Internationai_Power21.MouseLeave, Ex_Internationai_Power24.MouseLeave, Ex_Internationai_Power30.MouseLeave, Ex_Internationai_Power15.MouseLeave, _
         ex_Metal_Power2.MouseLeave, ex_Metal_Power10.MouseLeave, ex_Metal_Power1.MouseLeave, ex_Metal_Power5.MouseLeave, ex_Metal_Power6.MouseLeave, _
         ex_Metal_Power8.MouseLeave, ex_Metal_Power3.MouseLeave, _
         ex_Metal_FS7.MouseLeave, ex_Metal_FS4.MouseLeave, ex_Metal_FS9.MouseLeave, ex_Metal_FS11.MouseLeave, _
         ex_Metal_FSC7.MouseLeave, ex_Metal_FSC4.MouseLeave, ex_Metal_FSC9.MouseLeave, ex_Metal_FSC11.MouseLeave, _
         ex_Metal5.MouseLeave, ex_Metal2.MouseLeave, ex_Metal1.MouseLeave, ex_Metal12.MouseLeave, ex_Metal10.MouseLeave, _
         ex_Metal8.MouseLeave, ex_Metal6.MouseLeave, ex_Metal3.MouseLeave, ex_Metal0.MouseLeave, _
         ex_Metal_CW2.MouseLeave, ex_Metal_CW1.MouseLeave, ex_Metal_CW5.MouseLeave, ex_Metal_CW12.MouseLeave, ex_Metal_CW10.MouseLeave, _
         ex_Metal_CW8.MouseLeave, ex_Metal_CW6.MouseLeave, ex_Metal_CW3.MouseLeave, ex_Metal_CW0.MouseLeave, _
         Ex_Fabric_FloorFlush29.MouseLeave, Ex_Fabric_FloorFlush20.MouseLeave, Ex_Fabric_FloorFlush35.MouseLeave, Ex_Fabric_FloorFlush41.MouseLeave, _
         Ex_Fabric_FloorFlushCW29.MouseLeave, Ex_Fabric_FloorFlushCW20.MouseLeave, Ex_Fabric_FloorFlushCW35.MouseLeave, Ex_Fabric_FloorFlushCW41.MouseLeave, _
         Ex_Acoustic_FloorFlush29.MouseLeave, Ex_Acoustic_FloorFlush41.MouseLeave, Ex_Acoustic_FloorFlush20.MouseLeave, Ex_Acoustic_FloorFlush35.MouseLeave, _
         Ex_Acoustic_FloorFlushCW29.MouseLeave, Ex_Acoustic_FloorFlushCW20.MouseLeave, Ex_Acoustic_FloorFlushCW35.MouseLeave, Ex_Acoustic_FloorFlushCW41.MouseLeave, _
         Ex_Whiteboard21.MouseLeave, Ex_Whiteboard12.MouseLeave, Ex_Whiteboard30.MouseLeave, Ex_Whiteboard15.MouseLeave, Ex_Whiteboard36.MouseLeave, Ex_Whiteboard24.MouseLeave, _
         Ex_WhiteboardNO21.MouseLeave, Ex_WhiteboardNO12.MouseLeave, Ex_WhiteboardNO24.MouseLeave, Ex_WhiteboardNO15.MouseLeave, Ex_WhiteboardNO30.MouseLeave, Ex_WhiteboardNO36.MouseLeave, _
         Ex_Fabric2.MouseLeave, Ex_Fabric1.MouseLeave, Ex_Fabric5.MouseLeave, Ex_Fabric12.MouseLeave, Ex_Fabric10.MouseLeave, _
         Ex_Fabric8.MouseLeave, Ex_Fabric6.MouseLeave, Ex_Fabric3.MouseLeave, Ex_Fabric0.MouseLeave, _
         Ex_Fabric_CorridorWidth2.MouseLeave, Ex_Fabric_CorridorWidth1.MouseLeave, Ex_Fabric_CorridorWidth5.MouseLeave, Ex_Fabric_CorridorWidth12.MouseLeave, Ex_Fabric_CorridorWidth10.MouseLeave, _
         Ex_Fabric_CorridorWidth8.MouseLeave, Ex_Fabric_CorridorWidth6.MouseLeave, Ex_Fabric_CorridorWidth3.MouseLeave, Ex_Fabric_CorridorWidth0.MouseLeave, _
         Ex_Acoustic4.MouseLeave, Ex_Acoustic2.MouseLeave, Ex_Acoustic1.MouseLeave, Ex_Acoustic12.MouseLeave, Ex_Acoustic10.MouseLeave, _
         Ex_Acoustic8.MouseLeave, Ex_Acoustic6.MouseLeave, Ex_Acoustic3.MouseLeave, Ex_Acoustic0.MouseLeave, _
         Ex_Acoustic_Corridor2.MouseLeave, Ex_Acoustic_Corridor1.MouseLeave, Ex_Acoustic_Corridor5.MouseLeave, Ex_Acoustic_Corridor12.MouseLeave, Ex_Acoustic_Corridor10.MouseLeave, _
         Ex_Acoustic_Corridor8.MouseLeave, Ex_Acoustic_Corridor6.MouseLeave, Ex_Acoustic_Corridor3.MouseLeave, Ex_Acoustic_Corridor0.MouseLeave, _
         Ex_Wood9.MouseLeave, Ex_Wood15.MouseLeave, Ex_Wood6.MouseLeave, _
         Ex_WoodCorridor9.MouseLeave, Ex_WoodCorridor15.MouseLeave, Ex_WoodCorridor6.MouseLeave, _
         Ex_Accessory2.MouseLeave, Ex_Accessory0.MouseLeave, Ex_Accessory3.MouseLeave, _
         Ex_Architectural_Floor29.MouseLeave, Ex_Architectural_Floor20.MouseLeave, Ex_Architectural_Floor35.MouseLeave, Ex_Architectural_Floor41.MouseLeave, _
         Ex_Arch_Floor_Corridor29.MouseLeave, Ex_Arch_Floor_Corridor20.MouseLeave, Ex_Arch_Floor_Corridor35.MouseLeave, Ex_Arch_Floor_Corridor41.MouseLeave

        ' Restoring the form cursor undoes the hover cursor set in Ex_elements_MouseMove, since
        ' palette controls without their own Cursor show the form's. Dragging is left unchanged,
        ' so leaving a control does not end a drag.
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Hover and drag tracking for the palette. Ex_GlazedCorridor15, 24 and 30 and
    ''' Ex_DoubleGlazedCorridor15, 24 and 30 also appear in Ex_TQLUnavailableTile_MouseMove's list,
    ''' so they raise both handlers on every move. Ex_Baseboard3 and 6, the wood power controls and
    ''' the international power controls are listed only there.
    ''' </summary>
    Private Sub Ex_elements_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchGlazed24.MouseMove, Ex_ArchGlazed15.MouseMove, Ex_ArchGlazed30.MouseMove, _
         Ex_ArchGlazedSymmetric30.MouseMove, Ex_ArchGlazedSymmetric24.MouseMove, Ex_ArchGlazedSymmetric15.MouseMove, _
         Ex_ArchGlazedCorridor15.MouseMove, Ex_ArchGlazedCorridor30.MouseMove, Ex_ArchGlazedCorridor24.MouseMove, _
         Ex_DoubleArchGlazed24.MouseMove, Ex_DoubleArchGlazed15.MouseMove, Ex_DoubleArchGlazed30.MouseMove, _
         Ex_DoubleArchGlazedSymmetric15.MouseMove, Ex_DoubleArchGlazedSymmetric24.MouseMove, Ex_DoubleArchGlazedSymmetric30.MouseMove, _
         Ex_ArchDoubleGlazedCorridor24.MouseMove, Ex_ArchDoubleGlazedCorridor15.MouseMove, Ex_ArchDoubleGlazedCorridor30.MouseMove, _
         Ex_Architectural2.MouseMove, Ex_Architectural1.MouseMove, Ex_Architectural5.MouseMove, Ex_Architectural11.MouseMove, Ex_Architectural10.MouseMove, _
         Ex_Architectural8.MouseMove, Ex_Architectural6.MouseMove, Ex_Architectural3.MouseMove, Ex_Architectural0.MouseMove, _
         Ex_Architectural_corridor12.MouseMove, Ex_Architectural_corridor9.MouseMove, Ex_Architectural_corridor21.MouseMove, Ex_Architectural_corridor45.MouseMove, _
         Ex_Architectural_corridor36.MouseMove, Ex_Architectural_corridor24.MouseMove, Ex_Architectural_corridor15.MouseMove, Ex_Architectural_corridor6.MouseMove, _
         Ex_Architectural_corridor30.MouseMove, _
         Ex_Glazed21.MouseMove, Ex_Glazed12.MouseMove, Ex_Glazed15.MouseMove, Ex_Glazed24.MouseMove, Ex_Glazed30.MouseMove, _
         Ex_GlazedSymmetric21.MouseMove, Ex_GlazedSymmetric12.MouseMove, Ex_GlazedSymmetric15.MouseMove, Ex_GlazedSymmetric30.MouseMove, Ex_GlazedSymmetric24.MouseMove, _
         Ex_GlazedCorridor21.MouseMove, Ex_GlazedCorridor12.MouseMove, Ex_GlazedCorridor15.MouseMove, Ex_GlazedCorridor30.MouseMove, Ex_GlazedCorridor24.MouseMove, _
         Ex_DoubleGlazed21.MouseMove, Ex_DoubleGlazed12.MouseMove, Ex_DoubleGlazed15.MouseMove, Ex_DoubleGlazed24.MouseMove, Ex_DoubleGlazed30.MouseMove, _
         Ex_DoubleGlazedSym21.MouseMove, Ex_DoubleGlazedSym15.MouseMove, Ex_DoubleGlazedSym12.MouseMove, Ex_DoubleGlazedSym24.MouseMove, Ex_DoubleGlazedSym30.MouseMove, _
         Ex_DoubleGlazedCorridor21.MouseMove, Ex_DoubleGlazedCorridor12.MouseMove, Ex_DoubleGlazedCorridor30.MouseMove, Ex_DoubleGlazedCorridor24.MouseMove, Ex_DoubleGlazedCorridor15.MouseMove, _
         Ex_Baseboard4.MouseMove, Ex_Baseboard5.MouseMove, Ex_Baseboard1.MouseMove, Ex_Baseboard2.MouseMove, _
         Ex_Acoustic_Power12.MouseMove, Ex_Acoustic_Power36.MouseMove, Ex_Acoustic_Power9.MouseMove, Ex_Acoustic_Power21.MouseMove, Ex_Acoustic_Power24.MouseMove, _
         Ex_Acoustic_Power30.MouseMove, Ex_Acoustic_Power15.MouseMove, _
         Ex_Fabric_Power36.MouseMove, Ex_Fabric_Power12.MouseMove, Ex_Fabric_Power9.MouseMove, Ex_Fabric_Power21.MouseMove, Ex_Fabric_Power24.MouseMove, _
         Ex_Fabric_Power30.MouseMove, Ex_Fabric_Power15.MouseMove, _
         ex_Metal_Power2.MouseMove, ex_Metal_Power10.MouseMove, ex_Metal_Power1.MouseMove, ex_Metal_Power5.MouseMove, ex_Metal_Power6.MouseMove, _
         ex_Metal_Power8.MouseMove, ex_Metal_Power3.MouseMove, _
         ex_Metal_FS7.MouseMove, ex_Metal_FS4.MouseMove, ex_Metal_FS9.MouseMove, ex_Metal_FS11.MouseMove, _
         ex_Metal_FSC7.MouseMove, ex_Metal_FSC4.MouseMove, ex_Metal_FSC9.MouseMove, ex_Metal_FSC11.MouseMove, _
         ex_Metal5.MouseMove, ex_Metal2.MouseMove, ex_Metal1.MouseMove, ex_Metal12.MouseMove, ex_Metal10.MouseMove, _
         ex_Metal8.MouseMove, ex_Metal6.MouseMove, ex_Metal3.MouseMove, ex_Metal0.MouseMove, _
         ex_Metal_CW2.MouseMove, ex_Metal_CW1.MouseMove, ex_Metal_CW5.MouseMove, ex_Metal_CW12.MouseMove, ex_Metal_CW10.MouseMove, _
         ex_Metal_CW8.MouseMove, ex_Metal_CW6.MouseMove, ex_Metal_CW3.MouseMove, ex_Metal_CW0.MouseMove, _
         Ex_Fabric_FloorFlush29.MouseMove, Ex_Fabric_FloorFlush20.MouseMove, Ex_Fabric_FloorFlush35.MouseMove, Ex_Fabric_FloorFlush41.MouseMove, _
         Ex_Fabric_FloorFlushCW29.MouseMove, Ex_Fabric_FloorFlushCW20.MouseMove, Ex_Fabric_FloorFlushCW35.MouseMove, Ex_Fabric_FloorFlushCW41.MouseMove, _
         Ex_Acoustic_FloorFlush29.MouseMove, Ex_Acoustic_FloorFlush41.MouseMove, Ex_Acoustic_FloorFlush20.MouseMove, Ex_Acoustic_FloorFlush35.MouseMove, _
         Ex_Acoustic_FloorFlushCW29.MouseMove, Ex_Acoustic_FloorFlushCW20.MouseMove, Ex_Acoustic_FloorFlushCW35.MouseMove, Ex_Acoustic_FloorFlushCW41.MouseMove, _
         Ex_Whiteboard21.MouseMove, Ex_Whiteboard12.MouseMove, Ex_Whiteboard30.MouseMove, Ex_Whiteboard15.MouseMove, Ex_Whiteboard36.MouseMove, Ex_Whiteboard24.MouseMove, _
         Ex_WhiteboardNO21.MouseMove, Ex_WhiteboardNO12.MouseMove, Ex_WhiteboardNO24.MouseMove, Ex_WhiteboardNO15.MouseMove, Ex_WhiteboardNO30.MouseMove, Ex_WhiteboardNO36.MouseMove, _
         Ex_Fabric2.MouseMove, Ex_Fabric1.MouseMove, Ex_Fabric5.MouseMove, Ex_Fabric12.MouseMove, Ex_Fabric10.MouseMove, _
         Ex_Fabric8.MouseMove, Ex_Fabric6.MouseMove, Ex_Fabric3.MouseMove, Ex_Fabric0.MouseMove, _
         Ex_Fabric_CorridorWidth2.MouseMove, Ex_Fabric_CorridorWidth1.MouseMove, Ex_Fabric_CorridorWidth5.MouseMove, Ex_Fabric_CorridorWidth12.MouseMove, Ex_Fabric_CorridorWidth10.MouseMove, _
         Ex_Fabric_CorridorWidth8.MouseMove, Ex_Fabric_CorridorWidth6.MouseMove, Ex_Fabric_CorridorWidth3.MouseMove, Ex_Fabric_CorridorWidth0.MouseMove, _
         Ex_Acoustic4.MouseMove, Ex_Acoustic2.MouseMove, Ex_Acoustic1.MouseMove, Ex_Acoustic12.MouseMove, Ex_Acoustic10.MouseMove, _
         Ex_Acoustic8.MouseMove, Ex_Acoustic6.MouseMove, Ex_Acoustic3.MouseMove, Ex_Acoustic0.MouseMove, _
         Ex_Acoustic_Corridor2.MouseMove, Ex_Acoustic_Corridor1.MouseMove, Ex_Acoustic_Corridor5.MouseMove, Ex_Acoustic_Corridor12.MouseMove, Ex_Acoustic_Corridor10.MouseMove, _
         Ex_Acoustic_Corridor8.MouseMove, Ex_Acoustic_Corridor6.MouseMove, Ex_Acoustic_Corridor3.MouseMove, Ex_Acoustic_Corridor0.MouseMove, _
         Ex_Wood9.MouseMove, Ex_Wood15.MouseMove, Ex_Wood6.MouseMove, _
         Ex_WoodCorridor9.MouseMove, Ex_WoodCorridor15.MouseMove, Ex_WoodCorridor6.MouseMove, _
         Ex_Accessory2.MouseMove, Ex_Accessory0.MouseMove, Ex_Accessory3.MouseMove, _
         Ex_Architectural_Floor29.MouseMove, Ex_Architectural_Floor20.MouseMove, Ex_Architectural_Floor35.MouseMove, Ex_Architectural_Floor41.MouseMove, _
         Ex_Arch_Floor_Corridor29.MouseMove, Ex_Arch_Floor_Corridor20.MouseMove, Ex_Arch_Floor_Corridor35.MouseMove, Ex_Arch_Floor_Corridor41.MouseMove

        ' While a drag is active, every move is passed to TileMouseMove with the current tile
        ' index from mTileInfo. WinForms captures the mouse to the control that received the
        ' press. These moves therefore keep arriving from that palette control after the pointer
        ' has left it, which lets the drag follow the pointer across the form.
        If Dragging Then

            TileMouseMove(mTileInfo.IntcurrentTile)

        Else

            ' Without a drag, the cursor shows whether a press would start a tile. The default
            ' cursor appears while the catalog is running, matching the MouseDown handlers that
            ' ignore presses then. Otherwise the custom cursor at index 1 is shown.
            If mReadCatalog.RunCatalog = True Then

                Me.Cursor = Cursors.Default

            Else

                ' The cursor is assigned to the form, not to the sender. Every palette control
                ' without its own Cursor shows it until Ex_Elements_MouseLeave resets the form
                ' cursor.
                Me.Cursor = mDeclare.cCursors.customCursors(1)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Ends a palette drag on button release. Because of mouse capture, the release is reported by
    ''' the control that got the press, even when the button is let go over a panel elsewhere on the
    ''' form.
    ''' </summary>
    Private Sub Ex_Elements_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchGlazed24.MouseUp, Ex_ArchGlazed15.MouseUp, Ex_ArchGlazed30.MouseUp, _
         Ex_ArchGlazedSymmetric30.MouseUp, Ex_ArchGlazedSymmetric24.MouseUp, Ex_ArchGlazedSymmetric15.MouseUp, _
         Ex_ArchGlazedCorridor15.MouseUp, Ex_ArchGlazedCorridor30.MouseUp, Ex_ArchGlazedCorridor24.MouseUp, _
         Ex_DoubleArchGlazed24.MouseUp, Ex_DoubleArchGlazed15.MouseUp, Ex_DoubleArchGlazed30.MouseUp, _
         Ex_DoubleArchGlazedSymmetric15.MouseUp, Ex_DoubleArchGlazedSymmetric24.MouseUp, Ex_DoubleArchGlazedSymmetric30.MouseUp, _
         Ex_ArchDoubleGlazedCorridor24.MouseUp, Ex_ArchDoubleGlazedCorridor15.MouseUp, Ex_ArchDoubleGlazedCorridor30.MouseUp, _
         Ex_Architectural2.MouseUp, Ex_Architectural1.MouseUp, Ex_Architectural5.MouseUp, Ex_Architectural11.MouseUp, Ex_Architectural10.MouseUp, _
         Ex_Architectural8.MouseUp, Ex_Architectural6.MouseUp, Ex_Architectural3.MouseUp, Ex_Architectural0.MouseUp, _
         Ex_Architectural_corridor12.MouseUp, Ex_Architectural_corridor9.MouseUp, Ex_Architectural_corridor21.MouseUp, Ex_Architectural_corridor45.MouseUp, _
         Ex_Architectural_corridor36.MouseUp, Ex_Architectural_corridor24.MouseUp, Ex_Architectural_corridor15.MouseUp, Ex_Architectural_corridor6.MouseUp, _
         Ex_Architectural_corridor30.MouseUp, _
         Ex_Glazed21.MouseUp, Ex_Glazed12.MouseUp, Ex_Glazed15.MouseUp, Ex_Glazed24.MouseUp, Ex_Glazed30.MouseUp, _
         Ex_GlazedSymmetric21.MouseUp, Ex_GlazedSymmetric12.MouseUp, Ex_GlazedSymmetric15.MouseUp, Ex_GlazedSymmetric30.MouseUp, Ex_GlazedSymmetric24.MouseUp, _
         Ex_GlazedCorridor21.MouseUp, Ex_GlazedCorridor12.MouseUp, Ex_GlazedCorridor15.MouseUp, Ex_GlazedCorridor30.MouseUp, Ex_GlazedCorridor24.MouseUp, _
         Ex_DoubleGlazed21.MouseUp, Ex_DoubleGlazed12.MouseUp, Ex_DoubleGlazed15.MouseUp, Ex_DoubleGlazed24.MouseUp, Ex_DoubleGlazed30.MouseUp, _
         Ex_DoubleGlazedSym21.MouseUp, Ex_DoubleGlazedSym15.MouseUp, Ex_DoubleGlazedSym12.MouseUp, Ex_DoubleGlazedSym24.MouseUp, Ex_DoubleGlazedSym30.MouseUp, _
         Ex_DoubleGlazedCorridor21.MouseUp, Ex_DoubleGlazedCorridor12.MouseUp, Ex_DoubleGlazedCorridor30.MouseUp, Ex_DoubleGlazedCorridor24.MouseUp, Ex_DoubleGlazedCorridor15.MouseUp, _
         Ex_Baseboard4.MouseUp, Ex_Baseboard5.MouseUp, Ex_Baseboard6.MouseUp, Ex_Baseboard1.MouseUp, Ex_Baseboard2.MouseUp, Ex_Baseboard3.MouseUp, _
         Ex_Acoustic_Power12.MouseUp, Ex_Acoustic_Power36.MouseUp, Ex_Acoustic_Power9.MouseUp, Ex_Acoustic_Power21.MouseUp, Ex_Acoustic_Power24.MouseUp, _
         Ex_Acoustic_Power30.MouseUp, Ex_Acoustic_Power15.MouseUp, _
         Ex_Fabric_Power36.MouseUp, Ex_Fabric_Power12.MouseUp, Ex_Fabric_Power9.MouseUp, Ex_Fabric_Power21.MouseUp, Ex_Fabric_Power24.MouseUp, _
         Ex_Fabric_Power30.MouseUp, Ex_Fabric_Power15.MouseUp, _
         Ex_Wood_Power3.MouseUp, Ex_Wood_Power1.MouseUp, _
         Ex_Internationai_Power9.MouseUp, Ex_Internationai_Power21.MouseUp, Ex_Internationai_Power24.MouseUp, Ex_Internationai_Power30.MouseUp, Ex_Internationai_Power15.MouseUp, _
         ex_Metal_Power2.MouseUp, ex_Metal_Power10.MouseUp, ex_Metal_Power1.MouseUp, ex_Metal_Power5.MouseUp, ex_Metal_Power6.MouseUp, _
         ex_Metal_Power8.MouseUp, ex_Metal_Power3.MouseUp, _
         ex_Metal_FS7.MouseUp, ex_Metal_FS4.MouseUp, ex_Metal_FS9.MouseUp, ex_Metal_FS11.MouseUp, _
         ex_Metal_FSC7.MouseUp, ex_Metal_FSC4.MouseUp, ex_Metal_FSC9.MouseUp, ex_Metal_FSC11.MouseUp, _
         ex_Metal5.MouseUp, ex_Metal2.MouseUp, ex_Metal1.MouseUp, ex_Metal12.MouseUp, ex_Metal10.MouseUp, _
         ex_Metal8.MouseUp, ex_Metal6.MouseUp, ex_Metal3.MouseUp, ex_Metal0.MouseUp, _
         ex_Metal_CW2.MouseUp, ex_Metal_CW1.MouseUp, ex_Metal_CW5.MouseUp, ex_Metal_CW12.MouseUp, ex_Metal_CW10.MouseUp, _
         ex_Metal_CW8.MouseUp, ex_Metal_CW6.MouseUp, ex_Metal_CW3.MouseUp, ex_Metal_CW0.MouseUp, _
         Ex_Fabric_FloorFlush29.MouseUp, Ex_Fabric_FloorFlush20.MouseUp, Ex_Fabric_FloorFlush35.MouseUp, Ex_Fabric_FloorFlush41.MouseUp, _
         Ex_Fabric_FloorFlushCW29.MouseUp, Ex_Fabric_FloorFlushCW20.MouseUp, Ex_Fabric_FloorFlushCW35.MouseUp, Ex_Fabric_FloorFlushCW41.MouseUp, _
         Ex_Acoustic_FloorFlush29.MouseUp, Ex_Acoustic_FloorFlush41.MouseUp, Ex_Acoustic_FloorFlush20.MouseUp, Ex_Acoustic_FloorFlush35.MouseUp, _
         Ex_Acoustic_FloorFlushCW29.MouseUp, Ex_Acoustic_FloorFlushCW20.MouseUp, Ex_Acoustic_FloorFlushCW35.MouseUp, Ex_Acoustic_FloorFlushCW41.MouseUp, _
         Ex_Whiteboard21.MouseUp, Ex_Whiteboard12.MouseUp, Ex_Whiteboard30.MouseUp, Ex_Whiteboard15.MouseUp, Ex_Whiteboard36.MouseUp, Ex_Whiteboard24.MouseUp, _
         Ex_WhiteboardNO21.MouseUp, Ex_WhiteboardNO12.MouseUp, Ex_WhiteboardNO24.MouseUp, Ex_WhiteboardNO15.MouseUp, Ex_WhiteboardNO30.MouseUp, Ex_WhiteboardNO36.MouseUp, _
         Ex_Fabric2.MouseUp, Ex_Fabric1.MouseUp, Ex_Fabric5.MouseUp, Ex_Fabric12.MouseUp, Ex_Fabric10.MouseUp, _
         Ex_Fabric8.MouseUp, Ex_Fabric6.MouseUp, Ex_Fabric3.MouseUp, Ex_Fabric0.MouseUp, _
         Ex_Fabric_CorridorWidth2.MouseUp, Ex_Fabric_CorridorWidth1.MouseUp, Ex_Fabric_CorridorWidth5.MouseUp, Ex_Fabric_CorridorWidth12.MouseUp, Ex_Fabric_CorridorWidth10.MouseUp, _
         Ex_Fabric_CorridorWidth8.MouseUp, Ex_Fabric_CorridorWidth6.MouseUp, Ex_Fabric_CorridorWidth3.MouseUp, Ex_Fabric_CorridorWidth0.MouseUp, _
         Ex_Acoustic4.MouseUp, Ex_Acoustic2.MouseUp, Ex_Acoustic1.MouseUp, Ex_Acoustic12.MouseUp, Ex_Acoustic10.MouseUp, _
         Ex_Acoustic8.MouseUp, Ex_Acoustic6.MouseUp, Ex_Acoustic3.MouseUp, Ex_Acoustic0.MouseUp, _
         Ex_Acoustic_Corridor2.MouseUp, Ex_Acoustic_Corridor1.MouseUp, Ex_Acoustic_Corridor5.MouseUp, Ex_Acoustic_Corridor12.MouseUp, Ex_Acoustic_Corridor10.MouseUp, _
         Ex_Acoustic_Corridor8.MouseUp, Ex_Acoustic_Corridor6.MouseUp, Ex_Acoustic_Corridor3.MouseUp, Ex_Acoustic_Corridor0.MouseUp, _
         Ex_Wood9.MouseUp, Ex_Wood15.MouseUp, Ex_Wood6.MouseUp, _
         Ex_WoodCorridor9.MouseUp, Ex_WoodCorridor15.MouseUp, Ex_WoodCorridor6.MouseUp, _
         Ex_Accessory2.MouseUp, Ex_Accessory0.MouseUp, Ex_Accessory3.MouseUp, _
         Ex_Architectural_Floor29.MouseUp, Ex_Architectural_Floor20.MouseUp, Ex_Architectural_Floor35.MouseUp, Ex_Architectural_Floor41.MouseUp, _
         Ex_Arch_Floor_Corridor29.MouseUp, Ex_Arch_Floor_Corridor20.MouseUp, Ex_Arch_Floor_Corridor35.MouseUp, Ex_Arch_Floor_Corridor41.MouseUp

        ' Without an active drag, a release does nothing here. This handler always passes False as
        ' the second argument of TileMouseUp.
        If Dragging Then

            TileMouseUp(mTileInfo.IntcurrentTile, False)

        End If

    End Sub

    ''' <summary>
    ''' Hover handler for palette tiles that the TQL catalog does not offer. When
    ''' CatalogCode is "TQL" it marks the control and stops; otherwise it runs the same
    ''' drag-or-hover logic as Ex_elements_MouseMove.
    ''' </summary>
    Private Sub Ex_TQLUnavailableTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_GlazedCorridor15.MouseMove, Ex_GlazedCorridor30.MouseMove, Ex_GlazedCorridor24.MouseMove, _
                                                Ex_DoubleGlazedCorridor30.MouseMove, Ex_DoubleGlazedCorridor24.MouseMove, Ex_DoubleGlazedCorridor15.MouseMove, _
                                                Ex_Baseboard6.MouseMove, Ex_Baseboard3.MouseMove, Ex_Wood_Power3.MouseMove, Ex_Wood_Power1.MouseMove, _
                                                Ex_Internationai_Power9.MouseMove, Ex_Internationai_Power21.MouseMove, Ex_Internationai_Power24.MouseMove, _
                                                Ex_Internationai_Power30.MouseMove, Ex_Internationai_Power15.MouseMove

        ' The catalog code is checked on every move, so a change of CatalogCode takes effect on
        ' the next mouse move over these controls.
        If CatalogCode = "TQL" Then

            ' Sets custom cursor index 4 on the hovered control itself. As the control's own
            ' Cursor it outlasts MouseLeave. The non-TQL branch below sets only the form cursor,
            ' and nothing in these handlers resets a control's own cursor.
            CType(sender, Control).Cursor = mDeclare.cCursors.customCursors(4)

            ' Shows the fixed message with an empty title and no icon. The call repeats on every
            ' mouse move while the pointer is over the control.
            SetToolTips(CType(sender, Control), "Unavailable for TQL Express", "", ToolTipIcon.None)

            ' Returning here also skips the drag forwarding below. Under TQL, these controls send
            ' no TileMouseMove calls during a drag. The glazed corridor controls still forward
            ' through Ex_elements_MouseMove, because they are in its list as well.
            Exit Sub

        End If

        ' Same drag-or-hover logic as Ex_elements_MouseMove, repeated for the controls that only
        ' this handler covers. For controls listed in both handlers, TileMouseMove runs twice per
        ' move while dragging.
        If Dragging Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        Else

            If mReadCatalog.RunCatalog = True Then

                Me.Cursor = Cursors.Default

            Else

                Me.Cursor = mDeclare.cCursors.customCursors(1)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the catalog view for a panel. Both cPanel(0) and cPanel(1) are read on every click, so
    ''' the array must hold at least two panels. If neither is visible, nothing opens, but
    ''' TopTrimOption is still cleared.
    ''' </summary>
    Private Sub mnuCatalogView_Panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click

        If mDeclare.cPanel(0).Visible = True Or mDeclare.cPanel(1).Visible = True Then
            ' When panel 0 has type PT_None and is the selected panel, the selection moves to
            ' panel 1 before the view opens. For example, with panel 0 PT_None, panel 1 visible
            ' and selectedPanelIndex 0, the index becomes 1 and CatalogView_Panel receives 1. The
            ' change to mDeclare.selectedPanelIndex persists after this call, and any other
            ' selected index is passed through unchanged.
            If mDeclare.cPanel(0).Type = cTLEPanel.PanelTypes.PT_None _
                AndAlso mDeclare.selectedPanelIndex = 0 Then
                mDeclare.selectedPanelIndex = 1
            End If
            ' The second and third arguments are always True. The fourth passes the current
            ' TopTrimOption, which is cleared right after.
            CatalogView_Panel(mDeclare.selectedPanelIndex, True, True, TopTrimOption)
        End If
        TopTrimOption = False

    End Sub

    ''' <summary>
    ''' Opens the panel option dialog with all three flags False. mnuCPanelOptions_Click, by
    ''' contrast, always sets exactly one of the last two.
    ''' </summary>
    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
        ShowPanelOption(False, False, False)
    End Sub

    ''' <summary>
    ''' Passes the second flag as True when TopTrimOption is set, otherwise the third. A first click
    ''' after TopTrimOption becomes True gives (False, True, False), and the next click gives
    ''' (False, False, True).
    ''' </summary>
    Private Sub mnuCPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        If TopTrimOption = True Then
            ShowPanelOption(False, True, False)
            ' Clearing the flag here consumes it, so the next click on this menu falls back to the
            ' third-flag call unless the flag is set again.
            TopTrimOption = False
        Else
            ShowPanelOption(False, False, True)
        End If
    End Sub

    ''' <summary>
    ''' Opens the catalog reader for the current tile. The part number comes from
    ''' FindPartNumber_Tile using the tile index, the tile's TileHeight converted by
    ''' ConvertTileHeight_TH_STR, and the fixed string "36", which is also GetCatalogReader's third
    ''' argument. mDeclare.cTile is indexed by mTileInfo.IntcurrentTile throughout, so that index
    ''' must be valid when the menu is clicked.
    ''' </summary>
    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click
        ' The two calls differ only in their last argument: True when the tile's TileON_Counter is
        ' above zero, False when it is zero or negative.
        If mDeclare.cTile(mTileInfo.IntcurrentTile).TileON_Counter > 0 Then
            mReadCatalog.GetCatalogReader(mTileInfo.IntcurrentTile, mTileInfo.FindPartNumber_Tile(mTileInfo.IntcurrentTile, mTileInfo.ConvertTileHeight_TH_STR(mDeclare.cTile(mTileInfo.IntcurrentTile).TileHeight), "36"), "36", False, False, True)
        Else
            mReadCatalog.GetCatalogReader(mTileInfo.IntcurrentTile, mTileInfo.FindPartNumber_Tile(mTileInfo.IntcurrentTile, mTileInfo.ConvertTileHeight_TH_STR(mDeclare.cTile(mTileInfo.IntcurrentTile).TileHeight), "36"), "36", False, False, False)
        End If
        ' TileON_Counter is read again after GetCatalogReader has run, so if that call changed the
        ' counter, this test sees the new value. A counter of zero or below forces the tile's
        ' Complete flag to False; a positive counter leaves Complete as it was.
        If mDeclare.cTile(mTileInfo.IntcurrentTile).TileON_Counter <= 0 Then
            mDeclare.cTile(mTileInfo.IntcurrentTile).Complete = False
        End If
    End Sub

#End Region

End Class
