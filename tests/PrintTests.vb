Imports Xunit
Imports RALNONEX

''' <summary>B19, B20: print and print preview, in RALNONEX's builder.</summary>
Public Class PrintTests

    ''' <summary>Saves two types, a 23" and a 43" frame, and leaves the builder on the 43" one.</summary>
    Private Shared Function BuilderWithTwoTypes(ByVal project As String) As frmPanelBuilder
        NewProject(project)
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        For Each h As cOBRELIAPanel.PanelHeights In {cOBRELIAPanel.PanelHeights.PH_23, cOBRELIAPanel.PanelHeights.PH_43}
            cPanel(0).pHeight = h
            strPanelTypeName = h.ToString().Replace("PH_", "T")
            f.cboTypes.Text = strPanelTypeName
            f.btnSaveType.PerformClick()
            Pump()
        Next
        Return f
    End Function

    ''' <summary>A reply that presses these buttons of the window in turn.</summary>
    Private Shared Function Presses(ByVal ParamArray captions() As String) As Action(Of Form)
        Return Sub(w As Form)
                   For Each c As String In captions
                       Answerer.Press(c)(w)
                   Next
               End Sub
    End Function

    ''' <summary>
    ''' Print with nothing checked prints nothing (OK as Cancel); with all checked, the preview's
    ''' Print sends the pages to the printer, whose PDF then holds the texts.
    ''' </summary>
    Private Shared Sub PrintsOnlyTheSelection(ByVal doPrint As Action, ByVal ParamArray texts() As String)
        Using a As New Answerer(Presses("Reset", "OK"))
            doPrint()
            Pump()
            Assert.Equal(1, a.Seen.Count)
        End Using
        Dim pdf As String = Environment.GetEnvironmentVariable("HOME") & "/PDF"
        Dim before As Integer = If(IO.Directory.Exists(pdf), IO.Directory.GetFiles(pdf).Length, 0)
        Using a As New Answerer(Presses("Check All", "OK"), Presses("Print", "Close"))
            doPrint()
            Assert.Equal("Print Preview|frmPreview", a.Seen(1))
        End Using
        ' the printer writes the PDF a page at a time: read it until all pages are there
        Dim text As String = ""
        For waited As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            If IO.Directory.Exists(pdf) AndAlso IO.Directory.GetFiles(pdf).Length > before Then
                Dim newest As String = New IO.DirectoryInfo(pdf).GetFiles().OrderBy(Function(x) x.LastWriteTime).Last().FullName
                Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & newest & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                text = p.StandardOutput.ReadToEnd()
                If texts.All(Function(t) text.Contains(t)) Then Exit For
            End If
        Next
        For Each t As String In texts
            Assert.Contains(t, text)
        Next
    End Sub

    <Fact>
    Public Sub PreviewShowsTheCurrentTypeWithItsPartNumbersAndColourLabels()
        Dim f As frmPanelBuilder = BuilderWithTwoTypes("PV")
        Using a As New Answerer()
            Run(f, "DoPrintPreview")
            Assert.Equal("Print Preview|frmPreview", a.Seen(0))
        End Using
        Assert.Equal(1, PanelTypeDocument.Length)
        Assert.Equal({"T43"}, PreviewPanelType)
        Assert.Equal("JX43xx", PanelOptionPreview(0).PN(0))
        ' the colour labels of two outside tiles are split with their heights, with no error
        For i As Integer = 0 To 1
            cTile(i).Placed = True
            cTile(i).PanelLocation = RIEPAD.PanelLocations.PanelOutside
            cTile(i).Type = RIEPAD.Types.Laminate
        Next
        TileColorTextLabel = {"", CStr(Run(f, "ColorTextLabel"))}
        TileColorTextLabelTop = {"", CStr(Run(f, "ColorTextLabelTop"))}
        Using a As New Answerer()
            ShowPrintPreview(1)
            Assert.Empty(a.Seen)
        End Using
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PrintOfTheSelectedTypesWritesThemToThePrinter()
        Dim f As frmPanelBuilder = BuilderWithTwoTypes("PR")
        PrintsOnlyTheSelection(Sub() Run(f, "DoPrint"), "T23", "JX23xx", "T43", "JX43xx")
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub LANLADORPreviewShowsTheCurrentTypeAndPrintWritesTheSelected()
        NewProject("PL")
        Dim f As LANLADOR.frmPanelBuilder = LANLADORTests.OpenBuilder()
        For Each frame As PictureBox In {f.Ex_BaseFrame_P_0, f.Ex_BaseFrame_P_1}
            Using a As New Answerer(Answerer.Press("OK"))
                Run(f, "Ex_BaseFrame_P_MouseDown", frame, LANLADORTests.Click)
            End Using
            f.cboTypes.Text = "P" & frame.Tag.ToString()
            f.mnuSave.PerformClick()
        Next
        Using a As New Answerer()
            Run(f, "DoPrintPreview")
            Assert.Equal("Print Preview|frmPreview", a.Seen(0))
        End Using
        Assert.Equal({"P1"}, PreviewPanelType)
        Assert.Equal("PE42xx", PanelOptionPreview(0).PN(0))
        PrintsOnlyTheSelection(Sub() Run(f, "DoPrint"), "P0", "PE36xx", "P1", "PE42xx", "??")
        LANLADORTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PRIROLIXPreviewAndPrintShowTheSavedTypesWithTheirOptions()
        NewProject("P4")
        Dim f As PRIROLIX.frmPanelBuilder = PRIROLIXTests.OpenBuilder(True)
        For Each n As String In {"T36", "T42"}
            PRIROLIXTests.Frame(f, If(n = "T36", "Ex_BaseFrame_MPR_MouseDown", "Ex_BaseFrame_MP_MouseDown"), If(n = "T36", f.Ex_BaseFrame_MPR_0, f.Ex_BaseFrame_MP_1), "optNone")
            f.cboTypes.Text = n
            f.btnSaveType.PerformClick()
            Pump()
        Next
        Using a As New Answerer()
            Run(f, "DoPrintPreview")
            Assert.Equal("Print Preview|frmPreview", a.Seen(0))
        End Using
        Assert.Equal({"T42"}, PreviewPanelType)
        Assert.Equal({"TPMN42xx", "GR" & Environment.NewLine & "LG"}, {PanelOptionPreview(0).PN(0), PanelOptionPreview(0).OC(0)})
        PrintsOnlyTheSelection(Sub() Run(f, "DoPrint"), "T36", "TPM36xx", "BK", "T42", "TPMN42xx", "GR")
        PRIROLIXTests.CloseBuilder(f)
    End Sub

End Class
