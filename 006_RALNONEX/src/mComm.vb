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

End Module
