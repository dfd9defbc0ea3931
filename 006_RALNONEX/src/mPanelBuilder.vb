Option Strict On
Option Explicit On 
Imports System

Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Supports panel-type editing: it fills a width into part numbers, scales bitmaps, deletes a panel
''' type's files, selects list box entries, formats tooltip and legend text, and resets option sets
''' to a placeholder. Most routines read shared state in mDeclare, such as the project folder paths,
''' ColorText, cTile and cPanel, so those must be filled first. DeletPanelTypeSelected confirms with
''' the user and then hands each selected name to Delete_PanelType.
''' </summary>
Module mPanelBuilder
#Region " Find the Part Number of the "


    ''' <summary>
    ''' Overwrites the first "xx", in any case, with TheWidth through the Mid statement, which
    ''' writes at most two characters: "AB-XX-10" with "36" gives "AB-36-10", and a one-character
    ''' width replaces only the first x. Without "xx" the input comes back unchanged.
    ''' </summary>
    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String

        Dim rtnValue As String
        Dim posPartNumber As Short

        posPartNumber = CShort(InStr(LCase(PartNumberToChange), "xx"))
        If posPartNumber > 0 Then
            rtnValue = PartNumberToChange
            Mid(rtnValue, posPartNumber, 2) = TheWidth
            Return rtnValue
        Else
            Return PartNumberToChange
        End If
    End Function

#End Region
    ''' <summary>
    ''' Rt is parsed as the scale factor, so a 200 by 100 bitmap with "0.5" becomes 100 by 50; the
    ''' copy is drawn one pixel larger than the target in each direction.
    ''' </summary>
    Public Function ResizedBitmap(ByVal Rt As String, ByVal bmp As Bitmap) As Bitmap

        Dim sngRatio As Single
        Dim oldBmp, newBmp As Bitmap
        Dim g As System.Drawing.Graphics

        sngRatio = Single.Parse(Rt)
        oldBmp = New Bitmap(bmp)
        newBmp = New Bitmap(CInt(oldBmp.Width * sngRatio), CInt(oldBmp.Height * sngRatio))
        g = Graphics.FromImage(newBmp)
        g.DrawImage(oldBmp, 0, 0, newBmp.Width + 1, newBmp.Height + 1)

        Return newBmp

    End Function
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


    ''' <summary>
    ''' Strips everything from the last period, so "Panel1.PTY" becomes "Panel1", then deletes that
    ''' type's project, image, symbol and data files.
    ''' </summary>
    Public Sub Delete_PanelType(ByVal PanelType As String, ByVal strTheProjectPath As String, _
                                ByVal strThe3DSym_Dir As String, ByVal strTheSIFFiles_Dir As String)


        Dim tmpPosPeriod As Integer
        tmpPosPeriod = InStrRev(PanelType, ".")
        If tmpPosPeriod > 0 Then PanelType = Left(PanelType, tmpPosPeriod - 1)

        ' A missing file makes Kill fail, and errors are ignored so the remaining deletes still
        ' run.
        On Error Resume Next
        Kill(strTheProjectPath & "\" & PanelType & ".pty")
        Kill(strTheSIFFiles_Dir & "\" & PanelType & ".Jpeg")
        Kill(strThe3DSym_Dir & "\" & PanelType & ".msb")
        ' One .sif and one .typ file per width, named as Save_SIF and Save_TYP name them.
        For WidthValue As Integer = 18 To 114 Step 6
            Kill(strTheSIFFiles_Dir & "\" & WidthValue & PanelType & ".sif")

            Kill(strTheSIFFiles_Dir & "\" & WidthValue & PanelType & ".typ")
        Next

    End Sub

    ''' <summary>
    ''' Selected names are copied into an array at their list positions first, and the deleting and
    ''' removing happen in a second pass, because removing items in the first pass would shift the
    ''' indexes GetSelected reads.
    ''' </summary>
    Public Sub DeletPanelTypeSelected(ByVal lstBox As ListBox)
        Dim strtmp() As String
        Dim counter As Integer
        Dim lst As ListBox
        If MsgBox("Are you sure you want to delete the panel type(s)?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "  Confirm Delete") = MsgBoxResult.Yes Then

            lst = lstBox
            ReDim strtmp(lst.Items.Count - 1)
            For counter = 0 To lst.Items.Count - 1
                If lst.GetSelected(counter) = True Then
                    strtmp(counter) = CStr(lst.Items(counter))
                End If
            Next counter
            For counter = 0 To lst.Items.Count - 1
                If strtmp(counter) IsNot Nothing Then
                    Delete_PanelType(strtmp(counter), strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
                    ' Items.Remove takes out the first item equal to the name.
                    lst.Items.Remove(strtmp(counter))
                End If

            Next
            lst = Nothing
        End If

    End Sub
    Private Sub DeleteFile(ByVal DelFile As String)

        If Dir(DelFile) <> "" Then Kill(DelFile)
        DelFile = Nothing
    End Sub
    ''' <summary>
    ''' Clears the selection, then selects the first entry equal to pnlName plus fileExt and returns
    ''' True; with no match it returns False with nothing selected. An empty pnlName returns False
    ''' before the selection is cleared.
    ''' </summary>
    Public Function HightlightPanelTypeList(ByVal lstType As ListBox, ByVal fileExt As String, ByVal pnlName As String) As Boolean

        Dim counter As Integer
        Dim tmpstr As String
        Dim lst As ListBox

        If pnlName = "" Then Return False
        lst = lstType
        lstType.ClearSelected()

        '================================================================
        tmpstr = pnlName & fileExt

        For counter = 0 To lst.Items.Count - 1
            If CStr(lst.Items(counter)) = tmpstr Then
                lst.SetSelected(counter, True)
                Return True

            End If

        Next counter
        lst = Nothing

    End Function

    ' make the options on tooltip in same format.

    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, ByVal sOD As String) As String
        Dim sTemp As String
        Dim tab, tmpVal As Integer
        ' Pads the name to 15 characters before a tab, the description and a carriage return, so
        ' "AB" gets 13 spaces; an 18-character name gets 3 spaces from the absolute value. A
        ' counter of zero or less gives an empty string.
        If ONCounter > 0 Then
            tab = 15
            tmpVal = sON.Length()
            tmpVal = System.Math.Abs(tab - tmpVal)
            sTemp = sON & Space(tmpVal) & Chr(9) & sOD & Chr(13)
            Return sTemp
        Else
            Return ""
        End If
    End Function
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
