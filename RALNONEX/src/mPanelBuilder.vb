Option Strict On
Option Explicit On 
Imports System

Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Supports panel-type editing: it formats the legend text and resets option sets to a
''' placeholder. The routines read shared state in mDeclare, such as ColorText, cTile and cPanel,
''' so those must be filled first. (The part-number, bitmap, delete, list and tooltip helpers that
''' every builder uses are in mComm.)
''' </summary>
Module mPanelBuilder
    Private F_saveAs As Boolean
    Private F_replace As Boolean
    ''' <summary>
    ''' SaveAs and ReplaceExitingFile exclude each other: setting either to True clears the other,
    ''' while setting one to False leaves the other alone.
    ''' </summary>
    Public Property SaveAs() As Boolean
        Get
            Return F_saveAs
        End Get
        Set(ByVal Value As Boolean)
            F_saveAs = Value
            If Value Then F_replace = False
        End Set
    End Property
    Public Property ReplaceExitingFile() As Boolean
        Get
            Return F_replace
        End Get
        Set(ByVal Value As Boolean)
            F_replace = Value
            If Value Then F_saveAs = False
        End Set
    End Property


    Private Sub DeleteFile(ByVal DelFile As String)

        If Dir(DelFile) <> "" Then Kill(DelFile)
        DelFile = Nothing
    End Sub
    ''' <summary>
    ''' Joins ColorText(1) to ColorText(10) as name=ColorN pairs separated by four spaces, with a
    ''' comma instead before the sixth, as in "Red=Color1    Blue=Color2 ... ,Grey=Color6". Index 0
    ''' is not read.
    ''' </summary>
    Public Function FabricColorLegend() As String
        Dim tmpFabric As String
        Dim i As Integer
        tmpFabric = ""
        For i = 1 To 10
            If tmpFabric = "" Then
                tmpFabric = ColorText(i) & "=Color" & i
            ElseIf i <= 5 Then
                tmpFabric = tmpFabric & "    " & ColorText(i) & "=Color" & i
            ElseIf i = 6 Then
                tmpFabric = tmpFabric & "," & ColorText(i) & "=Color" & i
            Else
                tmpFabric = tmpFabric & "    " & ColorText(i) & "=Color" & i
            End If
        Next
        Return tmpFabric
    End Function
    ''' <summary>
    ''' Resets a tile's options to one placeholder row at index 1 of each array, with slot 0 unused.
    ''' Translucent tiles under 148 high and whiteboards in WW configuration get "No Options
    ''' Available" and count as complete; every other tile gets "??" with "INCOMPLETE OPTIONS" and
    ''' counts as incomplete.
    ''' </summary>
    Public Sub IncompleteOptions(ByVal Index As Integer)

        With cTile(Index)
            .TileON_Counter = 1
            .GTable_Counter = 1

            ReDim .TileON_Level(1)
            ReDim .sifData.ONs(1, 1)
            ReDim .sifData.ODs(1, 1)
            ReDim .sifData.OGs(1, 1)
            ReDim .sifData.OLs(1, 1)

            .TileON_Level(1) = 1
            .sifData.OGs(1, 1) = ""
            If .Type = RIEPAD.Types.Translucent And .TileHeight < 148 Then
                .sifData.ONs(1, 1) = ""
                .sifData.ODs(1, 1) = "No Options Available"
                .Complete = True
            ElseIf .Type = RIEPAD.Types.Whiteboard And .WConfiguration = RIEPAD.WhiteboardConfigurations.WW Then
                .sifData.ONs(1, 1) = ""
                .sifData.ODs(1, 1) = "No Options Available"
                .Complete = True
            Else
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If
            .sifData.OLs(1, 1) = ""
        End With
    End Sub
    ''' <summary>
    ''' With isFrame False the top trim options are reset and Complete is left as it is; otherwise
    ''' the frame options are reset and the panel is marked incomplete.
    ''' </summary>
    Public Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal Index As Integer)

        With cPanel(Index)
            If isFrame = False Then

                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1
                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1)
                ReDim .TopTrimOption.ODs(1, 1)
                ReDim .TopTrimOption.OGs(1, 1)
                ReDim .TopTrimOption.OLs(1, 1)
                .TopTrimON_Level(1) = 1
                .TopTrimOption.ONs(1, 1) = "??"
                .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .TopTrimOption.OGs(1, 1) = ""
                .TopTrimOption.OLs(1, 1) = ""


            Else
                .FrameON_Counter = 1
                .GTable_Counter = 1
                ReDim .FrameON_Level(1)
                ReDim .sifData.ONs(1, 1)
                ReDim .sifData.ODs(1, 1)
                ReDim .sifData.OGs(1, 1)
                ReDim .sifData.OLs(1, 1)
                .FrameON_Level(1) = 1
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
                .sifData.OGs(1, 1) = ""
                .sifData.OLs(1, 1) = ""
            End If
        End With
    End Sub


End Module
