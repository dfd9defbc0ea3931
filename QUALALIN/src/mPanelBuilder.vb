''' <summary>
''' Provides shared helpers for the panel tool: reading and writing INI settings through the
''' kernel32 profile calls, filling a width into a part number template, scaling bitmaps, and
''' deleting a panel type's files along with its ListBox entry. DeletPanelTypeSelected passes the
''' folder paths held in mDeclare to Delete_PanelType, so those paths must be set before it runs.
''' The string helpers turn text into numbers or Booleans, falling back to zero or False, and they
''' find or replace characters that cannot appear in file names. SaveAs and ReplaceExitingFile share
''' two module fields and keep at most one of them True.
''' </summary>
Module mPanelBuilder
    ''' <summary>
    ''' Backing fields for SaveAs and ReplaceExitingFile; each property's setter clears the other
    ''' field when it sets its own to True.
    ''' </summary>
    Private F_saveAs As Boolean
    Private F_replace As Boolean
#Region "API Declarations"
    Private Declare Function GetTempPath Lib "kernel32.dll" Alias "GetTempPathA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer

    Private Declare Function CheckAccessCodeVB Lib "pmaccess.dll" (ByVal ProgramCode As Integer) As Integer


    Private Const MF_BYPOSITION As Integer = 1024
    Private Const MF_REMOVE As Integer = 4096
#End Region


    Public Function INI_Read(ByVal SectionName As String, ByVal KeyName As String, ByVal INIPath As String, Optional ByVal DefaultValue As String = "") As String

        ' Added default value parameter
        ' Read Data from a ini file
        Dim RetValue As Integer
        Dim RetString As String
        ' The 256-character buffer caps what can be read, so a longer value comes back cut short
        ' rather than raising an error.
        Dim Temp As New System.Text.StringBuilder(256)
        ' The return value is the number of characters copied, not counting the terminator; a
        ' missing section or key copies DefaultValue instead.
        RetValue = GetPrivateProfileString(SectionName, KeyName, DefaultValue, Temp, Temp.Capacity(), INIPath)
        RetString = Temp.ToString()
        ' Substring keeps only the copied characters, so for example a value of "12" comes back as
        ' a two-character string.
        INI_Read = RetString.Substring(0, RetValue)
    End Function


    Public Sub INI_Write(ByVal SectionName As String, ByVal KeyName As String, ByVal Value As String, ByVal INIPath As String)

        ' The result of the write call is stored but never checked, so a failed write gives the
        ' caller no signal.
        Dim RetValue As Integer
        ' Write Data to inifile
        RetValue = WritePrivateProfileString(SectionName, KeyName, Value, INIPath)

    End Sub

    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String

        Dim CharToChangePos As Int16
        Dim TempPartNumber As String

        ' The search ignores case, so "XX" and "xx" both mark the slot, and only the first match
        ' is used.
        CharToChangePos = CType(InStr(LCase(PartNumberToChange), "xx"), Int16)

        If CharToChangePos > 0 Then
            TempPartNumber = PartNumberToChange
            ' The Mid statement overwrites at most two characters and never changes the length;
            ' "ABCxx12" with width "36" becomes "ABC3612".
            Mid(TempPartNumber, CharToChangePos, 2) = TheWidth
            Return TempPartNumber
        Else
            ' A template with no "xx" is returned as it is, so the width is dropped without
            ' notice.
            Return PartNumberToChange
        End If

    End Function

    Public Function ResizedBitmap(ByVal Rt As String, ByVal bmp As System.Drawing.Bitmap) As System.Drawing.Bitmap
        Dim objGraphics As System.Drawing.Graphics
        Dim objbitmap As System.Drawing.Bitmap
        Dim objbitmap2 As System.Drawing.Bitmap
        Dim sngRatio As Single
        ' Single.Parse follows the current culture's decimal separator and throws on text that is
        ' not a number.
        sngRatio = Single.Parse(Rt)
        objbitmap2 = New System.Drawing.Bitmap(bmp)
        ' The new size is the source size times the ratio, rounded by CInt; a 200x100 bitmap at
        ' "0.5" becomes 100x50.
        objbitmap = New System.Drawing.Bitmap(CInt(objbitmap2.Width * sngRatio), CInt(objbitmap2.Height * sngRatio))
        objGraphics = System.Drawing.Graphics.FromImage(objbitmap)
        objGraphics.DrawImage(objbitmap2, 0, 0, objbitmap.Width + 1, objbitmap.Height + 1)
        objGraphics.Dispose()
        objbitmap2.Dispose()
        Return objbitmap
    End Function

    Public Sub Delete_PanelType(ByVal PanelType As String, ByVal strTheProjectPath As String, ByVal strThe3DSym_Dir As String, ByVal strTheSIFFiles_Dir As String)

        Dim intTemp As Integer

        ' Use Panel name without extension
        intTemp = InStrRev(PanelType, ".")
        If intTemp > 0 Then
            ' Stripping only the last extension turns "Wall.PTY" into "Wall", so all the file
            ' names below are built from the bare panel name.
            PanelType = Left(PanelType, intTemp - 1)
        End If

        ' Each Kill below can fail on its own when a file is missing; this makes that failure skip
        ' to the next delete instead of stopping the sub.
        On Error Resume Next

        ' Get rid of corresponding files for Panel Type
        ' For both "F" and "R" sides
        Kill(strTheProjectPath & "\" & PanelType & ".pty")
        Kill(strTheSIFFiles_Dir & "\" & PanelType & ".Jpeg")
        Kill(strThe3DSym_Dir & "\" & PanelType & ".msb")
        ' Each "?" wildcard matches exactly one character, so these two calls delete every SIF or
        ' typ file whose name is any two characters followed by the panel name.
        Kill(strTheSIFFiles_Dir & "\??" & PanelType & ".sif")
        Kill(strTheSIFFiles_Dir & "\??" & PanelType & ".typ")

    End Sub

    Public Sub DeletPanelTypeSelected(ByVal lstBox As ListBox)
        If MsgBox("Are you sure you want to delete the panel type(s)?", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, Microsoft.VisualBasic.MsgBoxStyle), "  Confirm Delete") = CType(MsgBoxResult.Yes, Microsoft.VisualBasic.MsgBoxResult) Then

            Dim i As Integer
            With lstBox
                ' Selected names are gathered first, because removing items while walking the
                ' selection would shift the indices; an empty list gives a zero-length array, and
                ' both loops then do nothing.
                Dim Name(.Items.Count - 1) As String
                For i = 0 To .Items.Count - 1
                    If .GetSelected(i) Then Name(i) = CStr(.Items(i))
                Next i
                ' VB reads the For bound once, so removing items inside the loop does not shorten
                ' it, and the array still covers every original index.
                For i = 0 To .Items.Count - 1
                    If Name(i) IsNot Nothing Then
                        Delete_PanelType(Name(i), strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
                        .Items.Remove(Name(i))
                    End If
                Next i
            End With
        End If
    End Sub
    Private Sub DeleteFile(ByVal DelFile As String)
        ' Dir returns an empty string when no file matches, so Kill runs only for a file that
        ' exists.
        If Dir(DelFile) <> "" Then
            Kill(DelFile)

        End If
        DelFile = Nothing
    End Sub

    Public Function HightlightPanelTypeList(ByVal lstType As ListBox, ByVal fileExt As String, ByVal pnlName As String) As Boolean

        Dim i As Integer
        Dim pnl As String

        If pnlName <> "" Then
            With lstType
                ' The selection is cleared first, so after the call only the matching item is
                ' selected, or nothing if no item matches.
                .ClearSelected()
                pnl = pnlName + fileExt
                For i = 0 To .Items.Count - 1
                    If CStr(.Items(i)) = pnl Then
                        .SetSelected(i, True)
                        ' Finding no match leaves the function's default of False, as does an
                        ' empty pnlName, which also leaves the selection untouched.
                        Return (True)
                    End If
                Next i
            End With
        End If
    End Function

    Public Function ConvertStrToInt(ByVal str As String) As Integer
        'This function convert a numeric string value to Integer.
        'If not numeric, 0 will be returned

        If IsNumeric(str) Then
            If str = "0" Then
                Return CType(0, Integer)
            Else
                Return CType(str, Integer)
            End If
        End If

        Return CType(0, Integer)

    End Function

    Public Function ConvertStrToDbl(ByVal str As String) As Double
        'This function convert a numeric string value to Double.
        'If not numeric, 0 will be returned

        If IsNumeric(str) Then
            If str = "0" Then
                Return CType(0, Double)
            Else
                Return CType(str, Double)
            End If
        End If

        Return CType(0, Double)

    End Function

    Public Function ConvertStrToBool(ByVal str As String) As Boolean
        'This function convert a string value to Boolean.
        'If not numeric, False will be returned
        Dim val As String
        ' Numeric text converts by value, so "0" gives False and any other number gives True;
        ' other text is accepted only as "true" or "false" in any letter case.
        If Not IsNumeric(str) Then
            val = UCase(str)
            If (val = "FALSE" OrElse val = "TRUE") Then
                Return CType(str, Boolean)
            End If
        Else
            Return CType(str, Boolean)
        End If
        Return False
    End Function

    Public Function ConvertStrToShort(ByVal str As String) As Int16
        'This function convert a numeric string value to Short.
        'If not numeric, 0 will be returned

        If IsNumeric(str) Then
            If str = "0" Then
                Return CType(0, Int16)
            Else
                Return CType(str, Int16)
            End If
        End If

        Return CType(0, Int16)

    End Function

    Public Function CheckSpecialChar(ByVal StringToCheck As String) As Integer
        Dim i As Integer
        ' The positions are combined with a bitwise Or, so the result is nonzero exactly when any
        ' listed character appears, but it is not a position: "a b*" gives 2 Or 4 = 6. Callers can
        ' rely only on zero versus nonzero.
        i = InStr(StringToCheck, " ") Or _
              InStr(StringToCheck, "*") Or _
              InStr(StringToCheck, "/") Or _
              InStr(StringToCheck, "\") Or _
              InStr(StringToCheck, ":") Or _
              InStr(StringToCheck, "?") Or _
              InStr(StringToCheck, Chr(34)) Or _
              InStr(StringToCheck, "<") Or _
              InStr(StringToCheck, ">") Or _
              InStr(StringToCheck, "|")
        Return i
    End Function

    Public Function FindreplaceSpecialChar(ByVal StringToCheck As String) As String
        Dim strTemp As String
        strTemp = StringToCheck
        ' Each forbidden file-name character becomes "_", so "A/B C" becomes "A_B_C".
        strTemp = ReplaceSpecialChar(strTemp, " ", "_")
        strTemp = ReplaceSpecialChar(strTemp, "*", "_")
        strTemp = ReplaceSpecialChar(strTemp, "/", "_")
        strTemp = ReplaceSpecialChar(strTemp, "\", "_")
        strTemp = ReplaceSpecialChar(strTemp, ":", "_")
        strTemp = ReplaceSpecialChar(strTemp, "?", "_")
        strTemp = ReplaceSpecialChar(strTemp, Chr(34), "_")
        strTemp = ReplaceSpecialChar(strTemp, "<", "_")
        strTemp = ReplaceSpecialChar(strTemp, ">", "_")
        strTemp = ReplaceSpecialChar(strTemp, "|", "_")
        Return strTemp
    End Function

    Public Function ReplaceSpecialChar(ByVal strSource As String, ByVal strFind As String, ByVal strReplace As String) As String
        ' This Function replaces a special character. The special character is found
        ' in strFind and replaced by strReplace.

        Dim i As Integer
        Dim strTemp As String

        strTemp = strSource
        ' Replace already changes every occurrence; the loop ends once InStr finds none left.
        Do
            i = InStr(strTemp, strFind)
            If i = 0 Then Exit Do
            strTemp = Replace(strTemp, strFind, strReplace)
        Loop

        Return strTemp
    End Function

    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, ByVal sOD As String) As String

        Dim sTemp As String
        Dim iTemp As Integer
        Dim i As Integer

        ' A counter of zero or less gives an empty string, so the caller can append the result for
        ' every option without checking.
        If ONCounter > 0 Then

            iTemp = 15          ' Standard Length +1 
            i = sON.Length

            ' The padding lines descriptions up when the name is shorter than 15 characters, for
            ' example 12 spaces after "ABC". Abs keeps longer names from giving a negative count,
            ' so an 18-character name gets 3 spaces.
            i = System.Math.Abs(iTemp - i)
            sTemp = sON & Space(i) & vbTab & sOD & vbCr
            Return sTemp
        End If
        Return ""
    End Function

    Public Function FabricColorLegend() As String

        Dim i As Integer
        Dim sTemp As String = ""

        ' Entries 2 to 5 and 7 to 10 follow four spaces, and entry 6 follows a comma, which splits
        ' the legend into two groups of five.
        For i = 1 To 10
            If sTemp = "" Then
                sTemp = mDeclare.ColorText(i) & "=Color" & CType(i, String)
            Else
                If i <= 5 Then
                    sTemp = sTemp & "    " & mDeclare.ColorText(i) & "=Color" & CType(i, String)
                ElseIf i = 6 Then
                    sTemp = sTemp & "," & mDeclare.ColorText(i) & "=Color" & CType(i, String)
                Else
                    sTemp = sTemp & "    " & mDeclare.ColorText(i) & "=Color" & CType(i, String)
                End If
            End If
        Next i

        Return sTemp

    End Function

    Public Property SaveAs() As Boolean
        Get
            Return F_saveAs
        End Get
        Set(ByVal sa As Boolean)
            F_saveAs = sa
            ' Setting SaveAs to True clears the replace flag; setting it to False leaves the
            ' replace flag as it was, so both can be False.
            If sa = True Then F_replace = False
        End Set
    End Property
    Public Property ReplaceExitingFile() As Boolean
        Get
            Return F_replace
        End Get
        Set(ByVal re As Boolean)
            F_replace = re
            ' This mirrors the SaveAs setter, so the two flags are never both True.
            If re = True Then F_saveAs = False
        End Set
    End Property

    Public Sub RemoveCloseButton(ByVal frmForm As System.Windows.Forms.Form)
        ' This removes the Close Button on the Print (top right)
        Dim hMenu As IntPtr = GetSystemMenu(frmForm.Handle, 0)
        If Not hMenu.Equals(IntPtr.Zero) Then
            ' GetMenuItemCount tests to ensure success of GetSystemMenu()
            Dim Count As Integer = GetMenuItemCount(hMenu)
            If Count > 0 Then
                ' The items are removed by position; taking off the last one first keeps index
                ' Count - 2 pointing at the same item for the second call.
                RemoveMenu(hMenu, Count - 1, MF_BYPOSITION Or MF_REMOVE)
                RemoveMenu(hMenu, Count - 2, MF_BYPOSITION Or MF_REMOVE)
                ' DrawMenuBar repaints the frame so the change shows at once.
                DrawMenuBar(frmForm.Handle)
            End If
        End If

    End Sub
End Module
