''' <summary>
''' Starts the program: the project chooser (frmProject) opens first, its OK opens the project
''' window (frmProjectBuilt), which offers each product line's builder.
''' </summary>
Module mStart

    Public Sub Main()
        Application.EnableVisualStyles()
        LANLADOR.strPathINI = RALNONEX.GetWinPath() & "\" & LANLADOR.inifileName & ".ini"
        With RALNONEX.frmProjectBuilt.Builders
            .Add(New KeyValuePair(Of String, Func(Of Form))("LANLADOR", _
                Function() If(LANLADOR.StartPB(), New LANLADOR.frmPanelBuilder, Nothing)))
            .Add(New KeyValuePair(Of String, Func(Of Form))("NORLENO", _
                Function() If(NORLENO.StartPB(), New NORLENO.frmPanelBuilder, Nothing)))
            ' ZenneRex's builder has no close code of its own: the project window comes back on its close
            .Add(New KeyValuePair(Of String, Func(Of Form))("ZenneRex", Function()
                ZenneRex.StartPB()
                Dim f As New ZenneRex.frmPanelBuilder
                AddHandler f.FormClosed, Sub()
                    f.Hide()
                    Call New RALNONEX.frmProjectBuilt().ShowDialog()
                End Sub
                Return f
            End Function))
            .Add(New KeyValuePair(Of String, Func(Of Form))("PRIROLIX", _
                Function() If(PRIROLIX.StartPB(), New PRIROLIX.frmPanelBuilder, Nothing)))
            .Add(New KeyValuePair(Of String, Func(Of Form))("QUALALIN", _
                Function() If(QUALALIN.StartPB(IO.Path.GetTempPath()), New QUALALIN.frmPanelBuilder, Nothing)))
            .Add(New KeyValuePair(Of String, Func(Of Form))("RALNONEX", _
                Function() If(RALNONEX.StartPB(IO.Path.GetTempPath()), New RALNONEX.frmPanelBuilder, Nothing)))
        End With
        Dim chooser As New LANLADOR.frmProject
        chooser.ShowDialog()
    End Sub

End Module
