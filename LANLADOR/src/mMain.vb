''' <summary>
''' The start of the T/O/S builder, as the other product lines' StartPB: it creates the base panel
''' and its four stack-on panels, sets the settings file (the project chooser's, in the Windows
''' folder), its catalog code and records the version; the title stands in mDeclare.
''' </summary>
Module mMain

    Public Function StartPB() As Boolean
        ReDim cPanel(4)
        For i As Integer = 0 To 4
            cPanel(i) = New cTOSPanel
            cPanel(i).Index = i
        Next
        CatalogCode = "TOS"
        strPathINI = GetWinPath() & "\" & inifileName & ".ini"
        strVersion = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        Return True
    End Function

End Module
