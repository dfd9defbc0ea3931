''' <summary>
''' Lets the user open or create a project folder whose name ends in .PRJ, then hands off to the
''' build window. The load handler restores the last project path and name from the settings file
''' with INI_Read. Open and New each set the shared project name and path variables, derive the
''' 3DSYM, DRAWINGS and SIFFILES subfolder paths from them, and save name and path back with
''' INI_Write. OK needs both name and path to be set; it then closes this form and shows
''' frmProjectBuilt modally. The form stays top-most except while the new-project name prompt is
''' open.
''' </summary>
Public Class frmProject

    ''' <summary>
    ''' Hides before closing, so the form disappears at once; no project settings are changed on
    ''' cancel.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Visible = False
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Both shared values must be non-empty; they are left blank after a failed load or a
        ' failed create.
        If strTheProjectPath = "" Or strTheProjectName = "" Then
            MsgBox("There is currently no project selected to work on." & vbCr & "Click OPEN to work on an existing project, or click NEW to create a project.", MsgBoxStyle.Exclamation, "  No Project Selected")
        Else
            ' The subfolder paths are rebuilt here because the load handler restores only the
            ' project path and name, not these three paths.
            strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
            strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
            strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"


            ' This form is hidden and closed before the build window opens, so the two never show
            ' together; the handler keeps running after Close.
            Me.Visible = False
            Me.Close()

            Dim NewProjectModule As frmProjectBuilt
            NewProjectModule = New frmProjectBuilt
            NewProjectModule.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Returns the chosen folder, or an empty string when the dialog is dismissed any other way;
    ''' callers treat empty as "user cancelled".
    ''' </summary>
    Private Function BrowseForProjectFolder(ByVal Desc As String, ByVal SelectPath As String) As String

        Dim dlgResult As System.Windows.Forms.DialogResult

        With FolderBrowser
            .Description = Desc
            .SelectedPath = SelectPath

            dlgResult = FolderBrowser.ShowDialog

            If dlgResult = Windows.Forms.DialogResult.OK Then
                Return .SelectedPath
            End If
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Checks that a folder looks like an existing project: the name must end in .PRJ in any case,
    ''' e.g. "Alpha.prj" passes and "Alpha" fails before any disk access.
    ''' </summary>
    Private Function CheckTheProjectFolders(ByRef FolderPathToCheck As String) As Boolean

        Dim TempStr As String
        Dim StrChk As String

        TempStr = FolderPathToCheck

        ' Guards the Substring below, which would throw on a path shorter than four characters.
        If Len(TempStr) < 4 Then
            Return False
        End If

        StrChk = UCase(TempStr.Substring(CType(Len(TempStr) - 4, Integer), 4))

        If StrChk <> ".PRJ" Then
            Return False
        End If

        ' Existence is probed by trying to create the folders; error 75, which
        ' CreateTheProjectFolders treats as an already existing folder, means the project is there
        ' and the check passes.
        Try
            MkDir(FolderPathToCheck)
            MkDir(FolderPathToCheck & "\3DSYM")
            MkDir(FolderPathToCheck & "\DRAWINGS")
            MkDir(FolderPathToCheck & "\SIFFILES")

        Catch When Err.Number = 75
            Return True

        End Try

        ' Reached only when creation raised no error, meaning the folder did not exist; the
        ' folders just made are removed and the check fails.
        RmDir(FolderPathToCheck)
        RmDir(FolderPathToCheck & "\3DSYM")
        RmDir(FolderPathToCheck & "\DRAWINGS")
        RmDir(FolderPathToCheck & "\SIFFILES")
        Return False

    End Function

    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click

        Dim Ans As MsgBoxResult
        Dim strFolder As String
        Dim iLastSlash As Integer
        Dim strTheName As String
        Dim strThePath As String
        Dim strMsg As String

        ' The string comparison is true for any non-empty path, so the browser starts in the
        ' current project when there is one.
        If strTheProjectPath > "" Then
            strFolder = BrowseForProjectFolder("Please locate project folder to open :" & vbCr & _
                                                "( Project folder name should end with ""." & "PRJ" & """ )", strTheProjectPath)
        Else
            strFolder = BrowseForProjectFolder("Please locate project folder to open :" & vbCr & _
                                                   "( Project folder name should end with ""." & "PRJ""" & " )", "C:\")
        End If

        If strFolder = "" Then Exit Sub   'If the user didn't select a folder, just ignore to next step...
        If CheckTheProjectFolders(strFolder) = True Then
            ' Splits the full path at its last backslash. For "C:\Work\Alpha.PRJ" the backslash is
            ' at position 8, giving name "Alpha.PRJ" and root "C:\Work" (the first 7 characters).
            iLastSlash = Math.Max(InStrRev(strFolder, "\"), InStrRev(strFolder, "/")) ' Pulls out the project folder name...
            strTheName = Mid(strFolder, iLastSlash + 1)          ' ......
            strThePath = strFolder.Substring(0, iLastSlash - 1) ' Pulls out the project root folder...

            strMsg = "The selected Project Location  =  " & strThePath & vbCr & _
                     "The selected Project Name      =  " & strTheName & vbCr & vbCr & _
                     "Open this project ?"

            Ans = MsgBox(strMsg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "  Verify Information")

            If Ans = MsgBoxResult.Yes Then
                'Lets set th new project name and path if they didn't change thr answer
                strTheProjectName = strTheName
                ' The path is rebuilt from root and name, so for the example above it is again
                ' "C:\Work\Alpha.PRJ".
                strTheProjectPath = strThePath & "\" & strTheProjectName

                strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
                strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
                strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"

                ' Saving both keys means the load handler reopens this project next time.
                INI_Write(inifileName, "Project Path", strTheProjectPath, strPathINI)
                INI_Write(inifileName, "Project Name", strTheProjectName, strPathINI)
                lblCurrentProjectName.Text = strTheProjectName

            End If


        Else        'This folder wasn't a project folder... on selecrion, just ignore...

            MsgBox("Invalid project folder was selected.  Can not open the project.", MsgBoxStyle.Exclamation, "  Invalid Folder Selected")
        End If
    End Sub

    ''' <summary>
    ''' Personal maps to the user's My Documents folder; used as the start folder when creating a
    ''' project.
    ''' </summary>
    Public Function GetMyDocumentsDir() As String

        Return Environment.GetFolderPath(Environment.SpecialFolder.Personal)

    End Function

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click

        Dim strNewProjectName As String
        Dim strFolder As String
        Dim strMsg As String
        Dim Ans As MsgBoxResult
        Dim StrChk As String
        Dim Leng As Integer

        Try

            ' Get path to new project...
            strFolder = BrowseForProjectFolder("Please select a folder to put new project in :" & vbCr & _
                                                "(Folder should NOT end with ""." & "PRJ" & """ )", GetMyDocumentsDir())
            'This is a new project so we need to put it in another project or a general folder to be the new projects' parent folder...

            If strFolder = "" Then Exit Sub
            ' A parent folder containing ".PRJ" anywhere is refused. The warning is shown only
            ' when the name ends with .PRJ, e.g. "C:\Old.PRJ"; a path like "C:\a.PRJx\b" exits
            ' without a message.
            If InStr(UCase(strFolder), ".PRJ") > 0 Then
                StrChk = UCase(strFolder.Substring(CType(Math.Abs(Len(strFolder) - 4), Integer), 4))
                If StrChk = ".PRJ" Then
                    MsgBox("Invalid folder was selected to locate the new project in." & vbCr & vbCr, MsgBoxStyle.Exclamation, "  Invalid Folder Selected")
                End If
                Exit Sub
            End If

' Jump target for re-prompting; both an empty name and a name that is too long loop back here.
Get_New_Project_Name:

            'Get new project name to add to the path to make the final project path\name...
            TopMost = False
            ' TopMost is turned off just before this so the input box is not hidden behind the
            ' top-most form; InputBox returns an empty string when the user cancels.
            strNewProjectName = InputBox("Please enter the name of your new project :" & vbCr & _
                                 vbCr & "(  i.e.  -  'My Project'  )" & vbCr & vbCr & _
                                 "* NOTE - Project name length limit = 75 characters", "  Enter The Project Name", "My Project")

            ' An empty name asks for confirmation. Yes returns to this dialog and stops; No keeps
            ' the name empty so the GoTo below asks again.
            If strNewProjectName = "" Then
                Ans = MsgBox("Are you sure you do not want to create new project?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Cancel Input New Project")
                If Ans = MsgBoxResult.Yes Then
                    strNewProjectName = ""
                    ' Restores the top-most state turned off for the name prompt.
                    TopMost = True
                    Exit Sub
                Else
                    strNewProjectName = ""
                End If
            End If

            'Lets see if the project name is too long...
            If Len(strNewProjectName) > 75 Then
                ' The limit matches the 75-character note in the prompt; clearing the name sends
                ' the user back to the prompt.
                MsgBox("You can not have a project name longer than 75 characters." & vbCr & _
                           "Your project name was " & Len(strNewProjectName) & " characters long.  Please limit the size of your project name.", _
                           MsgBoxStyle.Exclamation, "  Project Name Too Long")
                strNewProjectName = ""
            End If

            'If here is an error, make him try again to enter a new name...
            If strNewProjectName = "" Then GoTo Get_New_Project_Name

            ' Restores the top-most state turned off for the name prompt.
            TopMost = True

            strMsg = "The selected Project Location  =  " & strFolder & vbCr & _
                     "The selected Project Name      =  " & strNewProjectName & vbCr & vbCr & _
                     "Create this project ?"

            Ans = MsgBox(strMsg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "  Verify Information")

            If Ans = MsgBoxResult.No Then Exit Sub

            ' Ensures the folder name ends in .prj so CheckTheProjectFolders accepts it later: "My
            ' Project" becomes "My Project.prj", "ab" (under four characters) becomes "ab.prj",
            ' and "Job.PRJ" is left as is.
            Leng = Len(strNewProjectName)
            If Leng < 4 Then
                strNewProjectName = strNewProjectName & ".prj"
            Else
                StrChk = UCase(strNewProjectName.Substring(CType(Len(strNewProjectName) - 4, Integer), 4))

                If StrChk <> ".PRJ" Then
                    strNewProjectName = strNewProjectName & ".prj"
                End If

            End If


            strTheProjectName = strNewProjectName

            ' The browser can return a root with a trailing backslash, such as "C:\", so only one
            ' separator is added: "C:\" plus "ab.prj" gives "C:\ab.prj".
            StrChk = strFolder.Substring(CType(Len(strFolder) - 1, Integer), 1)

            If StrChk = "\" Then
                strTheProjectPath = strFolder & strTheProjectName
            Else
                strTheProjectPath = strFolder & "\" & strTheProjectName
            End If

            ' On failure the creator has already shown a message, so this handler just stops
            ' without updating the label.
            If CreateTheProjectFolders() = False Then
                Exit Sub
            End If


            lblCurrentProjectName.Text = strTheProjectName

        Catch ex As Exception
            ' Any unexpected error in the steps above is shown in a message instead of being
            ' raised from the click handler.
            MsgBox(ex.Message, MsgBoxStyle.Information, "ProjectPanel for T/O/S")
        End Try
    End Sub

    ''' <summary>
    ''' Creates the project folder and its three subfolders from the shared project path, then
    ''' stores the subfolder paths and saves name and path to settings. Returns False without saving
    ''' anything when creation fails.
    ''' </summary>
    Private Function CreateTheProjectFolders() As Boolean

        Dim strMsg As String

        Try
            MkDir(strTheProjectPath)
            MkDir(strTheProjectPath & "\3DSYM")
            MkDir(strTheProjectPath & "\DRAWINGS")
            MkDir(strTheProjectPath & "\SIFFILES")

        Catch When Err.Number = 75 ' Folder/path already exists...
            ' An existing project is reported, and the shared name, path and label are cleared so
            ' OK will refuse to continue.
            strMsg = "The Project  """ & strTheProjectName & """  already exist." & vbCr & vbCr & _
                      "Please pick a location to place your new project that does not already contain a project, " & _
                      "or select a different project name."

            MsgBox(strMsg, MsgBoxStyle.Exclamation, "  Invalid Project Location")

            strTheProjectName = ""
            strTheProjectPath = ""
            lblCurrentProjectName.Text = strTheProjectName

            Return False

        Catch
            ' Any other error is shown with its source, number and description. The shared name
            ' and path keep the new values, but nothing is saved to settings.
            strMsg = Err.Source & " caused an error while trying to create your project." & vbCr & vbCr & _
                                   "Error Number  =  " & Err.Number & vbCr & _
                                   "Error Description  =  " & Err.Description & vbCr & vbCr & _
                                   "Would you like to try to continue create the project?"

            MsgBox(strMsg, MsgBoxStyle.Information)

            Return False

        End Try


        strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
        strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
        strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"


        INI_Write(inifileName, "Project Path", strTheProjectPath, strPathINI)
        INI_Write(inifileName, "Project Name", strTheProjectName, strPathINI)

        Return True

    End Function

    Private Sub frmProject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call RemoveCloseButton(Me)

        ' An empty string is the default when the settings file has no entry.
        strTheProjectPath = INI_Read(inifileName, "Project Path", strPathINI, "")
        strTheProjectName = INI_Read(inifileName, "Project Name", strPathINI, "")


        ' Changing into the saved folder doubles as an existence check; a missing or unreachable
        ' folder raises and goes to the handler below.
        Try
            If strTheProjectPath = "" Then
                ChDir(IO.Path.GetPathRoot(CurDir()))

            Else
                ChDir(strTheProjectPath)

            End If

        Catch ex As Exception
            ' Clears all shared project state and writes the blanks back to settings, so a folder
            ' that no longer exists is not restored on the next load.
            MsgBox(ex.Message, MsgBoxStyle.Information, "ProjectPanel for T/O/S")
            strTheProjectName = ""
            strTheProjectPath = ""
            strThe3DSym_Dir = ""
            strTheDrawings_Dir = ""
            strTheSIFFiles_Dir = ""
            INI_Write(inifileName, "Project Path", strTheProjectPath, strPathINI)
            INI_Write(inifileName, "Project Name", strTheProjectName, strPathINI)

        End Try

        lblCurrentProjectName.Text = strTheProjectName

    End Sub

    Private Sub frmProject_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Makes the form top-most again each time it is activated, including after the name prompt
        ' leaves TopMost off.
        TopMost = True
    End Sub

End Class
