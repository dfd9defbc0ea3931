Public Class cTypeStructure

    Public Enum Direction
        Descending = -1
        Ascending = 1
    End Enum

    ''' <summary>
    ''' Each ItemType is one report row. LoadItemType always writes the markers "Item" and "IT", and
    ''' option rows in SO start at index 1, with index 0 left at its default.
    ''' </summary>
    Structure ItemType
        Implements IComparable
        Public IT As String
        Public ITP As String
        Public ITD As String
        Public SP As cTypeStructure.SpecialType
        Public IOR As Integer
        Public ISD As Integer
        Public IHT As String
        Public IFR As String
        Public IFS As String
        Public IMG As String
        Public ICG As String
        Public SO() As cTypeStructure.OptionType
        Public itEND As String

        'Implements IComparable so the items can be sorted by IOR, then by ISD
        Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
            Dim result As Integer
            ' CType unboxes the argument, so passing anything other than an ItemType throws
            ' InvalidCastException. Example: IOR 2, ISD 5 compared with IOR 2, ISD 3 ties on IOR,
            ' so ISD decides and the result is positive.
            Dim compareType As ItemType = CType(obj, ItemType)
            result = IOR.CompareTo(compareType.IOR)
            If result <> 0 Then
                Return result
            End If
            Return ISD.CompareTo(compareType.ISD)
        End Function
    End Structure
    ''' <summary>
    ''' Each OptionType is one option row. ISL holds the level within its group, counted from zero,
    ''' and soEND is always "ISL".
    ''' </summary>
    Structure OptionType
        Public ISL As String
        Public IOG As String
        Public ION As String
        Public IOD As String
        Public IOP As String
        Public soEND As String
    End Structure
    ''' <summary>
    ''' ItemType.SP holds a copy of this structure, so later changes to sType do not reach rows that
    ''' are already loaded.
    ''' </summary>
    Structure SpecialType
        Public Special As Boolean
        Public IXX As String
        Public INL As String
        Public INE As String

    End Structure

    Private myDirection As Direction

    Public Sub New()
        sortBydeir = Direction.Ascending
    End Sub

    Public Property sortBydeir() As Direction
        Get
            Return myDirection
        End Get
        Set(ByVal Value As Direction)
            myDirection = Value
        End Set
    End Property

    ''' <summary>
    ''' iType grows by one slot on each LoadItemType call through ReDim Preserve. It stays Nothing
    ''' until the first call, and itemTypeCount = -1 means no rows.
    ''' </summary>
    Public iType() As ItemType

    Public oType() As OptionType
    ''' <summary>
    ''' This is scratch storage that every LoadSpecialType call overwrites, whether or not the row
    ''' is special.
    ''' </summary>
    Public sType As SpecialType

    Public itemTypeCount As Integer = -1
    ''' <summary>
    ''' SLCounter sets the upper bound of oType and of each SO array. It must be at least the
    ''' largest option count, or LoadOptionType runs past oType. FindSLCounter returns such a value
    ''' but does not assign it.
    ''' </summary>
    Public SLCounter As Integer
    Private SLCounter_Tile As Integer
    Private SLCounter_AddOn As Integer

    ''' <summary>
    ''' Besides returning the larger of the tile and add-on maxima, this caches both in
    ''' SLCounter_Tile and SLCounter_AddOn. LoadItemType uses those caches to blank trailing option
    ''' rows, so call this first. Example: tiles 3 and add-ons 5 return 5.
    ''' </summary>
    Public Function FindSLCounter() As Integer

        SLCounter_Tile = SLTableCounter()
        SLCounter_AddOn = SLTableCounter(True)

        If SLCounter_Tile > SLCounter_AddOn Then
            Return SLCounter_Tile
        Else
            Return SLCounter_AddOn
        End If
    End Function


    ''' <summary>
    ''' Stacking rows read their special data from cPanel and tile rows from cTile, both using the
    ''' same index i.
    ''' </summary>
    Private Sub LoadSpecialType(ByVal i As Integer, ByVal special As Boolean, Optional ByVal IsAddon As Boolean = False)

        If IsAddon Then
            sType.Special = special
            sType.IXX = cPanel(i).Special.sPartnumber
            sType.INL = cPanel(i).Special.sSIFNote
            sType.INE = cPanel(i).Special.sReportNote
        Else
            sType.Special = special
            sType.IXX = cTile(i).Specials.sPartnumber
            sType.INL = cTile(i).Specials.sSIFNote
            sType.INE = cTile(i).Specials.sReportNote
        End If
    End Sub


    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, ByVal vt As Integer, ByVal sd As Integer, ByVal H As String, Optional ByVal placeHold As Boolean = False, Optional ByVal Stacking As Boolean = False, Optional ByVal Special As Boolean = False)

        ' The count is incremented before the ReDim, so the first call creates iType(0).
        itemTypeCount += 1

        ReDim Preserve iType(itemTypeCount)

        LoadSpecialType(I, Special, Stacking)

        If Not Stacking Then

            ' oType is refilled only when this tile has options. Otherwise SO is set to Nothing
            ' below, so stale oType rows are never copied.
            If cTile(I).TileON_Counter > 0 Then
                LoadOptionType(I)
            End If

            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                If Not Special Then
                    ' Assigning Nothing to a structure field gives its default value: Special is
                    ' False and the strings are Nothing.
                    .SP = Nothing
                Else
                    .SP = sType
                End If
                .IOR = vt
                .ISD = sd
                .IHT = H
                .IFR = ""
                .IFS = ""
                .IMG = ""
                .ICG = ""
                ' A placeholder row never carries options, even when oType was just loaded for it.
                If placeHold Then
                    .SO = Nothing
                Else
                    If cTile(I).TileON_Counter > 0 Then
                        ' SO gets SLCounter+1 slots. Slot 0 stays empty, and slots past this row's
                        ' cached maximum stay empty too. Example: with SLCounter 5 and
                        ' SLCounter_Tile 3, SO(1) to SO(3) are copied and SO(4) and SO(5) stay
                        ' empty.
                        ReDim .SO(SLCounter)
                        For SL = 1 To SLCounter
                            If SL > SLCounter_Tile Then
                                .SO(SL) = Nothing
                            Else
                                .SO(SL) = oType(SL)
                            End If
                        Next
                    Else
                        .SO = Nothing
                    End If
                End If
                .itEND = "IT"
            End With
        Else

            ' This branch mirrors the tile branch but uses cPanel(I).FrameON_Counter and the
            ' add-on maximum.
            If cPanel(I).FrameON_Counter > 0 Then
                LoadOptionType(I, True)
            End If

            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                If Not Special Then
                    .SP = Nothing
                Else
                    .SP = sType
                End If
                .IOR = vt
                .ISD = sd
                .IHT = H
                .IFR = ""
                .IFS = ""
                .IMG = ""
                .ICG = ""
                If placeHold Then
                    .SO = Nothing
                Else
                    If cPanel(I).FrameON_Counter > 0 Then
                        ReDim .SO(SLCounter)
                        For SL = 1 To SLCounter
                            If SL > SLCounter_AddOn Then
                                .SO(SL) = Nothing
                            Else
                                .SO(SL) = oType(SL)
                            End If
                        Next
                    Else
                        .SO = Nothing
                    End If
                End If
                .itEND = "IT"
            End With
        End If

    End Sub

    Public Sub SortItemTypeStructure()
        ' Array.Sort orders rows through ItemType.CompareTo, ascending by IOR and then by ISD. It
        ' throws ArgumentNullException if no row has been loaded.
        Array.Sort(iType)
    End Sub
    ''' <summary>
    ''' This returns the largest option count among placed tiles 0 to 14, or among visible add-on
    ''' panels when Stacking is set. It returns 0 when none has options.
    ''' </summary>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer

        Dim SLCounter_localized As Integer
        Dim ShortCount As Integer
        Dim iFirstPanel As Integer
        Dim b As Integer

        ShortCount = 0

        If Not Stacking Then
            For b = 0 To 14

                With cTile(b)
                    If .Placed = True Then
                        If Not .TileON_Counter > 0 Then
                            'the tile has no option values, so go on to the next tile
                        Else

                            SLCounter_localized = .TileON_Counter

                            If SLCounter_localized > ShortCount Then
                                ShortCount = SLCounter_localized
                            End If
                        End If
                    End If
                End With
            Next

        Else
            ' Slot 0 is never scanned. Example: if cPanel(0) has type Standard, slots 1 and 2 are
            ' scanned; if it is PT_None, only slot 2 is scanned.
            If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then
                iFirstPanel = 1 'added 3-24-2007 to account for the incorrect SLTableCounter calculation (4 instead of 3)
            Else
                iFirstPanel = 2
            End If
            For b = iFirstPanel To 2
                With cPanel(b)
                    If .Visible = True Then
                        If Not .FrameON_Counter > 0 Then
                            'the panel has no option values, so go on to the next panel
                        Else

                            SLCounter_localized = .FrameON_Counter

                            If SLCounter_localized > ShortCount Then
                                ShortCount = SLCounter_localized
                            End If
                        End If
                    End If
                End With
            Next

        End If
        SLTableCounter = ShortCount

    End Function


    Private Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)

        Dim Gx As Integer
        Dim OLx As Integer
        Dim SL As Integer = 1

        ' Reallocating oType clears earlier rows. SL starts at 1, leaving oType(0) empty to match
        ' SO.
        ReDim oType(SLCounter)

        If Not Stacking Then
            With cTile(I)

                ' Rows are flattened group by group. Example: two groups with 2 and 1 levels give
                ' oType(1)=(1,1) with ISL "0", oType(2)=(1,2) with ISL "1", and oType(3)=(2,1)
                ' with ISL "0".
                For Gx = 1 To .GTable_Counter
                    For OLx = 1 To .TileON_Level(Gx)
                        oType(SL).ISL = CStr(OLx - 1)
                        oType(SL).IOG = .sifData.OGs(Gx, OLx)
                        oType(SL).ION = .sifData.ONs(Gx, OLx)
                        oType(SL).IOD = .sifData.ODs(Gx, OLx)
                        oType(SL).IOP = .sifData.OLs(Gx, OLx)
                        oType(SL).soEND = "ISL"
                        SL += 1
                    Next
                Next Gx
            End With
        Else
            ' In add-on mode the level counts come from FrameON_Level instead of TileON_Level.
            ' GTable_Counter and sifData are read the same way as for tiles.
            With cPanel(I)

                For Gx = 1 To .GTable_Counter
                    For OLx = 1 To .FrameON_Level(Gx)
                        oType(SL).ISL = CStr(OLx - 1)
                        oType(SL).IOG = .sifData.OGs(Gx, OLx)
                        oType(SL).ION = .sifData.ONs(Gx, OLx)
                        oType(SL).IOD = .sifData.ODs(Gx, OLx)
                        oType(SL).IOP = .sifData.OLs(Gx, OLx)
                        oType(SL).soEND = "ISL"
                        SL += 1
                    Next
                Next Gx
            End With
        End If 'PANEL/ADD-ON SECTION

    End Sub
End Class
