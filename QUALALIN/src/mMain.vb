Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System.Diagnostics
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic

Module mMain
    Public Function AppPath() As String

        AppPath = AppDomain.CurrentDomain.BaseDirectory

    End Function


    Public Function AppName() As String

        AppName = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name


    End Function


    Public Function GetWinPath() As String
        GetWinPath = Environ("Windir")
    End Function

    Public Function GetWinSystemPath() As String
        ' Appends "\System" to the Windows directory, which is a different folder from System32.
        GetWinSystemPath = Environ("Windir") & "\System"
    End Function

    Public Function GetMyDocumentsDir() As String
        Return Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
    End Function


    ''' <summary>
    ''' Returns False when another process with the same name is running, when the user declines to
    ''' go on with large fonts, or when any startup step throws after the error is shown. Otherwise it
    ''' sizes the panels, records paths, runs the font and screen checks, writes the version and root
    ''' directory to the INI file, sets up the ACAD colors and returns True.
    ''' </summary>
    Public Function StartPB(ByVal tmpPath As String) As Boolean

        ' The returned array includes the current process, so UBound 0 means it is alone. With two
        ' copies the array length is 2 and UBound is 1, so startup is refused.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox("This program has already been run.", vbInformation)
            StartPB = False
            Exit Function
        End If


        Try

            ReDim cPanel(4)
            Dim i As Short
            For i = 0 To 4
                cPanel(i) = New cBELROLIOPanel
                cPanel(i).Index = i
            Next i

            sTempFilePath = tmpPath
            CatalogCode = "BELROLIO"
            strPathINI = GetWinPath() & "\" & inifileName & ".ini"

            ' A No to carrying on with large fonts ends the start.
            If UsingLargFont() Then
                StartPB = False
                Exit Function
            End If

            ' Only the width is tested, so a 1024x600 screen passes.
            If Screen.PrimaryScreen.Bounds.Width < 800 Then
                MsgBox("Your current screen resolution is " & Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height & "." & vbCrLf & "This program is designed to run at 800x600 or higher.", MsgBoxStyle.Exclamation, "Screen resolution")
            End If

            sMyDocument = GetMyDocumentsDir()

            strVersion = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
            ' Both keys go under the section named by inifileName in strPathINI. An exception from
            ' these writes is caught below and makes StartPB return False.
            INI_Write(inifileName, "Version", strVersion, strPathINI)
            INI_Write(inifileName, "RootDir", AppPath(), strPathINI)

            cColor.SetACADColors()

        Catch ex As Exception

            ' Only the message is shown. Anything set before the failing step, such as cPanel or
            ' strPathINI, keeps its new value.
            MsgBox(ex.Message, MsgBoxStyle.Critical, STITLE)
            StartPB = False
            Exit Function
        End Try

        StartPB = True

    End Function


End Module
