Imports Xunit
Imports RALNONEX

''' <summary>RALNONEX's builder, opened as the project window opens it.</summary>
Public Class RALNONEXTests

    Friend Shared Function OpenBuilder() As frmPanelBuilder
        Assert.True(StartPB(IO.Path.GetTempPath()))
        Dim f As New frmPanelBuilder
        f.Show()
        Pump()
        Return f
    End Function

    Friend Shared Sub CloseBuilder(ByVal f As frmPanelBuilder)
        typeChanged = False
        Using a As New Answerer()
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BuilderOpensWithPaletteAndTheProjectTypes()
        Dim dir As String = NewProject("R1")
        IO.File.WriteAllText(dir & "/Old.pty", "[PanelBuilder Info]")
        Dim f As frmPanelBuilder = OpenBuilder()
        Assert.True(f.TabG_8.Checked)
        Assert.Contains("Old.pty", f.lstTypesList.Items.Cast(Of String))
        Assert.Equal("JX23xx", cPanel(0).PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTypeFilesAndOpenBringsThePanelBack()
        Dim dir As String = NewProject("R2")
        Dim f As frmPanelBuilder = OpenBuilder()
        cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_43
        f.cboTypes.Text = "T43"
        strPanelTypeName = "T43"
        f.btnSaveType.PerformClick()
        Pump()
        Assert.True(IO.File.Exists(dir & "/T43.pty"))
        Assert.True(IO.File.Exists(dir & "/3DSYM/T43.msb"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/T43.Jpeg"))
        Assert.Equal(17, IO.Directory.GetFiles(dir & "/SIFFILES", "*T43.sif").Length)
        Assert.Equal(17, IO.Directory.GetFiles(dir & "/SIFFILES", "*T43.typ").Length)
        ' New sets the default panel up again; opening the saved type brings the 43" frame back
        f.mnuNew.PerformClick()
        Pump()
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_23, cPanel(0).pHeight)
        f.lstTypesList.SelectedItem = "T43.pty"
        Run(f, "OpenTypeselected")
        Pump()
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_43, cPanel(0).pHeight)
        Assert.Equal("T43", strPanelTypeName)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ClosingTheBuilderBringsTheProjectWindowBack()
        NewProject("R3")
        Dim f As frmPanelBuilder = OpenBuilder()
        typeChanged = False
        Using a As New Answerer()
            f.Close()
            Assert.Equal("frmProjectBuilt", a.Seen(0).Split("|"c)(1))
        End Using
    End Sub

End Class
