Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.IO
Imports System.Windows.Forms


''' <summary>
''' Gathers small shared helpers: folder lookups, INI file reading and writing through the Windows
''' profile API, lenient string-to-number and string-to-Boolean conversion, file-name character
''' checks and replacement, and removal of a form's last window menu entries. The functions keep no
''' state of their own, so callers pass in every path and value. StartPB in mMain uses GetWinPath,
''' AppPath and INI_Write to place the settings file and record the version and root folder at
''' startup.
''' </summary>
Public Module mComm

    Public Function AppPath() As String
        ' Purpose: Return the current folder of the project
        Return System.AppDomain.CurrentDomain.BaseDirectory
    End Function
    Public Function AppName() As String
        Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Name
    End Function

    Public Function GetWinPath() As String

        ' Purpose: Retireve Windows Path
        Return Environ("Windir")


    End Function
    Public Function GetWinSystemPath() As String

        ' Purpose: Retireve Windows System Path
        Return Environ("Windir") & "\System"

    End Function

    Public Function GetMyDocumentsDir() As String

        ' Personal maps to the user's My Documents folder; StartPB stores this result in
        ' myDocument.
        Return System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)


    End Function


    'The API Functions are:


    Private Declare Function GetTempPath Lib "kernel32.dll" Alias "GetTempPathA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer
    Private Declare Function CheckAccessCodeVB Lib "pmaccess.dll" (ByVal ProgramCode As Integer) As Integer


    'Copy the following functions in your Module. While calling these functions you need to pass the key and section name along with the complete path of the INI file to read/write the ini file and its key.

    Public Function INI_Read(ByVal SectionName As String, ByVal KeyName As String, ByVal INIPath As String, Optional ByVal DefaultValue As String = "") As String
        Dim l_len As Integer
        Dim l_value As String
        Dim sb As New System.Text.StringBuilder(256)
        ' The buffer holds 256 characters, so a stored value longer than 255 comes back cut short;
        ' a missing key yields DefaultValue.
        l_len = GetPrivateProfileString(SectionName, KeyName, DefaultValue, sb, sb.Capacity, INIPath)
        l_value = sb.ToString()
        ' Trimming to the returned count drops anything past the copied text in the buffer.
        INI_Read = l_value.Substring(0, l_len)
    End Function

    Public Sub INI_Write(ByVal SectionName As String, ByVal KeyName As String, ByVal Value As String, ByVal INIPath As String)
        Dim l_long As Integer
        l_long = WritePrivateProfileString(SectionName, KeyName, Value, INIPath)
    End Sub

    ''' <summary>
    ''' Non-numeric text, including an empty string, gives 0. Numeric text goes through CInt, which
    ''' rounds halves to even ("2.5" gives 2) and throws OverflowException outside the Integer
    ''' range, for example "3000000000".
    ''' </summary>
    Function ConvertStrToInt(ByVal str As String) As Integer
        If IsNumeric(str) Then
            If str = "0" Then
                ConvertStrToInt = 0
            Else
                Return CInt(str)
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same rule as ConvertStrToInt but with CShort: non-numeric text gives 0.
    ''' </summary>
    Function ConvertStrToShort(ByVal str As String) As Short
        If IsNumeric(str) Then
            Return CShort(str)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same rule as ConvertStrToInt but with CDbl, so "2.5" stays 2.5 and non-numeric text gives 0.
    ''' </summary>
    Function ConvertStrToDbl(ByVal str As String) As Double
        If IsNumeric(str) Then
            If str = "0" Then
                ConvertStrToDbl = 0
            Else
                Return CDbl(str)
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Numbers map to True when nonzero ("0" gives False, "2" gives True), the words true and false
    ''' are accepted in any case, and every other string, including empty, gives False.
    ''' </summary>
    Function ConvertStrToBool(ByVal str As String) As Boolean
        If IsNumeric(str) Then
            Return CBool(str)
        Else
            Select Case UCase(str)
                Case "FALSE", "TRUE"
                    Return CBool(str)
                Case Else
                    Return False
            End Select
        End If
    End Function

    ''' <summary>
    ''' Each InStr gives 0 or a 1-based position, and the results are merged with bitwise Or, so 0
    ''' means none of the ten characters occurs and a nonzero value only signals that one does, not
    ''' where.
    ''' </summary>
    Function CheckSpecialChar(ByVal StringToCheck As String) As Integer
        Dim rtnValue As Integer
        rtnValue = InStr(StringToCheck, " ") Or _
                    InStr(StringToCheck, "*") Or _
                    InStr(StringToCheck, "/") Or _
                    InStr(StringToCheck, "\") Or _
                    InStr(StringToCheck, ":") Or _
                    InStr(StringToCheck, "?") Or _
                    InStr(StringToCheck, Chr(34)) Or _
                    InStr(StringToCheck, "<") Or _
                    InStr(StringToCheck, ">") Or _
                    InStr(StringToCheck, "|")
        Return rtnValue

    End Function
#Region " Replace special characters in file names "


    ''' <summary>
    ''' Covers the same ten characters CheckSpecialChar looks for and puts an underscore in place of
    ''' each, so "My Panel?" becomes "My_Panel_".
    ''' </summary>
    Function FindreplaceSpecialChar(ByVal StringToCheck As String) As String

        Dim tmpstr As String = StringToCheck
        tmpstr = ReplaceSpecialChar(tmpstr, " ", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, "*", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, "/", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, "\", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, ":", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, "?", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, Chr(34), "_")
        tmpstr = ReplaceSpecialChar(tmpstr, "<", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, ">", "_")
        tmpstr = ReplaceSpecialChar(tmpstr, "|", "_")
        Return tmpstr

    End Function
    ''' <summary>
    ''' Replace with count -1 swaps every occurrence in one pass, and the loop repeats until InStr
    ''' finds no more.
    ''' </summary>
    Function ReplaceSpecialChar(ByVal strSource As String, ByVal strFind As String, ByVal strReplace As String) As String

        Dim tmppos As Integer
        Dim tmpstr As String = strSource
        Do
            tmppos = InStr(tmpstr, strFind)
            If tmppos = 0 Then Exit Do
            tmpstr = Replace(tmpstr, strFind, strReplace, 1, -1)
        Loop
        Return tmpstr

    End Function
#End Region
    Const MF_BYPOSITION As Int32 = 1024
    Const MF_REMOVE As Int32 = 4096

    ''' <summary>
    ''' Takes the last two entries off the form's window menu by position and redraws the title bar
    ''' so the change shows at once.
    ''' </summary>
    Sub RemoveCloseButton(ByVal frmForm As Form)
        Dim hMenu As IntPtr
        Dim menuItemCount As Int32

        ' Get the Window menu.

        hMenu = GetSystemMenu(frmForm.Handle, 0)
        ' A zero handle means no menu was obtained, so nothing is touched.
        If Not (hMenu.Equals(IntPtr.Zero)) Then

            ' Get the number of items in the Window menu.
            menuItemCount = GetMenuItemCount(hMenu)

            If menuItemCount > 0 Then
                ' The last item is removed first so that position menuItemCount - 2 still points
                ' at the item that was second to last.
                RemoveMenu(hMenu, menuItemCount - 1, MF_BYPOSITION Or MF_REMOVE)
                RemoveMenu(hMenu, menuItemCount - 2, MF_BYPOSITION Or MF_REMOVE)
                DrawMenuBar(frmForm.Handle)

            End If
        End If
    End Sub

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
        g.Dispose()
        oldBmp.Dispose()

        Return newBmp

    End Function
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
    Public Function DeletPanelTypeSelected(ByVal lstBox As ListBox) As Boolean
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
            Return True
        End If

    End Function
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

End Module
