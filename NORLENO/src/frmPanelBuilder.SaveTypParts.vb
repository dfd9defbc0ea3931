Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Writes one type file in two parts: a TP section (header, item levels, then the top trim
    ''' levels, closed by END=TP), followed by a PN part list for the frames, tiles and top trim.
    ''' The part list uses MC as the catalog code only for special parts. Standard parts use
    ''' CatalogCode. Returns False on an empty path or on any exception, and True
    ''' otherwise.
    ''' </summary>
    Private Function Save_TYP_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Integer, ByVal MC As String) As Boolean
        Dim i As Integer
        Try
            ' The path is checked first, so nothing is deleted or opened when no path is given.
            If FileToSave = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Return False
            End If
            ' Any earlier copy is removed, so the file holds only what this call writes.
            If File.Exists(FileToSave) Then
                Kill(FileToSave)
            End If
            ' Releases whatever may still be open on this file number, because FileOpen raises an
            ' error if the number is already in use.
            FileClose(fileNumber)
            FileOpen(fileNumber, FileToSave, OpenMode.Output, OpenAccess.Default)
            'build header for file type
            PrintLine(fileNumber, "TP=" & "TYPE")
            PrintLine(fileNumber, "TPN=" & strPanelTypeName)
            PrintLine(fileNumber, "TPD=" & cPanel(0).TypeDescription)
            PrintLine(fileNumber, "TMC=" & CatalogCode)
            PrintLine(fileNumber, "TMV=")
            PrintLine(fileNumber, "TME=")
            ' When panel 0 has no type, the frame and height values come from cPanel(1), and TTH
            ' is written as its string. Otherwise they come from cPanel(0), and TTH first goes
            ' through ConvertStrToInt.
            If (cPanel(0).Type = cTLEPanel.PanelTypes.PT_None) Then
                PrintLine(fileNumber, "TFR=" & cPanel(1).TFR)
                PrintLine(fileNumber, "THT=" & cPanel(1).pHeightSTR)
                PrintLine(fileNumber, "TTH=" & cPanel(1).pHeightTotalSTR)
            Else
                PrintLine(fileNumber, "TFR=" & cPanel(0).TFR)
                PrintLine(fileNumber, "THT=" & cPanel(0).pHeightSTR)
                PrintLine(fileNumber, "TTH=" & ConvertStrToInt(cPanel(0).pHeightTotalSTR))
            End If
            PrintLine(fileNumber, "")

            'need to print out the options that are used for THIS Panel
            'based on what is on the Panel
            'Start out with everything.
            'ISL = Subline if any
            'then each Option name on that level
            With typeItem
                ' The upper bound is inclusive, so itemTypeCount is the last index, not a count:
                ' with itemTypeCount = 2, three items are written.
                For i = 0 To .itemTypeCount
                    PrintLine(fileNumber, "IT=" & .iType(i).IT)
                    PrintLine(fileNumber, "ITP=" & .iType(i).ITP)
                    PrintLine(fileNumber, "ITD=" & .iType(i).ITD)
                    ' The IXX/INL/INE override lines appear only for items flagged as special.
                    If .iType(i).SP.Special Then
                        PrintLine(fileNumber, "IXX=" & .iType(i).SP.IXX)
                        PrintLine(fileNumber, "INL=" & .iType(i).SP.INL)
                        PrintLine(fileNumber, "INE=" & .iType(i).SP.INE)
                    End If
                    PrintLine(fileNumber, "IOR=" & .iType(i).IOR)
                    PrintLine(fileNumber, "ISD=" & .iType(i).ISD)
                    PrintLine(fileNumber, "IHT=" & .iType(i).IHT)
                    PrintLine(fileNumber, "IFR=" & .iType(i).IFR)
                    PrintLine(fileNumber, "IFS=" & .iType(i).IFS)
                    PrintLine(fileNumber, "IMG=" & .iType(i).IMG)
                    PrintLine(fileNumber, "ICG=" & .iType(i).ICG)
                    ' Every item reads the same SLCounter bound, so each SO array must reach index
                    ' SLCounter. Slot 0 is never written, and slots whose ISL is Nothing are
                    ' skipped. Either way the item ends with one END line.
                    If Not .iType(i).SO Is Nothing Then
                        For xyz = 1 To .SLCounter
                            If Not .iType(i).SO(xyz).ISL Is Nothing Then
                                PrintLine(fileNumber, "ISL=" & .iType(i).SO(xyz).ISL)
                                PrintLine(fileNumber, "IOG=" & .iType(i).SO(xyz).IOG)
                                PrintLine(fileNumber, "ION=" & .iType(i).SO(xyz).ION)
                                PrintLine(fileNumber, "IOD=" & .iType(i).SO(xyz).IOD)
                                PrintLine(fileNumber, "IOP=" & .iType(i).SO(xyz).IOP)
                                PrintLine(fileNumber, "END=" & .iType(i).SO(xyz).soEND)
                            End If
                        Next
                        PrintLine(fileNumber, "END=" & .iType(i).itEND)
                    Else
                        PrintLine(fileNumber, "END=" & .iType(i).itEND)
                    End If
                    PrintLine(fileNumber, "")
                Next

            End With

            With cPanel(0)
                ' Top trim levels are written only for a typed panel. A PT_None panel goes
                ' straight to END=TP.
                If .Type <> cTLEPanel.PanelTypes.PT_None Then
                    'this is TO HANDLE the Top Trim.  If it has a TOP TRIM in the Type, put it here 
                    PrintLine(fileNumber, "IT=" & "ITEM")
                    ' With nothing stacked on, the placeholder level sits one above the base top
                    ' level, with height 0. Otherwise it sits above the add-on top level and takes
                    ' the height of the stacked panel cPanel(StackOnCount).
                    If .StackOnCount = 0 Then
                        ' The addition runs before the concatenation, so a FindBaseTopLevel result
                        ' of 3 is written as IOR=4.
                        PrintLine(fileNumber, "IOR=" & FindBaseTopLevel() + 1)
                        PrintLine(fileNumber, "ISD=2")
                        PrintLine(fileNumber, "IHT=0")
                    Else
                        PrintLine(fileNumber, "IOR=" & FindAddOnTopLevel(.StackOnCount) + 1)
                        PrintLine(fileNumber, "ISD=2")
                        PrintLine(fileNumber, "IHT=" & cPanel(.StackOnCount).pHeightSTR)
                    End If

                    PrintLine(fileNumber, "IFR=")
                    PrintLine(fileNumber, "IFS=")
                    PrintLine(fileNumber, "IMG=")
                    PrintLine(fileNumber, "END=IT")
                    PrintLine(fileNumber, "")

                    'Add the top trim, if the top trim exists.  You get what you put on the panel.  No substitution of top trim
                    If .TopTrim <> cTLEPanel.PanelTopTrim.N Then
                        PrintLine(fileNumber, "IT=" & "ITEM")
                        PrintLine(fileNumber, "ITP=" & FindPartNumber_TopTrim(.TopTrim, theWidth))
                        ' Only P and W give a description line. Any other non-N trim value writes
                        ' no ITD line.
                        If .TopTrim = cTLEPanel.PanelTopTrim.P Then
                            PrintLine(fileNumber, "ITD=Metal Top Trim")
                        ElseIf .TopTrim = cTLEPanel.PanelTopTrim.W Then
                            PrintLine(fileNumber, "ITD=Wood Top Trim")
                        End If
                        If .SpecialTopTrim.special Then
                            PrintLine(fileNumber, "IXX=" & .SpecialTopTrim.sPartnumber)
                            PrintLine(fileNumber, "INL=" & .SpecialTopTrim.sSIFNote)
                            PrintLine(fileNumber, "INE=" & .SpecialTopTrim.sReportNote)
                        End If
                        PrintLine(fileNumber, "IOR=" & FindAddOnTopLevel(.StackOnCount) + 2)
                        PrintLine(fileNumber, "ISD=2")
                        PrintLine(fileNumber, "IHT=4.00")
                        PrintLine(fileNumber, "IFR=")
                        PrintLine(fileNumber, "IFS=")
                        PrintLine(fileNumber, "IMG=")
                        PrintLine(fileNumber, "ICG=")
                        ' Outer loop: one pass per option group. Inner loop: that group's option
                        ' levels. ISL is written as y - 1, so the first level of each group is
                        ' ISL=0.
                        If .TopTrim_Gtable_Counter > 0 Then
                            For i = 1 To .TopTrim_Gtable_Counter
                                For y = 1 To .TopTrimON_Level(i)
                                    PrintLine(fileNumber, "ISL=" & y - 1)
                                    PrintLine(fileNumber, "IOG=" & .TopTrimOption.OGs(i, y))
                                    PrintLine(fileNumber, "ION=" & .TopTrimOption.ONs(i, y))
                                    PrintLine(fileNumber, "IOD=" & .TopTrimOption.ODs(i, y))
                                    PrintLine(fileNumber, "IOP=" & .TopTrimOption.OLs(i, y))
                                    PrintLine(fileNumber, "END=ISL")
                                Next
                            Next
                        End If
                        PrintLine(fileNumber, "END=IT")
                    Else
                        'here, we add an EMPTY LINE fo the Top Trim STILL BECAUSE A TOP TRIM WAS AVAIALBLE, here the line should be blank, NULL
                        PrintLine(fileNumber, "IT=" & "ITEM")
                        ' With no trim chosen, a placeholder trim item is still written at the
                        ' same level, with part "~" and fixed frame and image values.
                        PrintLine(fileNumber, "ITP=" & "~")
                        PrintLine(fileNumber, "ITD=" & "None")
                        PrintLine(fileNumber, "IOR=" & FindAddOnTopLevel(.StackOnCount) + 2)
                        PrintLine(fileNumber, "ISD=2")
                        PrintLine(fileNumber, "IHT=4.0")
                        PrintLine(fileNumber, "IFR=1")
                        PrintLine(fileNumber, "IFS=1")
                        PrintLine(fileNumber, "IMG=00203244")
                        PrintLine(fileNumber, "ICG=00203244")
                        PrintLine(fileNumber, "END=IT")
                    End If
                End If
            End With

            ' Closes the TP section. The part list lines follow.
            PrintLine(fileNumber, "END=TP")
            PrintLine(fileNumber, "")

            'Save TYPE Parts list 
            If Not (cPanel(0).Type = cTLEPanel.PanelTypes.PT_None) Or cPanel(0).Visible Then
                i = 1
            Else
                i = 2
            End If
            Dim id As Integer
            ' The start value is read once, so reusing i in the option loops below does not change
            ' which panels 1 to 3 are visited.
            For id = i To 3
                With cPanel(id)
                    If .Visible Then
                        ' Each visible panel gets one part line with quantity 1. Its part number
                        ' is resolved for the width being saved.
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                        PrintLine(fileNumber, "QT=1")
                        ' A special part carries its own part number, notes and list price under
                        ' the MC passed in. A standard part uses the global catalog code and its
                        ' sifData price.
                        If .Special.special Then
                            PrintLine(fileNumber, "MC=" & MC)
                            PrintLine(fileNumber, "SN=" & .Special.sPartnumber)
                            PrintLine(fileNumber, "NE=" & .Special.sReportNote)
                            PrintLine(fileNumber, "NL=" & .Special.sSIFNote)
                            PrintLine(fileNumber, "PL=" & .Special.sListPrice)
                        Else
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                            PrintLine(fileNumber, "PL=" & .sifData.PL)
                        End If
                        PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                        ' Writes an ON/OD pair for each option level of each option group.
                        ' FrameON_Level(i) sets how many levels group i has.
                        If .GTable_Counter > 0 Then
                            For i = 1 To .GTable_Counter
                                For x = 1 To .FrameON_Level(i)
                                    PrintLine(fileNumber, "ON=" & .sifData.ONs(i, x))
                                    PrintLine(fileNumber, "OD=" & .sifData.ODs(i, x))
                                Next
                            Next
                        End If
                        PrintLine(fileNumber, "")
                    End If
                End With
            Next id

            ' All fifteen tile slots are scanned. Placed tiles are listed unless their type is one
            ' of the eight *_Back glazed types.
            For id = 0 To 14
                With cTile(id)
                    If .Placed Then
                        If Not (.Type = TLEPAD.TileTypes.Glazed_Back Or .Type = TLEPAD.TileTypes.Glazed_Corridor_Back Or .Type = TLEPAD.TileTypes.Double_Glazed_Back Or .Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back Or .Type = TLEPAD.TileTypes.Architectural_Glazed_Back Or .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back) Then
                            PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                            PrintLine(fileNumber, "QT=1")
                            If .Specials.special Then
                                PrintLine(fileNumber, "MC=" & MC)
                                PrintLine(fileNumber, "SN=" & .Specials.sPartnumber)
                                PrintLine(fileNumber, "NE=" & .Specials.sReportNote)
                                PrintLine(fileNumber, "NL=" & .Specials.sSIFNote)
                                PrintLine(fileNumber, "PL=" & .Specials.sListPrice)
                            Else
                                PrintLine(fileNumber, "MC=" & CatalogCode)
                                PrintLine(fileNumber, "PL=" & .sifData.PL)
                            End If
                            PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                            If .GTable_Counter > 0 Then
                                For i = 1 To .GTable_Counter
                                    For x = 1 To .TileON_Level(i)
                                        PrintLine(fileNumber, "ON=" & .sifData.ONs(i, x))
                                        PrintLine(fileNumber, "OD=" & .sifData.ODs(i, x))
                                    Next
                                Next
                            End If
                            PrintLine(fileNumber, "")
                        End If
                    End If
                End With
            Next id

            'add the TOP TRIM LINE to the PZ equation
            With cPanel(0)
                ' The chosen top trim is also added to the part list. Its PZ comes from
                ' TopTrimOption instead of sifData, and no blank line follows it.
                If .TopTrim <> cTLEPanel.PanelTopTrim.N Then
                    PrintLine(fileNumber, "PN=" & FindPartNumber_TopTrim(.TopTrim, theWidth))
                    If .SpecialTopTrim.special Then
                        PrintLine(fileNumber, "MC=" & MC)
                        PrintLine(fileNumber, "SN=" & .SpecialTopTrim.sPartnumber)
                        PrintLine(fileNumber, "NE=" & .SpecialTopTrim.sReportNote)
                        PrintLine(fileNumber, "NL=" & .SpecialTopTrim.sSIFNote)
                        PrintLine(fileNumber, "PL=" & .SpecialTopTrim.sListPrice)
                    Else
                        PrintLine(fileNumber, "MC=" & CatalogCode)
                        PrintLine(fileNumber, "PL=" & .sifData.PL)
                    End If
                    PrintLine(fileNumber, "QT=1")
                    PrintLine(fileNumber, "PZ=" & .TopTrimOption.PZ)
                    If .TopTrim_Gtable_Counter > 0 Then
                        For i = 1 To .TopTrim_Gtable_Counter
                            For y = 1 To .TopTrimON_Level(i)
                                PrintLine(fileNumber, "ON=" & .TopTrimOption.ONs(i, y))
                                PrintLine(fileNumber, "OD=" & .TopTrimOption.ODs(i, y))
                            Next
                        Next
                    End If
                End If
            End With
        Catch ex As Exception
            ' Any failure, including a failed delete or open, is reported with the full exception
            ' text, and the method returns False.
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "Save TYP File")
            Return False
        End Try

        Return True
    End Function


	''' <summary>
	''' Deletes the generated files for the standard widths, plus the special width when MakeSpecial
	''' is set, but only when ReplaceExistingFile is set. Returns the last path it built: the
	''' special-width path when MakeSpecial is set, otherwise the width-60 path. That path is
	''' returned whether or not the file existed.
	''' </summary>
	Private Function KillExistingFile(ByVal filepath As String, ByVal fileType As String) As String
		Dim pName As String
        Dim sName As String
		
		'Change created here to handle the file path more correctly.
        pName = filepath
        ' Computed up front, even when MakeSpecial is off and the name goes unused.
        sName = makeSpecialWidth()

        Dim counter As Integer = 24
		' Steps through 24, 30, 36, 42, 48, 54 and 60. With strPanelTypeName "AB" and fileType
		' ".typ", the 36 pass checks filepath\36AB.typ.
		For counter = 24 To 60 Step 6
            pName = filepath & "\" & counter & strPanelTypeName & fileType
            ' And does not short-circuit, so File.Exists is called even when ReplaceExistingFile
            ' is False.
            If File.Exists(pName) And ReplaceExistingFile Then
                Kill(pName)
            End If
		Next
		
		' The special width name is built the same way: the width text from makeSpecialWidth, then
		' the type name, then the extension.
		If MakeSpecial Then
            pName = filepath & "\" & sName & strPanelTypeName & fileType
            If File.Exists(pName) And ReplaceExistingFile Then
                Kill(pName)
            End If
		End If
		
		Return pName
	End Function
	
End Class
