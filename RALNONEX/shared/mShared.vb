''' <summary>
''' The state that the shared forms (frmProject, frmPrompt, frmInput, frmPrintSelection,
''' frmProjectExplorer, frmAbout ...) and every builder exchange: the project chosen in frmProject,
''' the current type name, the print selection and the answers of the prompts. Declared once here,
''' so what one part sets is what another reads.
''' </summary>
Public Module mShared

    Public strPanelTypeName, strPanelToptrimDesc As String
    Public SelectedTypes() As String
    Public SelectedListIndex, TotalPanelType As Integer
    Public strTheProjectName As String, strThe3DSym_Dir As String, strTheDrawings_Dir As String, strTheSIFFiles_Dir As String
    Public strTheProjectPath As String, strTheMDBPath As String
    Public strVersion As String
    Public SpecialTileName As String
    Public UseSpecialName As Boolean
    Public ReplaceExistingFile As Boolean
    Public Cancel As Boolean
    ''' <summary>Set by frmPrintSelection: True when types were chosen and OK was pressed; the
    ''' builder's Activated then prints them.</summary>
    Public bPrint As Boolean

    ' The print preview data: the builder's SetPrintVariables fills it, ShowPrintPreview splits the
    ' colour labels, frmPreview shows and prints it.
    Public PreviewPanelType() As String
    Public PreviewPanelTypeDescription() As String
    Public TileColorTextLabel() As String
    Public TileColorTextLabelTop() As String
    Public PanelTypeBitmap() As Bitmap
    Public strFabricLegend(,) As String
    Public Text_Notes(,) As String

	''' <summary>
	''' Indexed as (entry, side, item), where item runs 0 to 9; GetColorText fills only side 0 of
	''' the Outside arrays and only side 1 of the Inside arrays.
	''' </summary>
	Public InsideColorTextLabel(,,) As String
	Public OutsideColorTextLabel(,,) As String
	Public InsideColorTextTop(,,) As String
	Public OutsideColorTextTop(,,) As String
	Public PanelTypeDocument() As System.Drawing.Bitmap
	Public CurrentPage As Integer
	''' <summary>
	''' PN, OC, OD, UL, Side and IndexLevel are parallel arrays: slot n of each describes the same
	''' frame or tile, and OC, OD and UL hold one line per option.
	''' </summary>
	Public Structure PanelOptionPreviewType
		Dim Itemcount As Integer
		Dim PN() As String
		Dim OC() As String
		Dim OD() As String
		Dim UL() As String
        Dim Side() As String
        Dim IndexLevel() As Integer
    End Structure
	Public PanelOptionPreview() As PanelOptionPreviewType

	''' <summary>
	''' Joins labels 1 to pnlIndex with ';', so "R,G|B" and "W|X" give "R,G|B;W|X". Any exception,
	''' including one from a malformed label, ends in a message box and is not rethrown.
	''' </summary>
	Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
		Dim nCount As Integer
		Dim strLabels As String
		Dim strLabelTops As String
		Dim ErrExport As Exception
		
		Try
			
			strLabels = ""
			strLabelTops = ""
			Dim initialvalue1 As Integer = 1
			Dim finalvalue1 As Integer = pnlIndex
			
			For nCount = initialvalue1 To finalvalue1
				If strLabels = "" Then
					strLabels = TileColorTextLabel(nCount)
					strLabelTops = TileColorTextLabelTop(nCount)
				Else
					strLabels = strLabels & ";" & TileColorTextLabel(nCount)
					strLabelTops = strLabelTops & ";" & TileColorTextLabelTop(nCount)
					
				End If
			Next nCount
			GetColorText(strLabels, strLabelTops, pnlIndex)
			
			
		Catch ErrExport
			MsgBox(ErrExport.Message, MsgBoxStyle.Critical, "Print Preview - Error")
		End Try
	End Sub
	
    ''' <summary>
    ''' Each entry is an outside part and an inside part separated by '|', each a comma list of at
    ''' most ten items. The top text needs at least as many items per part as the label text;
    ''' otherwise an index error is raised.
    ''' </summary>
    Private Sub GetColorText(ByVal colorText As String, ByVal colorTextLabelTop As String, ByVal typeIndex As Integer)
        Dim Label(1) As String
        Dim lc As Integer
        Dim PanelData() As String
        Dim PanelLine() As String
        Dim ItemData() As String
        Dim ItemLine() As String
        Dim j As Integer
        Dim y As Integer = 0
        Dim x As Integer = 0
        Dim SplitData() As String
        Dim PNData() As String
        Dim NewLine() As String
        Dim NewData() As String
        Dim LabelTop(1) As String
        Dim UpperBound As Integer
        Dim k As Integer

        lc = 9
        ReDim NewLine(typeIndex - 1)
        ReDim NewData(typeIndex - 1)

        ReDim OutsideColorTextLabel(typeIndex - 1, 1, lc)
        ReDim OutsideColorTextTop(typeIndex - 1, 1, lc)
        ReDim InsideColorTextLabel(typeIndex - 1, 1, lc)
        ReDim InsideColorTextTop(typeIndex - 1, 1, lc)

        ' Without ';' the whole text is one entry stored at index 0. With ';' the first typeIndex
        ' pieces are taken, and fewer pieces than that raise an index error.
        If InStr(colorText, ";") > 0 Then
            SplitData = Split(colorText, ";")
            PNData = Split(colorTextLabelTop, ";")

            For y = 0 To typeIndex - 1
                NewLine(y) = SplitData(y)
                NewData(y) = PNData(y)
            Next y
        Else
            NewLine(y) = colorText
            NewData(y) = colorTextLabelTop
        End If

        For y = 0 To typeIndex - 1
            PanelData = Split(NewLine(y), "|")
            PanelLine = Split(NewData(y), "|")

            ' For "R,G|B", OutsideColorTextLabel(y,0,0) is "R" and (y,0,1) is "G", while
            ' InsideColorTextLabel(y,1,0) is "B".
            For j = 0 To 1
                Label(j) = PanelData(j)
                LabelTop(j) = PanelLine(j)
                ItemData = Split(Label(j), ",")
                ItemLine = Split(PanelLine(j), ",")
                x = ItemData.GetLowerBound(0)
                UpperBound = ItemData.GetUpperBound(0)
                If j = 0 Then
                    For k = x To UpperBound
                        OutsideColorTextLabel(y, j, k) = ItemData(k)
                        OutsideColorTextTop(y, j, k) = ItemLine(k)
                    Next k
                Else
                    For k = x To UpperBound
                        InsideColorTextLabel(y, j, k) = ItemData(k)
                        InsideColorTextTop(y, j, k) = ItemLine(k)
                    Next k
                End If
            Next j
        Next y
    End Sub

    ''' <summary>The catalog code of the open builder's product line.</summary>
    Public CatalogCode As String

    ''' <summary>
    ''' The import (frmImporting): the tables read from the catalog database, the same rows as
    ''' (column, row) arrays, and the types chosen: ImportPanelTypeName(i) is the name of type i
    ''' (row i of PanelFrameData) when it was chosen, ImportPanelTypeIndex the last one chosen.
    ''' </summary>
    Public dsPanelToptrim, dsPanelElements, dsPanelToptrimOptions, dsPanelFrameOptions, dsTypeElementOptions, dsAddOnPanel, dsAddOnPanelOptions As DataSet
    Public ImportPanelTypeName() As String
    Public ImportPanelTypeIndex As Integer = -1
    Public PanelToptrimData(,), PanelElementData(,), PanelFrameData(,), PanelToptrimOptionData(,), PanelFrameOptionData(,), PanelTypeElementOptionData(,) As String
    Public PanelAddOnData(,), PanelAddOnOPtionData(,) As String

    ''' <summary>
    ''' Fills an option grid from the rows of data that match, in table order: each row is one
    ''' option, and a row whose group start is 0 (or the first) opens the next group. c holds the
    ''' columns of the option's name, description, group, OL, group start and PD. The names and
    ''' descriptions are added to options and descriptions, each followed by a space. Returns the
    ''' number of options.
    ''' </summary>
    Public Function ImportingOptions(ByVal data(,) As String, ByVal match As Func(Of Integer, Boolean), ByVal c() As Integer, _
        ByRef sif As cSifDataStructure.SIFDataStructure, ByRef groups As Integer, ByRef levels() As Integer, ByRef options As String, ByRef descriptions As String) As Integer
        Dim rows As New List(Of Integer)
        For r As Integer = 0 To data.GetUpperBound(1)
            If match(r) Then rows.Add(r)
        Next
        groups = 0
        ReDim levels(rows.Count)
        ReDim sif.ONs(rows.Count, rows.Count), sif.ODs(rows.Count, rows.Count), sif.OGs(rows.Count, rows.Count), sif.OLs(rows.Count, rows.Count)
        For Each r As Integer In rows
            If groups = 0 Or data(c(4), r) = "0" Then groups += 1
            levels(groups) += 1
            sif.ONs(groups, levels(groups)) = data(c(0), r)
            sif.ODs(groups, levels(groups)) = data(c(1), r)
            sif.OGs(groups, levels(groups)) = data(c(2), r)
            sif.OLs(groups, levels(groups)) = data(c(3), r)
            sif.PD = data(c(5), r)
            options &= data(c(0), r) & " "
            descriptions &= data(c(1), r) & " "
        Next
        Return rows.Count
    End Function

End Module
