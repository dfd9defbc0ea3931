Imports RALNONEX.RIEPAD
Imports RALNONEX.mDeclare
Imports System
Imports System.Windows.Forms

''' <summary>
''' Fills tile and frame records with catalog data for one part number by way of an external reader
''' library that writes its results into temporary text files. GetCatalogReader creates two empty
''' temp files, passes their names and the full part number to the reader, then hands the files to
''' ReadCatalogTempFile. ReadCatalogTempFile first sizes its arrays from OptionCount and
''' GTableCount, which each make their own pass over the first file. It then parses the key=value
''' lines into option groups and copies the result into cPanel or cTile at the given index, deleting
''' both temp files. An empty result clears the tile and sets the shared Cancel flag.
''' </summary>
Module mReadCatalog

    Public Sub GetCatalogReader(ByVal Index As Integer, ByVal sP As String, ByVal sW As String, Optional ByVal isFrame As Boolean = False, Optional ByVal EditOption As Boolean = False)
        Dim hr As Long
        Dim sTempfilenameX, sTempfilenameY As String
        Dim fsX, fsY As IO.FileStream
        Dim pidinput As String

        'read catalogreader
        sTempfilenameX = IO.Path.GetTempFileName
        fsX = New IO.FileStream(sTempfilenameX, IO.FileMode.Create)
        sTempfilenameY = IO.Path.GetTempFileName
        fsY = New IO.FileStream(sTempfilenameY, IO.FileMode.Create)

        pidinput = FindPartNumber_Full(sP, sW)

        fsX.Close()
        fsY.Close()

        ' The reader is given the catalog code and part number, the two output file names and
        ' fixed values for the remaining arguments. Its result code is not checked, so a failed
        ' read shows up only as an empty or short output file.
        hr = CatalogReader(CatalogCode, pidinput, "", "", "", "", "", "", sTempfilenameX, sTempfilenameY, 0, 0, "", 301, True, "", "")

        ' Lets pending window messages be handled before the output file is parsed.
        Application.DoEvents()

        ReadCatalogTempFile(Index, sTempfilenameX, sTempfilenameY, isFrame, EditOption)


    End Sub

    ''' <summary>
    ''' Counts lines whose first three characters are "PO=" in any case, i.e. one per option across
    ''' all groups. The count builds up in the function's implicit return variable, which starts at
    ''' 0. Each line must be at least three characters long, because Substring(0, 3) throws on
    ''' shorter lines.
    ''' </summary>
    Public Function OptionCount(ByVal sTempfilenameX As String) As Integer
        'Open temp file, read number of options for part number
        Dim line As String

        Dim sr As New IO.StreamReader(sTempfilenameX)

        Do While sr.Peek <> -1

            line = sr.ReadLine
            line = Trim(UCase(line.Substring(0, 3)))
            Select Case line
                Case "PO="

                    OptionCount += 1
            End Select
        Loop
        sr.Close()

    End Function


    ''' <summary>
    ''' Counts group header lines "G0=" through "G9=". Each line is compared with all ten forms, but
    ''' it can match at most one, so each header adds 1.
    ''' </summary>
    Public Function GTableCount(ByVal sTempfilenameX As String) As Integer
        'Open temp file, read number of GTables for part number
        Dim line As String
        Dim x As Integer
        Dim sr As New IO.StreamReader(sTempfilenameX)

        Do While sr.Peek <> -1

            line = sr.ReadLine
            line = Trim(UCase(line.Substring(0, 3)))
            For x = 0 To 9

                Select Case line
                    Case "G" & x & "="

                        GTableCount += 1
                End Select
            Next
        Loop
        sr.Close()

    End Function



    ''' <summary>
    ''' Parses the reader's output into a record. Groups are numbered from 1, and options within a
    ''' group are numbered from 1 as well. Every array is sized with the total option count as its
    ''' second bound, so no group can overflow it. When options exist but there are no G lines,
    ''' TableCount is forced to 1 and all options go into group 1.
    ''' </summary>
    Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sTempfilenameX As String, ByVal sTempFileNameY As String, ByVal isFrame As Boolean, Optional ByVal editOption As Boolean = False)
        'Open temp file, populate catalog info
        Dim OptionCount As Integer = mReadCatalog.OptionCount(sTempfilenameX)
        Dim intGTable As Integer
        Dim TableCount As Integer = GTableCount(sTempfilenameX)
        If OptionCount > 0 And TableCount <= 0 Then TableCount = 1
        Dim t, j As Integer
        Dim TheLine As String
        Dim Data As String
        Dim ons(,) As String
        Dim ods(,) As String
        Dim ogs(,) As String
        Dim ols(,) As String
        Dim optlevel() As Integer
        Dim intStartGTable As Integer
        Dim intStartPO As Integer

        Dim ptno As String
        Dim ptdesc As String
        Dim ptlong As String
        Dim ptwt As String
        Dim ptz As String
        Dim ptim As String
        Dim ptcg As String
        Dim pvo As String


        ' ReDim bounds are upper bounds, so index 0 in each dimension is left unused by the
        ' 1-based filling below.
        ReDim ons(TableCount, OptionCount)
        ReDim ods(TableCount, OptionCount)
        ReDim ogs(TableCount, OptionCount)
        ReDim ols(TableCount, OptionCount)
        ReDim Preserve optlevel(TableCount)

        Dim sr As New IO.StreamReader(sTempfilenameX)

        ' In normal mode an empty output file means nothing was found for the part number. A tile
        ' is cleared and stray tiles are rechecked, and for both tiles and frames Cancel is set.
        ' In edit mode, a result with no options leaves the existing record as it is.
        If editOption = False Then
            If sr.Peek = -1 Then
                If isFrame = False Then
                    ClearTile(Index)
                    CheckForStrays()

                End If
                Cancel = True
                sr.Close()
                IO.File.Delete(sTempfilenameX)
                IO.File.Delete(sTempFileNameY)
                Exit Sub
            End If
        Else
            If OptionCount = 0 Then
                sr.Close()
                IO.File.Delete(sTempfilenameX)
                IO.File.Delete(sTempFileNameY)
                Exit Sub
            End If
        End If

        Try

            Do While sr.Peek <> -1

                TheLine = sr.ReadLine

                ' Every line has the form of a three-character key such as "PN=" followed by its
                ' value. The key is compared in upper case and the value is trimmed.
                Data = Trim(TheLine.Substring(3))
                TheLine = Trim(UCase(TheLine.Substring(0, 3)))

                Select Case TheLine
                    Case "PN="
                        ptno = Data

                    Case "PD="
                        ptdesc = Data

                    Case "PL="
                        ptlong = Data

                    Case "WT="
                        ptwt = Data

                    Case "PZ="
                        ptz = Data


                    Case "IM="
                        ptim = Data

                    Case "CG="
                        ptcg = Data

                    Case "VO="
                        pvo = Data


                    ' Only the next expected header matches: "G0=" while intStartGTable is 0, then
                    ' "G1=", and so on. Headers must therefore come in order, and header Gn opens
                    ' group n+1 and restarts option numbering.
                    Case "G" & intStartGTable & "="
                        intStartGTable += 1
                        intGTable = intStartGTable
                        intStartPO = 0

                    ' Each PO line starts a new option in the current group, and optlevel records
                    ' how many that group has so far. A PO line before any header opens group 1.
                    ' For example, G0, PO, ON=A, PO, ON=B, G1, PO, ON=C gives optlevel(1)=2 with A
                    ' and B, and optlevel(2)=1 with C.
                    Case "PO="
                        intStartPO += 1
                        If intGTable = 0 Then
                            intStartGTable += 1
                            intGTable = intStartGTable
                        End If
                        optlevel(intGTable) = intStartPO

                    ' OG, ON, OD and OL lines fill the slot of the most recent PO line in the
                    ' current group.
                    Case "OG="
                        ogs(intGTable, intStartPO) = Data

                    Case "ON="
                        ons(intGTable, intStartPO) = Data

                    Case "OD="
                        ods(intGTable, intStartPO) = Data

                    Case "OL="
                        ols(intGTable, intStartPO) = Data

                End Select

            Loop


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reading Catalog")

        Finally
            sr.Close()
            IO.File.Delete(sTempfilenameX)
            IO.File.Delete(sTempFileNameY)
        End Try

        If isFrame Then
            If OptionCount > 0 Or TableCount > 0 Then
                With cPanel(Index)
                    .sifData.PD = ptdesc
                    .sifData.PL = ptlong
                    .sifData.WT = ptwt
                    .sifData.PZ = ptz
                    .sifData.IM = ptim
                    .sifData.CG = ptcg
                    .sifData.VO = pvo

                    .FrameON_Counter = OptionCount
                    .GTable_Counter = TableCount
                    ReDim .FrameON_Level(TableCount)
                    ReDim .sifData.ONs(TableCount, OptionCount)
                    ReDim .sifData.ODs(TableCount, OptionCount)
                    ReDim .sifData.OGs(TableCount, OptionCount)
                    ReDim .sifData.OLs(TableCount, OptionCount)

                    ' Copies each group's options into the frame. Complete starts True and
                    ' becomes False when any option number is "?" or "??".
                    ' FrameOptions and FrameOptionDescriptions gain each option number and
                    ' description followed by a space, added to any text they already hold.
                    .Complete = True
                    For t = 1 To .GTable_Counter
                        .FrameON_Level(t) = optlevel(t)

                        For j = 1 To .FrameON_Level(t)
                            .sifData.ONs(t, j) = ons(t, j)
                            If .sifData.ONs(t, j) = "??" Or .sifData.ONs(t, j) = "?" Then
                                .Complete = False
                            End If
                            .sifData.ODs(t, j) = ods(t, j)
                            .FrameOptions &= ons(t, j) & " "
                            .FrameOptionDescriptions &= ods(t, j) & " "
                            .sifData.OGs(t, j) = ogs(t, j)
                            .sifData.OLs(t, j) = ols(t, j)

                        Next
                    Next

                End With
            End If

        Else  'is a tile

            With cTile(Index)

                .sifData.PD = ptdesc

                ' A translucent tile shorter than TH_9, or a whiteboard in the WW configuration,
                ' keeps only its description. It goes to IncompleteOptions instead of receiving
                ' the catalog's options.
                If (.Type = Types.Translucent And .TileHeight < Heights.TH_9) Then
                    IncompleteOptions(Index)
                ElseIf (.Type = Types.Whiteboard And .WConfiguration = WhiteboardConfigurations.WW) Then
                    IncompleteOptions(Index)
                Else

                    .sifData.PL = ptlong
                    .sifData.WT = ptwt
                    .sifData.PZ = ptz
                    .sifData.IM = ptim
                    .sifData.CG = ptcg
                    .sifData.VO = pvo

                    .TileON_Counter = OptionCount
                    .GTable_Counter = TableCount
                    ReDim .TileON_Level(TableCount)
                    ReDim .sifData.ONs(TableCount, OptionCount)
                    ReDim .sifData.ODs(TableCount, OptionCount)
                    ReDim .sifData.OGs(TableCount, OptionCount)
                    ReDim .sifData.OLs(TableCount, OptionCount)


                    ' Copies groups exactly as for frames, building TileOptions and
                    ' TileOptionDescriptions as space-separated lists and clearing Complete when
                    ' any option number is unresolved.
                    If .GTable_Counter > 0 Then
                        .Complete = True
                        For t = 1 To .GTable_Counter
                            .TileON_Level(t) = optlevel(t)

                            For j = 1 To optlevel(t)
                                .sifData.OGs(t, j) = ogs(t, j)
                                .sifData.ONs(t, j) = ons(t, j)
                                If .sifData.ONs(t, j) = "??" Or .sifData.ONs(t, j) = "?" Then
                                    .Complete = False
                                End If
                                .sifData.ODs(t, j) = ods(t, j)
                                .sifData.OLs(t, j) = ols(t, j)
                                .TileOptions &= ons(t, j) & " "
                                .TileOptionDescriptions &= ods(t, j) & " "
                            Next
                        Next
                    Else
                        ' if there is no options don't mark it incomplete
                        .Complete = True

                    End If

                End If
            End With
        End If

    End Sub


End Module
