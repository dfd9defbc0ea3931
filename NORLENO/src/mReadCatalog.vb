Imports System.IO
Module mReadCatalog
    Public RunCatalog As Boolean
    ''' <summary>
    ''' Index picks the slot to fill, and isFrame and isTopTrim choose between cTile(Index),
    ''' cPanel(Index) and cPanel(0). EditOption changes how an empty result is handled. All four are
    ''' forwarded unchanged to ReadCatalogTempFile.
    ''' </summary>
    Public Sub GetCatalogReader(ByVal Index As Integer, ByVal sP As String, ByVal sW As String, Optional ByVal isFrame As Boolean = False, Optional ByVal isTopTrim As Boolean = False, Optional ByVal EditOption As Boolean = False)
        Dim nRet As Long, sPN As String, FTempfilenameX As FileStream, FTempfilenameY As FileStream
        ' GetTempFileName already creates an empty file. Opening it with FileMode.Create and then
        ' closing it leaves that empty file for the reader to write into.
        Dim Tempfilename1 As String = IO.Path.GetTempFileName 'Call temp file
        'setup a connection to temp file
        FTempfilenameX = New FileStream(Tempfilename1, FileMode.Create)
        Dim Tempfilename2 As String = IO.Path.GetTempFileName 'Call temp file
        'setup a connection to temp file
        FTempfilenameY = New FileStream(Tempfilename2, FileMode.Create)

        sPN = FindPartNumber_Full(sP, sW)
        ' Both streams are closed before the call, so the files are not held open while the reader
        ' uses them.
        FTempfilenameX.Close()
        FTempfilenameY.Close()

        nRet = CatalogReader(CatalogCode, sPN, "", "", "", "", "", "", Tempfilename1, Tempfilename2, False, False, "", 301, True, "", "")

        ' DoEvents lets the form process pending messages after the native call and before the
        ' file is parsed.
        Application.DoEvents()
        ReadCatalogTempFile(Index, Tempfilename1, Tempfilename2, isFrame, isTopTrim, EditOption)

    End Sub
    ''' <summary>
    ''' A line counts when its first three characters, trimmed and upper-cased, are PO=, so po=
    ''' matches too. Every line needs at least three characters, because Substring(0, 3) throws on a
    ''' shorter line and nothing here catches it.
    ''' </summary>
    Public Function OptionCount(ByVal sTempfilenameX As String) As Integer
        Dim T As StreamReader
        Dim sL As String
        T = New StreamReader(sTempfilenameX)
        Do While T.Peek <> -1
            sL = T.ReadLine
            sL = Trim(UCase(sL.Substring(0, 3)))
            Select Case sL
                Case "PO="
                    OptionCount = OptionCount + 1
            End Select
        Loop
        T.Close()
    End Function
    ''' <summary>
    ''' Counts the header lines G0= through G9=. Each line matches at most one i, so it adds at most
    ''' one. Example: the lines G0=, PO=, PO=, G1=, PO= give 2 here and 3 from OptionCount.
    ''' </summary>
    Public Function GTableCount(ByVal sTempfilenameX As String) As Integer
        Dim T As StreamReader
        Dim sL As String
        Dim i As Integer
        Dim NewGTable As Integer
        T = New StreamReader(sTempfilenameX)
        Do While T.Peek <> -1
            sL = T.ReadLine
            sL = Trim(UCase(sL.Substring(0, 3)))
            For i = 0 To 9
                Select Case sL
                    Case "G" & i & "="
                        NewGTable = NewGTable + 1
                End Select
            Next i
        Loop
        T.Close()
        Return NewGTable
    End Function
    ''' <summary>
    ''' The file is read three times. OptionCount and GTableCount size the arrays, the main loop
    ''' fills local tables, and those tables are then copied into the chosen tile, frame or top
    ''' trim. Both temp files are deleted on every path out of this method.
    ''' </summary>
    Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sTempfilenameX As String, ByVal sTempFileNameY As String, ByVal isFrame As Boolean, Optional ByVal isTopTrim As Boolean = False, Optional ByVal editOption As Boolean = False)

        Dim OptionTotal As Integer
        OptionTotal = mReadCatalog.OptionCount(sTempfilenameX)
        Dim GTable_Counter As Integer
        GTable_Counter = mReadCatalog.GTableCount(sTempfilenameX)
        ' Options with no G header still go into one table (see the PO= case), so at least one row
        ' is reserved for them.
        If (OptionTotal > 0 AndAlso GTable_Counter <= 0) Then
            GTable_Counter = 1
        End If
        Dim T As StreamReader, r As String, ItemCounter As Integer, sL As String
        Dim PN As String, PR As String, PL As String, PD As String, PZ As String, IM As String, CG As String, VO As String ' The items from the catalog header record
        Dim ONsDesc(,) As String, GTable As Integer     'initialize loop counters and arrays
        Dim GTableONCtr() As Integer
        Dim ONIndex As Integer
        Dim ONs(,) As String, ODs(,) As String, OGs(,) As String, OLs(,) As String
        Dim CurrentGTableIndex As Integer

        T = New StreamReader(sTempfilenameX)
        ' Outside edit mode, an empty file ends the load: for a tile the slot is cleared and
        ' CheckForStrays runs, and Cancel is set. In edit mode the test is instead zero PO= lines,
        ' and the element is left as it was.
        If (editOption = False) Then
            If T.Peek = -1 Then
                T.Close()
                System.IO.File.Delete(sTempfilenameX)
                System.IO.File.Delete(sTempFileNameY)
                If isFrame = False Then
                    ClearTile(Index)
                    CheckForStrays()
                End If
                Cancel = True
                Exit Sub
            End If
        ElseIf OptionTotal = 0 Then
            T.Close()
            System.IO.File.Delete(sTempfilenameX)
            System.IO.File.Delete(sTempFileNameY)
            Exit Sub
        End If
        ' Rows run from 0 to GTable_Counter and columns from 0 to OptionTotal, but row and column
        ' 0 are never copied out. OptionTotal is the total across all tables, so every table has
        ' room for its own options.
        ReDim ONsDesc(GTable_Counter, OptionTotal)
        ReDim ODs(GTable_Counter, OptionTotal)
        ReDim OGs(GTable_Counter, OptionTotal)
        ReDim OLs(GTable_Counter, OptionTotal)
        ReDim ONs(GTable_Counter, OptionTotal)
        ReDim Preserve GTableONCtr(GTable_Counter)
        Try
            Do While T.Peek <> -1
                sL = T.ReadLine                                    'read one line
                ' The value is the rest of the line after the three-character key, trimmed. Only
                ' the key is upper-cased, so values keep their case.
                r = Trim(sL.Substring(3))
                sL = Trim(UCase(sL.Substring(0, 3)))
                Select Case sL
                    Case "PN="       'end of the panel list
                        PN = r
                    Case "PD="
                        PD = r
                    Case "PL="
                        PL = r
                    Case "WT="
                        PR = r
                    Case "PZ="
                        PZ = r
                    Case "IM="
                        IM = r
                    Case "CG="
                        CG = r
                    Case "VO="
                        VO = r
                    ' This case is built from the current GTable, so only the next header in
                    ' sequence matches. With GTable at 0 only G0= matches, and its options go to
                    ' table 1. A header out of sequence is ignored, and its options join the
                    ' current table.
                    Case "G" & GTable & "="
                        GTable += 1
                        CurrentGTableIndex = GTable
                        ItemCounter = 0
                    Case "PO=" 'Option Count.
                        ItemCounter = ItemCounter + 1
                        ' A PO= before any G header opens table 1, which matches the
                        ' GTable_Counter fallback of 1.
                        If CurrentGTableIndex = 0 Then
                            GTable += 1
                            CurrentGTableIndex = GTable
                        End If
                        ' This entry is rewritten on every PO=, so at the end it holds the number
                        ' of options in that table.
                        GTableONCtr(CurrentGTableIndex) = ItemCounter
                    ' OG=, ON=, OD= and OL= fill the slot of the latest PO=, so they must come
                    ' after it. Lines that appear before a table's first PO= land in column 0 and
                    ' are never copied.
                    Case "OG="
                        OGs(CurrentGTableIndex, ItemCounter) = r
                    Case "ON="   '   options Option Number  *
                        ONsDesc(CurrentGTableIndex, ItemCounter) = r
                    Case "OD="   '   options Description  *
                        ODs(CurrentGTableIndex, ItemCounter) = r
                    Case "OL="   '   G table number  OK  *
                        OLs(CurrentGTableIndex, ItemCounter) = r
                End Select
            Loop
        Catch ex As Exception
            ' A read error is shown in a message box, and whatever was parsed before it is still
            ' copied below. Finally closes the reader and deletes both temp files either way.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reading Catalog")
        Finally
            T.Close()
            System.IO.File.Delete(sTempfilenameX)
            System.IO.File.Delete(sTempFileNameY)
        End Try

        ' isFrame with isTopTrim writes to the top trim fields of cPanel(0), isFrame alone writes
        ' to the frame fields of cPanel(Index), and otherwise the target is cTile(Index).
        If (isFrame = True) Then
            If (isTopTrim = True) Then
                With cPanel(0)
                    .TopTrimOption.PD = PD
                    .TopTrimOption.PL = PL
                    .TopTrimOption.WT = PR
                    .TopTrimOption.PZ = PZ
                    .TopTrimOption.IM = IM
                    .TopTrimOption.CG = CG
                    .TopTrimOption.VO = VO
                    .TopTrimON_Counter = OptionTotal
                    .TopTrim_Gtable_Counter = GTable_Counter
                    ' A plain ReDim replaces these arrays, so options from an earlier load are
                    ' dropped.
                    ReDim .TopTrimON_Level(GTable_Counter)
                    ReDim .TopTrimOption.ONs(GTable_Counter, OptionTotal)
                    ReDim .TopTrimOption.ODs(GTable_Counter, OptionTotal)
                    ReDim .TopTrimOption.OGs(GTable_Counter, OptionTotal)
                    ReDim .TopTrimOption.OLs(GTable_Counter, OptionTotal)
                    .TopTrimOptions = ""
                    .TopTrimOptiondescriptions = ""
                    If OptionTotal > 0 Then .TopTrimOptionComplete = True
                    For GTable = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(GTable) = GTableONCtr(GTable)
                        For ONIndex = 1 To .TopTrimON_Level(GTable)
                            .TopTrimOption.ONs(GTable, ONIndex) = ONsDesc(GTable, ONIndex)
                            ' TopTrimOptionComplete starts True when there are options, and any
                            ' code of ? or ?? marks it incomplete: the codes A1, ??, B2 leave it
                            ' False. With no options the flag is left unchanged.
                            If .TopTrimOption.ONs(GTable, ONIndex) = "??" Or .TopTrimOption.ONs(GTable, ONIndex) = "?" Then
                                .TopTrimOptionComplete = False
                            End If
                            .TopTrimOption.ODs(GTable, ONIndex) = ODs(GTable, ONIndex)
                            .TopTrimOption.OGs(GTable, ONIndex) = OGs(GTable, ONIndex)
                            .TopTrimOption.OLs(GTable, ONIndex) = OLs(GTable, ONIndex)
                            '************* Added code to have Options show up on combobox.
                            .TopTrimOptions = .TopTrimOptions & ONsDesc(GTable, ONIndex) & " "
                            .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & ODs(GTable, ONIndex) & " "
                            '**************************************
                        Next
                    Next
                End With
            Else
                With cPanel(Index)

                    .sifData.PD = PD
                    .sifData.PL = PL
                    .sifData.WT = PR
                    .sifData.PZ = PZ
                    .sifData.IM = IM
                    .sifData.CG = CG
                    .sifData.VO = VO
                    .FrameON_Counter = OptionTotal
                    .GTable_Counter = GTable_Counter
                    ReDim .FrameON_Level(GTable_Counter)
                    ReDim .sifData.ONs(GTable_Counter, OptionTotal)
                    ReDim .sifData.ODs(GTable_Counter, OptionTotal)
                    ReDim .sifData.OGs(GTable_Counter, OptionTotal)
                    ReDim .sifData.OLs(GTable_Counter, OptionTotal)
                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    If OptionTotal > 0 Then .Complete = True
                    For GTable = 1 To .GTable_Counter
                        .FrameON_Level(GTable) = GTableONCtr(GTable)
                        For ONIndex = 1 To .FrameON_Level(GTable)
                            .sifData.ONs(GTable, ONIndex) = ONsDesc(GTable, ONIndex)
                            ' As with the top trim, any unresolved option's code clears Complete.
                            If .sifData.ONs(GTable, ONIndex) = "??" Or .sifData.ONs(GTable, ONIndex) = "?" Then
                                .Complete = False
                            End If
                            .sifData.ODs(GTable, ONIndex) = ODs(GTable, ONIndex)
                            '************* Added code to have Options show up on combobox.
                            .FrameOptions = .FrameOptions + ONsDesc(GTable, ONIndex) + " "
                            .FrameOptionDescriptions = .FrameOptionDescriptions + ODs(GTable, ONIndex) + " "
                            '**************************************
                            .sifData.OGs(GTable, ONIndex) = OGs(GTable, ONIndex)
                            .sifData.OLs(GTable, ONIndex) = OLs(GTable, ONIndex)
                        Next
                    Next
                End With
            End If
        Else
            With cTile(Index)
                .sifData.PD = PD
                .sifData.PL = PL
                .sifData.WT = PR
                .sifData.PZ = PZ
                .sifData.IM = IM
                .sifData.CG = CG
                .sifData.VO = VO
                .TileON_Counter = OptionTotal
                .GTable_Counter = GTable_Counter
                ' A whiteboard with the NN option and no options is marked complete here, because
                ' the loop below runs no iterations that could set Complete.
#If Not QUALALIN Then ' QUALALIN's tiles (TDIPAD) have no whiteboard option
                If (OptionTotal = 0 And .Type = TLEPAD.TileTypes.Whiteboard And .WhiteBoardOption = TLEPAD.WhiteBoardOptions.NN) Then
                    .Complete = True
                End If
#End If
                ReDim .TileON_Level(GTable_Counter)
                ReDim .sifData.ONs(GTable_Counter, OptionTotal)
                ReDim .sifData.ODs(GTable_Counter, OptionTotal)
                ReDim .sifData.OGs(GTable_Counter, OptionTotal)
                ReDim .sifData.OLs(GTable_Counter, OptionTotal)
                .TileOptions = ""
                .TileOptionDescriptions = ""
                If OptionTotal > 0 Then .Complete = True
                For GTable = 1 To .GTable_Counter
                    .TileON_Level(GTable) = GTableONCtr(GTable)
                    For ONIndex = 1 To GTableONCtr(GTable)
                        .sifData.OGs(GTable, ONIndex) = OGs(GTable, ONIndex)
                        .sifData.ONs(GTable, ONIndex) = ONsDesc(GTable, ONIndex)
                        If .sifData.ONs(GTable, ONIndex) = "??" Or .sifData.ONs(GTable, ONIndex) = "?" Then
                            .Complete = False
                        End If
                        .sifData.ODs(GTable, ONIndex) = ODs(GTable, ONIndex)
                        .sifData.OLs(GTable, ONIndex) = OLs(GTable, ONIndex)
                        '************* Added code to have Options show up on combobox.
                        .TileOptions = .TileOptions + ONsDesc(GTable, ONIndex) + " "
                        .TileOptionDescriptions = .TileOptionDescriptions + ODs(GTable, ONIndex) + " "
                        '**************************************
                    Next
                Next
            End With
        End If
    End Sub

 End Module
