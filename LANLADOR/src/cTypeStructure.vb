''' <summary>
''' Builds the item records for export. Each LoadItemType call appends one ItemType taken from a
''' tile or a stack-on panel, with an optional special note and option levels copied from the oType
''' scratch array, and SortItemTypeStructure then orders them. Call FindSLCounter and store its
''' result in SLCounter before loading any items, because SLCounter sizes every option array.
''' </summary>
Public Class cTypeStructure

    ''' <summary>
    ''' Grows by one with each LoadItemType call. itemTypeCount starts at -1, so the first item
    ''' lands at index 0 and the count always equals the last valid index.
    ''' </summary>
    Public iType() As ItemType
    ''' <summary>
    ''' Scratch array rebuilt by each LoadOptionType call and then copied into items; index 0 is
    ''' never filled.
    ''' </summary>
    Public oType() As OptionType
    ''' <summary>
    ''' Reused for every item. Because SpecialType is a structure, assigning it to an item's SP
    ''' copies the values it holds at that moment.
    ''' </summary>
    Public sType As SpecialType
    Public itemTypeCount As Integer = -1
    ''' <summary>
    ''' Must hold the largest option count of any placed tile or visible panel, because option
    ''' arrays are sized 0 to SLCounter.
    ''' </summary>
    Public SLCounter As Integer
    ''' <summary>
    ''' Set only by FindSLCounter. These two values cap how many oType entries a tile item or an
    ''' add-on item copies.
    ''' </summary>
    Private SLCounter_Tile As Integer
    Private SLCounter_AddOn As Integer

    Public Sub New()
        sortBydeir = Direction.Ascending
    End Sub

    ''' <summary>
    ''' Picks where the special note comes from: the stack-on panel's Special when IsAddon is True,
    ''' otherwise the tile's Specials. It runs for every item, even when special is False, and
    ''' overwrites sType each time.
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

    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, _
                        ByVal vt As Integer, ByVal sd As Integer, ByVal H As String, _
                        Optional ByVal placeHold As Boolean = False, _
                        Optional ByVal Stacking As Boolean = False, Optional ByVal Special As Boolean = False)


        itemTypeCount = itemTypeCount + 1
        ReDim Preserve iType(itemTypeCount)
        Dim OptionUsed As Integer
        LoadSpecialType(I, Special, Stacking)
        If Stacking = False Then
            ' Options are loaded into oType before the record is filled, so the copy below sees
            ' this tile's values.
            If cTile(I).TileON_Counter > 0 Then
                LoadOptionType(I)
            End If
            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                'Special / Option Note
                If Special = False Then
                    .SP = Nothing
                Else
                    .SP = sType
                End If
                '---
                .IOR = vt
                .ISD = sd
                .IHT = H
                .IFR = ""
                .IFS = ""
                .IMG = ""
                .ICG = ""
                ' A placeholder item carries no options even if the tile has some, although oType
                ' was still refilled above.
                If placeHold Then
                    .SO = Nothing
                Else
                    If cTile(I).TileON_Counter > 0 Then

                        ' For example, with SLCounter 5 and SLCounter_Tile 3, SO gets indices 0 to
                        ' 5. SO(1) to SO(3) come from oType, SO(4) and SO(5) are reset to default
                        ' values, and SO(0) stays at its default.
                        ReDim .SO(SLCounter)

                        For OptionUsed = 1 To SLCounter
                            If OptionUsed > SLCounter_Tile Then
                                .SO(OptionUsed) = Nothing
                            Else
                                .SO(OptionUsed) = oType(OptionUsed)
                            End If
                        Next

                    Else
                        .SO = Nothing
                    End If
                End If
                .itEND = "IT"
            End With
        Else
            ' Same steps as the tile branch, but it reads the panel's FrameON_Counter and caps the
            ' copy at SLCounter_AddOn.
            If cPanel(I).FrameON_Counter > 0 Then
                LoadOptionType(I, True)
            End If
            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                'Special Note
                If Special = False Then
                    .SP = Nothing
                Else
                    .SP = sType
                End If
                '---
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
                        For OptionUsed = 1 To SLCounter
                            If OptionUsed > SLCounter_AddOn Then
                                .SO(OptionUsed) = Nothing
                            Else
                                .SO(OptionUsed) = oType(OptionUsed)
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
        ' Array.Sort uses ItemType.CompareTo, which orders by IOR and then by ISD, both ascending.
        ' Load at least one item first, because Array.Sort throws on Nothing. The sort is not
        ' stable, so items equal on both keys may change places.
        System.Array.Sort(iType)
    End Sub

    Public Enum Direction
        Descending = -1
        Ascending = 1
    End Enum
    Private myDirection As Direction
    Public Property sortBydeir() As Direction
        Get
            Return myDirection
        End Get
        Set(ByVal vNewValue As Direction)
            myDirection = vNewValue
        End Set
    End Property

    ''' <summary>
    ''' For example, a largest tile count of 3 and a largest panel count of 5 gives 5. The result is
    ''' only returned, so the caller must assign it to SLCounter.
    ''' </summary>
    Public Function FindSLCounter() As Integer
        SLCounter_Tile = SLTableCounter()
        SLCounter_AddOn = SLTableCounter(True)
        If SLCounter_Tile > SLCounter_AddOn Then
            FindSLCounter = SLCounter_Tile
        Else
            FindSLCounter = SLCounter_AddOn
        End If
    End Function

    ''' <summary>
    ''' The function name is used as the running maximum, starting at 0. The result is 0 when no
    ''' placed tile (slots 0 to 14) and no visible stack-on (slots 1 to 4) has options.
    ''' </summary>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer
        Dim I As Integer
        Dim Counter As Integer
        If Stacking = False Then
            For I = 0 To 14
                With cTile(I)
                    If .Placed Then
                        If .TileON_Counter > 0 Then
                            Counter = .TileON_Counter

                            If Counter > SLTableCounter Then
                                SLTableCounter = Counter
                            End If
                        End If
                    End If
                End With
            Next
        Else
            For I = 1 To 4
                With cPanel(I)
                    If .Visible Then
                        If .FrameON_Counter > 0 Then
                            Counter = .FrameON_Counter

                            If Counter > SLTableCounter Then
                                SLTableCounter = Counter
                            End If
                        End If
                    End If
                End With
            Next
        End If
    End Function

    Public Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)
        Dim GTableCounter As Integer
        ' This local loop variable hides the SLTableCounter function inside this method.
        Dim SLTableCounter As Integer
        Dim OptionsUsed As Integer = 1
        ' oType is reallocated here, which drops its previous entries. Entries are written from
        ' index 1 upward, one per level of each group, so the total of levels over all groups must
        ' not exceed SLCounter or the write throws.
        ReDim oType(SLCounter)

        If Stacking = False Then
            With cTile(I)
                For GTableCounter = 1 To .GTable_Counter
                    For SLTableCounter = 1 To .TileON_Level(GTableCounter)
                        ' ISL is zero-based. For example, if group 1 has 2 levels and group 2 has
                        ' one, oType(1) to oType(3) get ISL "0", "1" and "0", each paired with the
                        ' sifData entries for that group and level.
                        oType(OptionsUsed).ISL = CStr(SLTableCounter - 1)
                        oType(OptionsUsed).IOG = .sifData.OGs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).ION = .sifData.ONs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).IOD = .sifData.ODs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).IOP = .sifData.OLs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).soEND = "ISL"
                        OptionsUsed = OptionsUsed + 1
                    Next
                Next
            End With
        Else
            With cPanel(I)
                For GTableCounter = 1 To .GTable_Counter
                    For SLTableCounter = 1 To .FrameON_Level(GTableCounter)
                        oType(OptionsUsed).ISL = CStr(SLTableCounter - 1)
                        oType(OptionsUsed).IOG = .sifData.OGs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).ION = .sifData.ONs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).IOD = .sifData.ODs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).IOP = .sifData.OLs(GTableCounter, SLTableCounter)
                        oType(OptionsUsed).soEND = "ISL"
                        OptionsUsed = OptionsUsed + 1
                    Next
                Next
            End With

        End If


    End Sub

    Public Structure OptionType       'options structure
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

#Region "Item Type Structure"
    Structure ItemType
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

        ''' <summary>
        ''' Orders by IOR, and by ISD when IOR is equal. For example, IOR 2 with ISD 1 against IOR 2
        ''' with ISD 3 returns -1, so the first item sorts earlier. obj must be an ItemType or the
        ''' CType throws.
        ''' </summary>
        Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
            ' Compare object to self.
            Dim q As ItemType = CType(obj, ItemType)
            Dim compareId As Integer = Me.IOR.CompareTo(q.IOR)
            If compareId = 0 Then
                compareId = Me.ISD.CompareTo(q.ISD)
            End If
            Return compareId
        End Function
    End Structure
#End Region

End Class
