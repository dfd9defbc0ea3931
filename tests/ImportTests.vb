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

    ''' <summary>
    ''' Imports the first two types of the sample catalog (file, an empty .mdb that names it) with
    ''' this Import menu; the list must show first as its first type.
    ''' </summary>
    Private Shared Sub ImportFirstTwo(ByVal import As ToolStripMenuItem, ByVal file As String, ByVal first As String)
        IO.File.WriteAllText(file, "")
        Using a As New Answerer(Choose(file),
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

    ''' <summary>With a catalog code that no type of the catalog has, Import shows the code's message.</summary>
    Private Shared Sub NoTypeFound(ByVal import As ToolStripMenuItem, ByVal file As String)
        Dim code As String = CatalogCode
        CatalogCode = "NONE"
        Using a As New Answerer(Choose(file))
            import.PerformClick()
            Assert.Contains("No panel type found", a.Seen(1))
        End Using
        CatalogCode = code
    End Sub

    <Fact>
    Public Sub RALNONEXImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I6")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        ImportFirstTwo(f.mnuImport, dir & "/catalog.mdb", "23A - 23"" laminate screen")
        Assert.True(IO.File.Exists(dir & "/43B.pty"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/3623A.sif"))
        f.lstTypesList.SelectedItem = "23A.pty"
        Run(f, "OpenTypeselected")
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_23, cPanel(0).pHeight)
        Assert.Equal("LM1", cTile.First(Function(t) t.Placed AndAlso t.Type = RIEPAD.Types.Laminate).sifData.ONs(1, 1))
        ' a catalog without types of this product line gets the code's message
        NoTypeFound(f.mnuImport, dir & "/catalog.mdb")
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub LANLADORImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I1")
        Dim f As LANLADOR.frmPanelBuilder = LANLADORTests.OpenBuilder()
        ImportFirstTwo(f.mnuImport, dir & "/catalog.mdb", "36A - 36"" acoustic panel")
        Assert.True(IO.File.Exists(dir & "/36A.pty"))
        Assert.Contains("ON=PT1", IO.File.ReadAllText(dir & "/SIFFILES/3642P.sif"))
        f.lstTypesList.SelectedItem = "36A.pty"
        Run(f, "OpenPanelTypeSelected")
        Assert.Equal(LANLADOR.cTOSPanel.PanelHeights.PH_36, LANLADOR.cPanel(0).pHeight)
        Assert.Equal("F1", LANLADOR.cTile.First(Function(t) t.Placed AndAlso t.PanelLocation = LANLADOR.TOSPAD.PanelLocations.PanelInside).sifData.ONs(1, 1))
        ' a file that is no .mdb is passed over; a catalog without types of this product line gets the code's message
        IO.File.WriteAllText(dir & "/catalog.txt", "")
        Using a As New Answerer(Choose(dir & "/catalog.txt"))
            f.mnuImport.PerformClick()
            Assert.Equal(1, a.Seen.Count)
        End Using
        NoTypeFound(f.mnuImport, dir & "/catalog.mdb")
        LANLADORTests.CloseBuilder(f)
    End Sub

End Class
