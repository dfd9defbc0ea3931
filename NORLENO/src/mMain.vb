''' <summary>
''' The start of this product line (it had none; the shortest code that does what the other
''' lines' StartPB do): creates the 26 panels, sets the settings INI path, the catalog code and
''' the version. The title is STITLE and the builder's own caption.
''' </summary>
Module mMain

    Public Function StartPB() As Boolean
        For i As Integer = 0 To 25
            cPanel(i) = New cTLEPanel
            cPanel(i).Index = i
        Next
        strPathINI = GetWinPath() & "\" & iniFileName & ".ini"
        CatalogCode = "TLE"
        strVersion = System.Reflection.Assembly.GetExecutingAssembly().GetName.Version.ToString
        Return True
    End Function

End Module
