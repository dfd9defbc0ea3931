''' <summary>
''' Starts the program: the project chooser (frmProject) opens first, its OK opens the project
''' window (frmProjectBuilt), which offers each product line's builder.
''' </summary>
Module mStart

    Public Sub Main()
        Application.EnableVisualStyles()
        LANLADOR.strPathINI = RALNONEX.GetWinPath() & "\" & LANLADOR.inifileName & ".ini"
        With RALNONEX.frmProjectBuilt.Builders
            .Add(New KeyValuePair(Of String, Func(Of Form))("RALNONEX", _
                Function() If(RALNONEX.StartPB(IO.Path.GetTempPath()), New RALNONEX.frmPanelBuilder, Nothing)))
            .Add(New KeyValuePair(Of String, Func(Of Form))("QUALALIN", _
                Function() If(QUALALIN.StartPB(IO.Path.GetTempPath()), New QUALALIN.frmPanelBuilder, Nothing)))
        End With
        Dim chooser As New LANLADOR.frmProject
        chooser.ShowDialog()
    End Sub

End Module
