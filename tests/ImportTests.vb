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

    <Fact>
    Public Sub RALNONEXImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I6")
        IO.File.WriteAllText(dir & "/catalog.mdb", "")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        Using a As New Answerer(Choose(dir & "/catalog.mdb"),
                                Sub(w As Form)
                                    Dim d As QUALALIN.frmImporting = DirectCast(w, QUALALIN.frmImporting)
                                    Assert.Equal("23A - 23"" laminate screen", d.lstTypes.Items(0))
                                    d.lstTypes.SetItemChecked(0, True)
                                    d.lstTypes.SetItemChecked(1, True)
                                    d.cmdOK.PerformClick()
                                End Sub)
            f.mnuImport.PerformClick()
        End Using
        Assert.True(IO.File.Exists(dir & "/43B.pty"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/3623A.sif"))
        f.lstTypesList.SelectedItem = "23A.pty"
        Run(f, "OpenTypeselected")
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_23, cPanel(0).pHeight)
        Assert.Equal("LM1", cTile.First(Function(t) t.Placed AndAlso t.Type = RIEPAD.Types.Laminate).sifData.ONs(1, 1))
        ' a catalog without types of this product line gets the code's message
        CatalogCode = "NONE"
        Using a As New Answerer(Choose(dir & "/catalog.mdb"))
            f.mnuImport.PerformClick()
            Assert.Contains("No panel type found", a.Seen(1))
        End Using
        CatalogCode = "OBRELIA"
        RALNONEXTests.CloseBuilder(f)
    End Sub

End Class
