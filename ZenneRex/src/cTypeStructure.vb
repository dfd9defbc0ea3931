#Region " Option Statements "
Option Explicit On
Option Strict On
#End Region

''' <summary>
''' Holds type data for each Part Number
''' </summary>
Public Class cTypeStructure
#Region " IT (ITEM) STRUCTURE "
	''' <summary>
	''' One item record for the ordering file. Records are kept in iType, ordered by IOR and then
	''' ISD, and carry their sellable options in SO.
	''' </summary>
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

        ''' <summary>
        ''' Orders records by IOR first and uses ISD only to break ties, so records with IOR 2/ISD 5
        ''' and IOR 2/ISD 3 compare as positive and the ISD 3 record sorts first. Array.Sort in
        ''' SortItemTypeStructure relies on this. CType throws if obj is not an ItemType.
        ''' </summary>
        Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
            Dim retval As Integer
            Dim ComparePart As cTypeStructure.ItemType = CType(obj, cTypeStructure.ItemType)

            retval = Me.IOR.CompareTo(ComparePart.IOR)
            If retval = 0 Then
                retval = Me.ISD.CompareTo(ComparePart.ISD)
                Return retval
            Else
                Return retval
            End If
        End Function
	End Structure
#End Region

#Region " IXX SPECIAL ITEM STRUCTURE "
	Public Structure SpecialType
		Public Special As Boolean
		Public IXX As String
		Public INL As String
		Public INE As String
	End Structure
#End Region

#Region " SO (SELLABLE OPTION) STRUCTURE "
	''' <summary>
	''' One row of a sellable option table. LoadOptionType fills these in order, and LoadItemType
	''' copies them into an item's SO array starting at index 1.
	''' </summary>
	Public Structure OptionType
		Public ISL As String		'IT()-SO()-SL
		Public IOG As String		'IT()-SO()-OG
		Public ION As String		'IT()-SO()-ON
		Public IOD As String	 	'IT()-SO()-OD
		Public IOP As String	 	'IT()-SO()-OP
		Public soEND As String
	End Structure
#End Region

#Region " PROPERTIES "

	''' <summary>
	''' Starts at -1 so that the first LoadItemType call raises it to 0 and writes iType(0). It is
	''' always the highest valid index in iType, not the number of records.
	''' </summary>
	Public itemTypeCount As Integer = -1
	Public iType() As ItemType

	'Index refers to IT() in SIF File ---> IT(0), IT(1), IT(2), ....etc. 
	' first part # is 0-based. If we have an Item No. - 4 Panels ; first panel is IT(0), second panel is IT(1) and so on.

	Private myDirection As Direction
	'GTable counter
	Public SLCounter As Integer

	''' <summary>
	''' These hold the largest tile and stack-on option counts from the last FindSLCounter call.
	''' LoadItemType uses them to decide which SO slots take values from oType and which stay blank,
	''' so FindSLCounter has to run before items are loaded.
	''' </summary>
	Private SLCounter_Tile As Integer
	Private SLCounter_AddOn As Integer
	'IT OptionType Structure
	Public oType() As OptionType
	'IT SpecialType Structure
	Public sType As SpecialType

#End Region

#Region " FUNCTIONS "

	Public Sub New()
		sortBydeir = Direction.Ascending
	End Sub

	Public Enum Direction
		Descending = -1
		Ascending = 1
	End Enum

	Public Property sortBydeir() As Direction
		Get
			Return myDirection
		End Get
		Set(value As Direction)
			myDirection = value
		End Set
	End Property

	'SLCounter
	Public Function FindSLCounter() As Integer
		'search for largest SL Table
		SLCounter_Tile = SLTableCounter()
		' Both counts are cached before the larger one is returned. For example, if the largest
		' tile has 4 options and the largest stack-on has 6, the result is 6, and SLCounter_Tile =
		' 4 and SLCounter_AddOn = 6 stay in place for LoadItemType.
		SLCounter_AddOn = SLTableCounter(True)
		If SLCounter_Tile > SLCounter_AddOn Then
			Return SLCounter_Tile
		Else
			Return SLCounter_AddOn
		End If

	End Function

    ''' <summary>
    ''' Fills the shared sType from the tile's Specials on every load. LoadItemType copies it into
    ''' the record only when Special is True.
    ''' </summary>
    Private Sub LoadSpecialType(ByVal i As Integer, ByVal special As Boolean)
        sType.Special = special
        sType.IXX = cTile(i).Specials.sCustomerRequest
        sType.INL = cTile(i).Specials.sSIFNote
        sType.INE = cTile(i).Specials.sReportNote
    End Sub
	'LoadItemType
	Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, ByVal vt As Integer, ByVal sd As Integer, ByVal H As String, Optional ByVal placeHold As Boolean = False, Optional ByVal Stacking As Boolean = False, Optional ByVal Special As Boolean = False)
		Dim j As Integer

        ' Each call grows iType by one slot and keeps the earlier records.
        itemTypeCount += 1
        ReDim Preserve iType(itemTypeCount)

        LoadSpecialType(I, Special)

		If Stacking = False Then
			' oType has to be filled from this tile before the SO copy below reads it.
			If cTile(I).TileON_Counter > 0 Then LoadOptionType(I)

			With iType(itemTypeCount)
				.IT = "Item"
				.ITP = tp
				.ITD = td
				If Special = False Then
                    .SP = New SpecialType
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
                    ' SO is indexed 1 to SLCounter, and slot 0 is left at its default value. With
                    ' SLCounter = 6 and SLCounter_Tile = 4, SO(1..4) come from oType and SO(5..6)
                    ' are blank, so every tile item has the same table length. SLCounter must be
                    ' at least this tile's option count, or LoadOptionType runs past the end of
                    ' oType.
                    ReDim iType(itemTypeCount).SO(SLCounter)
                    For j = 1 To SLCounter
                        If j > SLCounter_Tile Then
                            .SO(j) = New OptionType
                        Else
                            .SO(j) = oType(j)
                        End If
                    Next
                Else
                    .SO = Nothing
                End If

                ' Marks the end of the record.
                .itEND = "IT"
            End With
        Else
            ' Same as the tile branch, but option data comes from cPanel(I) frames and the blank
            ' padding starts after SLCounter_AddOn.
            If cPanel(I).FrameON_Counter > 0 Then LoadOptionType(I, True)

            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                If Special = False Then
                    .SP = New SpecialType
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
                    For j = 1 To SLCounter
                        If j > SLCounter_AddOn Then
                            .SO(j) = New OptionType
                        Else
                            .SO(j) = oType(j)
                        End If
                    Next
                Else
                    .SO = Nothing
                End If

                .itEND = "IT"
            End With
        End If
	End Sub
	''' <summary>
	''' Reorders iType in place using CompareTo, so an index saved before sorting may point to a
	''' different record afterwards.
	''' </summary>
	Public Sub SortItemTypeStructure()
		System.Array.Sort(iType)
	End Sub

	'Function to search through all tile/panels......find nu
	Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer
		Dim Index As Integer
		Dim Tct As Integer
		Dim sltcount As Integer
		Dim Start As Integer

		' Tiles 0 to 14 are checked, and only placed tiles with options count. If none qualify,
		' the result is 0.
		If Stacking = False Then 'Push Tiles/Panels
			For Index = 0 To 14
				With cTile(Index)
					'Compare TileON Counters
					If .Placed = True AndAlso .TileON_Counter > 0 Then
						Tct = .TileON_Counter
						If Tct > sltcount Then
							sltcount = Tct
						End If
					End If
				End With
			Next
		Else 'StackOn Tiles/Panels
			'Start index at 2 if no Panel is Selected, 1 if there is a Panel selected in the Type dropdown list
			If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.PT_None Then Start = 1 Else Start = 2

			' Panel slot 0, the base frame, is never counted; slot 1 counts only when slot 0's Type
			' is not PT_None, and the loop never goes past slot 2.
			For Index = Start To 2
				With cPanel(Index)
					'Compare Option Totals
					If .Visible = True AndAlso .FrameON_Counter > 0 Then
						Tct = .FrameON_Counter
						If Tct > sltcount Then sltcount = Tct
					End If
				End With
			Next
		End If

		Return sltcount
	End Function


	'LoadOptionType
	' loads SO() Option structure with data --->  SO() - SL; OG; ON; OD; OP END SO <---- Structure Terminating Values ("END SO") too.
	' SO()-OG and SO()-ON are NOT in the same loop because we want all "OGs" for its entire range before we find each "ON".  They come from different XML "Node Grouping".
	Private Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)
		Dim j As Integer	'Option Table index (j)
		Dim k As Integer	'GTable id (k)
		Dim CurItem As Integer = 1 'Index (i)

		' oType is resized to indexes 0 to SLCounter on every call, which drops the previous
		' item's rows. CurItem starts at 1, so slot 0 stays empty.
		ReDim oType(SLCounter)

		If Stacking = False Then
			With cTile(I)
				' Flattens the option tables in order: all levels of table 1, then table 2, and so
				' on. ISL restarts at "0" in each table. With two tables of 2 and 3 levels, rows 1
				' to 5 get ISL "0","1","0","1","2".
				For j = 1 To .GTable_Counter
					For k = 1 To .TileON_Level(j)
						'Loads the values for the SLtable options in the structure
						oType(CurItem).ISL = CStr(k - 1)
						oType(CurItem).IOG = .sifData.OGs(j, k)
						oType(CurItem).ION = .sifData.ONs(j, k)
						oType(CurItem).IOD = .sifData.ODs(j, k)
						oType(CurItem).IOP = .sifData.OLs(j, k)
						oType(CurItem).soEND = "ISL"
						CurItem += 1
					Next
				Next
			End With
		Else
			With cPanel(I)
				For j = 1 To .GTable_Counter
					For k = 1 To .FrameON_Level(j)
						'Loads the values for the SLtable options in the structure
						oType(CurItem).ISL = CStr(k - 1)
						oType(CurItem).IOG = .sifData.OGs(j, k)
						oType(CurItem).ION = .sifData.ONs(j, k)
						oType(CurItem).IOD = .sifData.ODs(j, k)
						oType(CurItem).IOP = .sifData.OLs(j, k)
						oType(CurItem).soEND = "ISL"
						CurItem += 1
					Next
				Next
			End With
		End If
	End Sub
#End Region
End Class
