''' <summary>
''' The builder's start, as the other product lines' StartPB: creates the five frames, points the
''' settings at Windir\PPTST.ini and loads the colour table.
''' </summary>
Module mMain

    Public Function StartPB() As Boolean
        ReDim cPanel(4)
        For i As Integer = 0 To 4
            cPanel(i) = New cTSTPanel
            cPanel(i).Index = i
        Next
        CatalogCode = "TALNEDOR"
        strPathINI = GetWinPath() & "\" & inifileName & ".ini"
        strVersion = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        cColor.SetACADColors()
        Return True
    End Function

End Module
