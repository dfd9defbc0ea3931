' Drives the program's start: Main shows the project chooser, the chooser creates and checks
' project folders and records the path in its settings file, and OK opens the project window with
' its builder list. The tests set the shared path and settings globals of the LANLADOR and
' RALNONEX modules themselves before calling in.
Imports Xunit

''' <summary>P1-P4: the start, the project chooser and the project window.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheProjectChooser()
        ' Cancel closes the chooser, so Main returns after showing it.
        Using a As New Answerer(Answerer.Press("Cancel"))
            PanelBuilder.mStart.Main()
            Assert.Equal("frmProject", a.Seen(0).Split("|"c)(1))
        End Using
    End Sub

    <Fact>
    Public Sub NewProjectMakesTheFolderWithItsSubfolders()
        ' A new folder for each run keeps projects from earlier runs from being seen as already
        ' existing.
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "pbtests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(root)
        LANLADOR.strPathINI = root & "\PPTOS.ini"
        RALNONEX.strTheProjectName = "Alpha.prj"
        RALNONEX.strTheProjectPath = root & "\Alpha.prj"
        Dim chooser As New LANLADOR.frmProject
        ' The folders are made from strTheProjectPath, and True is returned on success.
        Assert.True(CBool(Run(chooser, "CreateTheProjectFolders")))
        For Each d As String In {"3DSYM", "DRAWINGS", "SIFFILES"}
            Assert.True(IO.Directory.Exists(root & "/Alpha.prj/" & d), d)
        Next
        ' the chooser remembers it and accepts it as a project when it is opened again
        Assert.Equal(root & "\Alpha.prj", RALNONEX.INI_Read("PPTOS", "Project Path", LANLADOR.strPathINI))
        ' A folder holding the three subfolders counts as a project, and a missing folder does
        ' not.
        Assert.True(CBool(Run(chooser, "CheckTheProjectFolders", root & "\Alpha.prj")))
        Assert.False(CBool(Run(chooser, "CheckTheProjectFolders", root & "\Beta")))
        ' a second project of the same name is refused with the code's message
        Using a As New Answerer()
            Assert.False(CBool(Run(chooser, "CreateTheProjectFolders")))
            Assert.Contains("already exist", a.Seen(0))
        End Using
    End Sub

    <Fact>
    Public Sub OkOpensTheProjectWindowWithTheBuilders()
        NewProject("Gamma")
        ' The path and name are written where the chooser started by Main reads them, so OK opens
        ' this project.
        Dim ini As String = RALNONEX.GetWinPath() & "\PPTOS.ini"
        RALNONEX.INI_Write("PPTOS", "Project Path", RALNONEX.strTheProjectPath, ini)
        RALNONEX.INI_Write("PPTOS", "Project Name", "Gamma.prj", ini)
        Dim lines As New List(Of String)
        Using a As New Answerer(Answerer.Press("OK"),
                                Sub(f As Form)
                                    lines.AddRange(DirectCast(f, RALNONEX.frmProjectBuilt).lstBuilders.Items.Cast(Of String))
                                    f.Close()
                                End Sub)
            PanelBuilder.mStart.Main()
            Assert.Equal("frmProjectBuilt", a.Seen(1).Split("|"c)(1))
        End Using
        Assert.Contains("RALNONEX", lines)
        ' Opening the project sets the SIF folder under the project path.
        Assert.EndsWith("Gamma.prj\SIFFILES", RALNONEX.strTheSIFFiles_Dir)
    End Sub

End Class
