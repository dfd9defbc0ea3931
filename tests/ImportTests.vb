Imports Xunit
Imports RALNONEX

''' <summary>B21: importing panel types from the sample catalog (catalog.mdb names its database), in each builder.</summary>
Public Class ImportTests

    ''' <summary>Answers the file dialog with this file.</summary>
    Private Shared Function Choose(ByVal file As String) As Action(Of Form)
        Return Sub(d As Form)
                   Dim all As New List(Of Control) From {d}
                   For i As Integer = 0 To Integer.MaxValue
                       If i = all.Count Then Exit For
                       all.AddRange(all(i).Controls.Cast(Of Control))
                   Next
                   all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   Answerer.Button(d, "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Imports the first two types that the project's catalog.mdb lists, the first being this one.</summary>
    Private Shared Sub ImportFirstTwo(ByVal import As ToolStripMenuItem, ByVal dir As String, ByVal first As String)
        Using a As New Answerer(Choose(dir & "/catalog.mdb"),
                                Sub(w As Form)
                                    Dim d As QUALALIN.frmImporting = DirectCast(w, QUALALIN.frmImporting)
                                    Assert.Equal(first, d.lstTypes.Items(0))
                                    d.lstTypes.SetItemChecked(0, True)
                                    d.lstTypes.SetItemChecked(1, True)
                                    d.cmdOK.PerformClick()
                                End Sub)
            import.PerformClick()
        End Using
    End Sub

    ''' <summary>A catalog without types of this product line gets the code's message.</summary>
    Private Shared Sub NoTypesMessage(ByVal import As ToolStripMenuItem, ByVal dir As String)
        Dim code As String = CatalogCode
        CatalogCode = "NONE"
        Using a As New Answerer(Choose(dir & "/catalog.mdb"))
            import.PerformClick()
            Assert.Contains("No panel type found", a.Seen(1))
        End Using
        CatalogCode = code
    End Sub

    <Fact>
    Public Sub RALNONEXImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I6")
        IO.File.WriteAllText(dir & "/catalog.mdb", "")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        ImportFirstTwo(f.mnuImport, dir, "23A - 23"" laminate screen")
        Assert.True(IO.File.Exists(dir & "/43B.pty"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/3623A.sif"))
        f.lstTypesList.SelectedItem = "23A.pty"
        Run(f, "OpenTypeselected")
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_23, cPanel(0).pHeight)
        Assert.Equal("LM1", cTile.First(Function(t) t.Placed AndAlso t.Type = RIEPAD.Types.Laminate).sifData.ONs(1, 1))
        NoTypesMessage(f.mnuImport, dir)
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub QUALALINImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I5")
        IO.File.WriteAllText(dir & "/catalog.mdb", "")
        IO.File.WriteAllText(dir & "/catalog.txt", "")
        Dim f As QUALALIN.frmPanelBuilder = QUALALINTests.OpenBuilder()
        ImportFirstTwo(f.mnuImport, dir, "29A - 29"" solid and tackable")
        Assert.True(IO.File.Exists(dir & "/29B.pty"))
        Assert.Contains("ON=LM2", IO.File.ReadAllText(dir & "/SIFFILES/3629B.sif"))
        f.lstTypesList.SelectedItem = "29A.pty"
        Run(f, "OpenPanelTypeSelected")
        Assert.Equal("UNPER29xx", QUALALIN.cPanel(0).PartNumber)
        Assert.Equal("F1", QUALALIN.cTile.First(Function(t) t.Placed AndAlso t.Type = QUALALIN.TDIPAD.TileTypes.TackableL).sifData.ONs(1, 1))
        ' a name without .mdb is passed over
        Using a As New Answerer(Choose(dir & "/catalog.txt"))
            f.mnuImport.PerformClick()
            Assert.Equal(1, a.Seen.Count)
        End Using
        NoTypesMessage(f.mnuImport, dir)
        QUALALINTests.CloseBuilder(f)
    End Sub

End Class
