Option Strict On
''' <summary>
''' Builds the iType array of item records from cTile or cPanel data, and each record carries a
''' padded copy of its option grid. FindSLCounter must run and SLCounter must be set before any
''' LoadItemType call. SortItemTypeStructure then orders the finished array.
''' </summary>
Public Class cTypeStructure

#Region "Structures and Enumeration"
    ''' <summary>
    ''' One item record. IComparable lets Array.Sort order items by IOR and then by ISD.
    ''' </summary>
    Structure ItemType 'Structure of the Items
        Implements IComparable

        Public IT As String '             <IT>                                                          
        Public ITP As String '              <ITP>PartNumber</ITP>                                       
        Public ITD As String '              <ITD>Description</ITD>                                       
        '------------Sort Data-----------
        '   ITF? == First field, use
        '   ITS? == Second field, use
        '--------------------------------
        Public IOR As Integer '              <ITOD1>Order</ITOD1>                                       IOR? <-> IFR?
        Public ISD As Integer '              <ITOD2>Side</ITOD2>                                        ISD? <-> IFS?
        '--------------------------------
        Public IHT As String '              <IHT>Height</IHT>
        Public IFR As String '              <IFR>FRamePosition</IFR>                                      IFR? <-> IOR?
        Public IFS As String '              <IFS>frameSubData</IFS>                                       IFS? <-> ISD?
        Public IMG As String '              <IMG>PathToRepresentationExternal</IMG>
        Public ICG As String '              <ICG>GenericColumnGroup</ICG>
        '---Option nested in side element----
        Public SO As cTypeStructure.OptionType()  'Sub Option, contains one option in its position in the option table 'of a side element record in the XML file
        '------------------------------------
        Public itEND As String '               IT>                                                           
        ''' <summary>
        ''' Orders by IOR first and uses ISD only to break ties. For example, (IOR 2, ISD 1) sorts
        ''' after (IOR 2, ISD 0) but before (IOR 3, ISD 0). obj must be an ItemType or the cast
        ''' throws.
        ''' </summary>
        Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo

            Dim other As ItemType = CType(obj, ItemType)

            Dim comparison As Integer

            'Sort the heirarchy as ordered
            comparison = IOR.CompareTo(other.IOR)

            'sort, if items are the same ordered then sort by the Side element
            If comparison <> 0 Then
                Return comparison
            End If

            comparison = ISD.CompareTo(other.ISD)
            Return comparison
        End Function 'CompareTo
    End Structure
    ''' <summary>
    ''' One cell of the flattened option grid, where ISL holds the zero-based column as text.
    ''' LoadOptionType sets soEND to "ISL", while padding slots created in LoadItemType leave every
    ''' field Nothing.
    ''' </summary>
    Structure OptionType 'Structure of the Options
        '-------------GridItem info-------------------
        Public ISL As String '               <ISL>  SLayer                                        
        Public IOG As String '               <IOG>   Group                                        
        Public ION As String '               <ION>   Number                                             
        Public IOD As String '               <IOD>   Description                                        
        Public IOP As String '               <IOP>   MutuallyExclusivePartNumbers
        '-------------------End of Option info----------
        Public soEND As String '            The end position of the option info

    End Structure
    Enum Direction As Integer
        Descending = -1
        Ascending = 1
    End Enum
#End Region

#Region "Delerations and Property Procedures"
    ''' <summary>
    ''' Grows by one element per LoadItemType call through ReDim Preserve, which keeps earlier
    ''' records. Valid indices run from 0 to itemTypeCount.
    ''' </summary>
    Public iType() As ItemType
    ''' <summary>
    ''' Scratch table that every LoadOptionType call rebuilds. Slot 0 is never filled, so options
    ''' start at index 1.
    ''' </summary>
    Public oType() As OptionType
    ''' <summary>
    ''' Starts at -1 so that the first LoadItemType call writes index 0.
    ''' </summary>
    Public itemTypeCount As Integer = -1   'Calculates the array index of items
    ''' <summary>
    ''' Width of every item's SO array. LoadOptionType sizes oType by it, so it must be at least the
    ''' largest option count of the tile or panel being loaded, which FindSLCounter returns.
    ''' </summary>
    Public SLCounter As Integer 'stores the number of columns that for all the options.

    'Sorting info
    Private SLCounter_Tile As Integer
    ''' <summary>
    ''' These hold the largest tile option count and the cPanel(1) option count from the last
    ''' FindSLCounter call. LoadItemType copies oType entries only up to these and pads the rest.
    ''' </summary>
    Private SLCounter_AddOn As Integer
    Private myDirection As Direction

    Public Sub New()
        sortBydeir = Direction.Ascending
    End Sub

    Property sortBydeir() As Direction
        Get
            Return myDirection
        End Get
        Set(ByVal value As Direction)
            myDirection = value
        End Set
    End Property

#End Region

#Region "Creates Structures to hold item and option data"
    ''' <summary>
    ''' Refreshes both per-mode maxima and returns the larger one; for example, a tile maximum of 4
    ''' and an add-on maximum of 6 give 6. The result is not stored in SLCounter here.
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
    ''' Appends one item record for tile I (Stacking False) or panel I (Stacking True), putting tp,
    ''' td, vt, sd and H into ITP, ITD, IOR, ISD and IHT. With placeHold, SO stays Nothing, although
    ''' the option table is still rebuilt when the element has options.
    ''' </summary>
    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, ByVal vt As Integer, ByVal sd As Integer, ByVal H As String, Optional ByVal placeHold As Boolean = False, Optional ByVal Stacking As Boolean = False)

        itemTypeCount += 1
        ReDim Preserve iType(itemTypeCount)

        If Stacking = False Then
            'If there are on item options then load the options for the item type
            If cTile(I).TileON_Counter > 0 Then
                ' Rebuilds oType from this tile's grid before the record below copies from it.
                LoadOptionType(I)
            End If

            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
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
                    'if the item has options
                    If cTile(I).TileON_Counter > 0 Then
                        'option types are stored within the item record
                        'Where is sub option type which stores the individual options
                        'Note that nested inside the item type is an array of the type Options()
                        ReDim iType(itemTypeCount).SO(SLCounter)

                        ' SO is sized 0 to SLCounter, and slot 0 is left empty. Slots up to
                        ' SLCounter_Tile take a value copy of oType and the rest get an empty
                        ' OptionType. For example, SLCounter 6 and SLCounter_Tile 4 give four
                        ' copied slots and two blank ones, so every item has the same column
                        ' count.
                        For s As Integer = 1 To SLCounter
                            If s > SLCounter_Tile Then
                                iType(itemTypeCount).SO(s) = New OptionType
                            Else
                                iType(itemTypeCount).SO(s) = oType(s)
                            End If
                        Next s
                    Else
                        .SO = Nothing
                    End If
                End If
                .itEND = "IT"
            End With
        Else
            'If there are on item options then load the options for the item type
            If cPanel(I).FrameON_Counter > 0 Then
                ' Stacking mode reads cPanel(I). SLTableCounter measured only cPanel(1), so
                ' SLCounter_AddOn reflects that panel.
                LoadOptionType(I, Stacking)
            End If

            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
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
                    'if the item has options
                    If cPanel(I).FrameON_Counter > 0 Then
                        'option types are stored within the item record
                        'Where is sub option type which stores the individual options
                        'Note that nested inside the item type is an array of the type Options()
                        ReDim iType(itemTypeCount).SO(SLCounter)

                        ' Same padding as the tile branch, but bounded by SLCounter_AddOn.
                        For s As Integer = 1 To SLCounter
                            If s > SLCounter_AddOn Then
                                iType(itemTypeCount).SO(s) = New OptionType
                            Else
                                iType(itemTypeCount).SO(s) = oType(s)
                            End If
                        Next s
                    Else
                        .SO = Nothing
                    End If
                End If
                .itEND = "IT"
            End With
        End If 'If Stacking is False Then
    End Sub 'LoadItemType
    ''' <summary>
    ''' Sorts ascending by IOR and then ISD through ItemType.CompareTo. Array.Sort throws if no item
    ''' has been loaded yet, because iType is then Nothing.
    ''' </summary>
    Public Sub SortItemTypeStructure()

        Array.Sort(iType)

    End Sub
    ''' <summary>
    ''' Returns the largest option count, or 0 when nothing qualifies. Tile mode scans cTile(0) to
    ''' cTile(20) and counts only placed tiles; stacking mode looks only at cPanel(1) and counts it
    ''' only when Visible. For example, placed tiles with 2, 5 and 3 options give 5.
    ''' </summary>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer

        Dim I As Integer
        Dim Value As Integer
        Dim Max As Integer

        If Not Stacking Then
            'Finds the maximum number of options in the type
            For I = 0 To 20
                With cTile(I)
                    If .Placed Then
                        If .TileON_Counter > 0 Then
                            Value = .TileON_Counter
                            If Value > Max Then
                                Max = Value
                            End If
                        End If
                    End If
                End With
            Next I
            'when mode is mStack
        Else
            With cPanel(1)
                If .Visible Then
                    If .FrameON_Counter > 0 Then
                        Value = .FrameON_Counter
                        If Value > Max Then
                            Max = Value
                        End If
                    End If
                End If
            End With
        End If

        Return Max

    End Function
    ''' <summary>
    ''' Flattens the group-by-level grid row by row into oType starting at slot 1. For example,
    ''' group 1 with 2 levels and group 2 with 1 level give ISL "0", "1", "0" in slots 1 to 3. The
    ''' total of all levels must not exceed SLCounter, or the index runs past the array.
    ''' </summary>
    Public Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)
        '                     ^^^^^^^^^^^
        ' Stacking = False [false is default] == tile data is used.
        ' Stacking = True  [tile data is NOT used, instead panel data is used] 
        Dim level As Integer
        Dim group As Integer
        Dim O_Counter As Integer = 1
        ' A fresh array on each call, so options from the previous element never carry over.
        ReDim oType(SLCounter)
        'if AddOn
        If Stacking = False Then
            With cTile(I)
                For group = 1 To .GTable_Counter 'number of rows (one for ON and one for OD)
                    For level = 1 To .TileON_Level(group) 'Level =Columns
                        ' ISL is zero-based, while level counts from 1.
                        oType(O_Counter).ISL = CStr(level - 1)
                        oType(O_Counter).IOG = .sifData.OGs(group, level)
                        oType(O_Counter).ION = .sifData.ONs(group, level)
                        oType(O_Counter).IOD = .sifData.ODs(group, level)
                        oType(O_Counter).IOP = .sifData.OLs(group, level)
                        oType(O_Counter).soEND = "ISL"
                        O_Counter += 1
                    Next level
                Next group
            End With
        Else
            With cPanel(I)
                For group = 1 To .GTable_Counter 'number of rows (one for ON and one for OD)
                    For level = 1 To .FrameON_Level(group) 'Level =Columns
                        oType(O_Counter).ISL = CStr(level - 1)
                        oType(O_Counter).IOG = .sifData.OGs(group, level)
                        oType(O_Counter).ION = .sifData.ONs(group, level)
                        oType(O_Counter).IOD = .sifData.ODs(group, level)
                        oType(O_Counter).IOP = .sifData.OLs(group, level)
                        oType(O_Counter).soEND = "ISL"
                        O_Counter += 1
                    Next level
                Next group
            End With
        End If

    End Sub
#End Region

End Class 'cTypeStructure
