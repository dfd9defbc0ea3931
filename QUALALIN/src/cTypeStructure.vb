Public Class cTypeStructure

    ''' <summary>
    ''' This array grows by one element on each LoadItemType call and stays Nothing until the first
    ''' item is loaded.
    ''' </summary>
    Public iType() As ItemType
    Public oType() As OptionType
    Public sType As SpecialType
    ''' <summary>
    ''' Starts at -1 so the first LoadItemType call puts its item at index 0. After that it holds
    ''' the index of the last item, which is one less than the item count.
    ''' </summary>
    Public itemTypeCount As Integer = -1
    ''' <summary>
    ''' Sets the upper index of every item's SO array. LoadItemType reads it as it stands, so it
    ''' must be assigned before items are loaded; FindSLCounter returns a value for it but does not
    ''' assign it.
    ''' </summary>
    Public SLCounter As Integer
    ''' <summary>
    ''' Set only by FindSLCounter. Until that runs it is 0, and LoadItemType leaves every tile
    ''' option slot Nothing.
    ''' </summary>
    Private SLCounter_Tile As Integer
    Private SLCounter_AddOn As Integer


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
    ''' Also stores both counts in the private fields that LoadItemType uses as cut-offs, so it must
    ''' run before items are loaded. It returns the larger of the two counts.
    ''' </summary>
    Public Function FindSLCounter() As Integer
        SLCounter_Tile = SLTableCounter(False)
        SLCounter_AddOn = SLTableCounter(True)

        If SLCounter_Tile > SLCounter_AddOn Then Return SLCounter_Tile
        Return SLCounter_AddOn

    End Function

    Private Sub LoadSpecialType(ByVal i As Integer, ByVal special As Boolean)
        sType.Special = special
        sType.IXX = cTile(i).Specials.sPartnumber
        sType.INL = cTile(i).Specials.sSIFNote
        sType.INE = cTile(i).Specials.sReportNote
    End Sub

    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, ByVal vt As Integer, ByVal sd As Integer, ByVal H As String, Optional ByVal placeHold As Boolean = False, Optional ByVal Stacking As Boolean = False, Optional ByVal Special As Boolean = False)
        itemTypeCount = itemTypeCount + 1

        'copy the array to a new array that is one member larger
        ReDim Preserve iType(itemTypeCount)
        ' sType is shared scratch data overwritten on every call. The .SP = sType assignments
        ' below copy the structure, so later calls do not change items already loaded.
        LoadSpecialType(I, Special)

        If Stacking = False Then
            If cTile(I).TileON_Counter > 0 Then
                ' Refills oType from this tile before its entries are copied into SO below.
                LoadOptionType(I)
            End If
            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                If Special = False Then
                    ' Assigning Nothing to a structure gives its default value: Special is False
                    ' and the strings are null.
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
                ElseIf cTile(I).TileON_Counter > 0 Then
                    ' SO gets indices 0 to SLCounter, the same length for every item, and index 0
                    ' is never filled. Example: SLCounter 5 and SLCounter_Tile 3 give SO(1) to
                    ' SO(3) copied from oType, with SO(4) and SO(5) left Nothing.
                    ReDim iType(itemTypeCount).SO(SLCounter)
                    For T As Integer = 1 To SLCounter
                        If T > SLCounter_Tile Then
                            .SO(T) = Nothing
                        Else
                            ' OptionType is a structure, so this copies the values. The next
                            ' LoadOptionType call rewrites oType without touching this item.
                            .SO(T) = oType(T)
                        End If
                    Next
                Else
                    .SO = Nothing
                End If
                .itEND = "IT"
            End With
        Else
            If cPanel(I).FrameON_Counter > 0 Then
                LoadOptionType(I, True)
            End If
            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                If Special = False Then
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
                ElseIf cPanel(I).FrameON_Counter > 0 Then
                    ReDim iType(itemTypeCount).SO(SLCounter)
                    For T As Integer = 1 To SLCounter
                        If T > SLCounter_AddOn Then
                            .SO(T) = Nothing
                        Else
                            .SO(T) = oType(T)
                        End If
                    Next
                Else
                    .SO = Nothing
                End If
                .itEND = "IT"
            End With
        End If
    End Sub

    Public Sub SortItemTypeStructure()
        ' Sorting relies on ItemType.CompareTo and throws if no item has been loaded, because
        ' iType is still Nothing. Array.Sort is not stable, so items with equal IOR and ISD may
        ' swap places.
        Array.Sort(iType)
    End Sub

    Public Structure ItemType
        Implements IComparable
        Public IT As String
        Public ITP As String
        Public ITD As String
        Public SP As SpecialType
        Public IOR As Integer
        Public ISD As Integer
        Public IHT As String
        Public IFR As String
        Public IFS As String
        Public IMG As String
        Public ICG As String
        Public SO() As OptionType
        Public itEND As String

        Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
            Dim other As ItemType = CType(obj, ItemType)
            ' Items are ordered by IOR, then by ISD, both ascending. Example: (IOR 2, ISD 1) sorts
            ' before (2, 3), which sorts before (3, 0).
            Dim temp As Integer = IOR.CompareTo(other.IOR)
            If temp <> 0 Then
                Return temp
            End If
            Return ISD.CompareTo(other.ISD)
        End Function

    End Structure

    Public Enum Direction As Integer
        Descending = -1
        Ascending = 1
    End Enum

    ''' <summary>
    ''' With Stacking False, it returns the largest TileON_Counter among placed tiles in cTile(0) to
    ''' cTile(11); with Stacking True, the add-on window cPanel(1)'s FrameON_Counter when it is
    ''' visible. The result is 0 when nothing placed has options.
    ''' </summary>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer
        Dim i As Integer
        Dim highest As Integer
        If Stacking = False Then
            For i = 0 To 11
                With cTile(i)
                    If .Placed Then
                        If .TileON_Counter > 0 Then
                            Dim a As Integer = .TileON_Counter
                            If a > highest Then highest = a
                        End If
                    End If
                End With
            Next
        Else
            With cPanel(1)
                If .Visible Then
                    If .FrameON_Counter > highest Then highest = .FrameON_Counter
                End If
            End With
        End If
        Return highest
    End Function

    Private Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)
        Dim L As Integer
        Dim n As Integer
        Dim a As Integer = 1
        ' ReDim without Preserve clears the array, so nothing from the previous item remains.
        ' Entries are written from index 1, leaving index 0 unused.
        ReDim oType(SLCounter)
        If Stacking = False Then
            With cTile(I)
                ' Flattens the two-dimensional sifData, by level L and position n, into
                ' consecutive oType slots from 1, with ISL set to the zero-based position within
                ' its level. Example: two levels with TileON_Level 2 and 1 give oType(1) ISL "0"
                ' and oType(2) ISL "1" from level 1, then oType(3) ISL "0" from level 2.
                For L = 1 To .GTable_Counter
                    For n = 1 To .TileON_Level(L)
                        oType(a).ISL = CStr(n - 1)
                        oType(a).IOG = .sifData.OGs(L, n)
                        oType(a).ION = .sifData.ONs(L, n)
                        oType(a).IOD = .sifData.ODs(L, n)
                        oType(a).IOP = .sifData.OLs(L, n)
                        oType(a).soEND = "ISL"
                        a = a + 1
                    Next
                Next
            End With
        Else
            With cPanel(I)
                ' Applies the same flattening to the panel's frame options, bounded by
                ' FrameON_Level for each level.
                For L = 1 To .GTable_Counter
                    For n = 1 To .FrameON_Level(L)
                        oType(a).ISL = CStr(n - 1)
                        oType(a).IOG = .sifdata.OGs(L, n)
                        oType(a).ION = .sifdata.ONs(L, n)
                        oType(a).IOD = .sifdata.ODs(L, n)
                        oType(a).IOP = .sifdata.OLs(L, n)
                        oType(a).soEND = "ISL"
                        a = a + 1
                    Next
                Next
            End With
        End If
    End Sub

    Public Structure OptionType
        Public ISL As String
        Public IOG As String
        Public ION As String
        Public IOD As String
        Public IOP As String
        Public soEND As String
    End Structure

    Public Structure SpecialType
        Public Special As Boolean
        Public IXX As String
        Public INL As String
        Public INE As String
    End Structure


End Class
