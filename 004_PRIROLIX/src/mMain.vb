''' <summary>
''' The builder's start, as the other product lines' StartPB: creates the five frames, points the
''' settings at Windir\PPTST.ini, records the version there and loads the colour table.
''' </summary>
Module mMain

    Public Function StartPB(ByVal tmpPath As String) As Boolean
        ReDim cPanel(4)
        For i As Integer = 0 To 4
            cPanel(i) = New cTSTPanel
            cPanel(i).Index = i
        Next
        sTempFilePath = tmpPath
        strPathINI = GetWinPath() & "\" & inifileName & ".ini"
        strVersion = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        INI_Write(inifileName, "Version", strVersion, strPathINI)
        cColor.SetACADColors()
        Return True
    End Function

End Module
