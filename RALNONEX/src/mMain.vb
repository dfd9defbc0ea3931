Option Strict On
Option Explicit On 
Imports System
Imports System.Windows.Forms
Imports System.Drawing.Printing

''' <summary>
''' Runs the startup checks and setup: it refuses a second running copy, creates the two panels,
''' records the paths, warns about large fonts and small screens, writes the version and root folder
''' to the INI file and loads the colour table.
''' </summary>
Module mMain


    Public Function StartPB(ByVal tmpPath As String) As Boolean

        'first check to see if this program is running more than one copy is running....
        If UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
            ' GetProcessesByName includes this process, so an upper bound above 0 means another
            ' copy with the same name is running.
            MsgBox("This program has already been run.", MsgBoxStyle.Information)
            Return False
        End If


        Try
            ReDim mDeclare.cPanel(1)

            For i As Integer = 0 To 1
                mDeclare.cPanel(i) = New cOBRELIAPanel
                mDeclare.cPanel(i).Index = i
            Next


            mDeclare.sTempfilePath = tmpPath
            CatalogCode = "OBRELIA"

            ' The INI path must be set before the INI_Write calls below use it.
            mDeclare.strPathINI = mComm.GetWinPath() & "\" & mDeclare.iniFileName & ".ini"
            ' A No to carrying on with large fonts ends the start.
            If mFont.UsingLargFont() Then Return False
            If Windows.Forms.Screen.PrimaryScreen.Bounds.Width < 800 Then

                MsgBox("Your current screen resolution is " & Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height & "." & vbCrLf & _
                        "This program is designed to run at 800x600 or higher.", MsgBoxStyle.Exclamation, "Screen resolution")

            End If

            myDocument = mComm.GetMyDocumentsDir()
            strVersion = System.Reflection.Assembly.GetExecutingAssembly().GetName.Version.ToString
            mComm.INI_Write(mDeclare.iniFileName, "Version", strVersion, mDeclare.strPathINI)
            mComm.INI_Write(mDeclare.iniFileName, "RootDir", mComm.AppPath(), mDeclare.strPathINI)
            cColor.SetACADColors()

        Catch ex As Exception

            ' Any exception during setup is shown and makes startup return False.
            MsgBox(ex.Message, MsgBoxStyle.Critical, STITLE)
            Return False
        End Try
        Return True
    End Function

End Module
