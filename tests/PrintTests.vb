' Tests print preview and printing in the panel builders of RALNONEX, NORLENO, LANLADOR, PRIROLIX
' and QUALALIN. Each test starts a project, saves two types through the builder, then calls
' DoPrintPreview or DoPrint through Run while an Answerer scripts the replies to each window that
' opens and records it in Seen as "caption|form name". Preview tests then read the shared arrays
' that hold the preview (PanelTypeDocument, PreviewPanelType, PanelOptionPreview). Print tests go
' through PrintNoneThenAll, which prints every type and then has Printed search the PDF folder for
' the expected texts. Each test ends by closing its builder.
Imports Xunit
Imports RALNONEX

''' <summary>B19, B20: print and print preview, in RALNONEX's builder.</summary>
Public Class PrintTests

    ''' <summary>Saves two types, a 23" and a 43" frame, and leaves the builder on the 43" one.</summary>
    Private Shared Function BuilderWithTwoTypes(ByVal project As String) As frmPanelBuilder
        ' Each caller passes its own project name, so the two types are saved into a project of
        ' their own.
        NewProject(project)
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        ' The type name comes from the height's enum name: PH_23 gives "T23" and PH_43 gives
        ' "T43". The 43" type is saved last, so the builder is left on it, and the preview tests
        ' expect only T43.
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
        ' The closure keeps the captions and presses them in order on the same window. For
        ' example, Presses("Reset", "OK") clears the print selection and then confirms it.
        Return Sub(w As Form)
                   For Each c As String In captions
                       Answerer.Press(c)(w)
                   Next
               End Sub
    End Function

    ''' <summary>A reply that presses these buttons a moment after the window opens: the print selection lists the types while it loads.</summary>
    Private Shared Function Later(ByVal ParamArray captions() As String) As Action(Of Form)
        Return Sub(w As Form)
                   ' The 500 ms timer gives the selection window time to fill its list of types.
                   ' Without the delay, "Check All" would run against an empty list.
                   Dim t As New Timer With {.Interval = 500}
                   AddHandler t.Tick, Sub()
                                          ' The timer is disposed first, so it fires exactly once
                                          ' and the buttons are not pressed again on later ticks.
                                          t.Dispose()
                                          Presses(captions)(w)
                                      End Sub
                   t.Start()
               End Sub
    End Function

    <Fact>
    Public Sub PreviewShowsTheCurrentTypeWithItsPartNumbersAndColourLabels()
        Dim f As frmPanelBuilder = BuilderWithTwoTypes("PV")
        Using a As New Answerer()
            ' An Answerer with no replies only records the windows. The preview window is the
            ' first one to open.
            Run(f, "DoPrintPreview")
            Assert.Equal("Print Preview|frmPreview", a.Seen(0))
        End Using
        ' Only the current type is previewed: one document, named T43, whose first part number is
        ' JX43xx.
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
            ' Seen must stay empty, so building this preview opens no window at all, not even a
            ' message box.
            ShowPrintPreview(1)
            Assert.Empty(a.Seen)
        End Using
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PrintOfTheSelectedTypesWritesThemToThePrinter()
        Dim f As frmPanelBuilder = BuilderWithTwoTypes("PR")
        PrintNoneThenAll(f, "T23", "JX23xx", "T43", "JX43xx")
        RALNONEXTests.CloseBuilder(f)
    End Sub

    ''' <summary>
    ''' Print in the builder f: OK with nothing checked prints nothing, as Cancel; with every type
    ''' checked the preview opens, and its Print writes a PDF that holds these texts.
    ''' </summary>
    Private Shared Sub PrintNoneThenAll(ByVal f As Form, ByVal ParamArray texts() As String)
        ' Reset followed by OK confirms an empty selection. Only that one window may appear, so no
        ' preview follows.
        Using a As New Answerer(Presses("Reset", "OK"))
            Run(f, "DoPrint")
            Pump()
            Assert.Equal(1, a.Seen.Count)
        End Using
        ' The start time is taken before the real print, so Printed ignores PDFs left over from
        ' earlier jobs.
        Dim start As Date = Now
        ' The first reply goes to the selection window and the second to the preview, which is why
        ' Seen(1) must be the preview.
        Using a As New Answerer(Later("Check All", "OK"), Presses("Print", "Close"))
            Run(f, "DoPrint")
            Assert.Equal("Print Preview|frmPreview", a.Seen(1))
        End Using
        Assert.True(Printed(start, texts))
    End Sub

    ''' <summary>
    ''' Whether a PDF that the printer wrote since start holds all these texts: the printer writes a
    ''' PDF a page at a time, and other print jobs may land beside it, so each is read until one does.
    ''' </summary>
    Private Shared Function Printed(ByVal start As Date, ByVal ParamArray texts() As String) As Boolean
        ' The PDFs are looked for in the PDF folder under HOME.
        Dim pdf As New IO.DirectoryInfo(Environment.GetEnvironmentVariable("HOME") & "/PDF")
        ' The loop makes up to 60 rounds of 500 ms, so it waits about 30 seconds before giving up
        ' and returning False.
        For waited As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            ' Files are read again each round, so a PDF that is still missing a page is checked
            ' again later. The one second before start gives slack on file times. A missing folder
            ' yields no files, and the loop just waits.
            For Each f As IO.FileInfo In If(pdf.Exists, pdf.GetFiles().Where(Function(x) x.LastWriteTime >= start.AddSeconds(-1)), {})
                ' pdftotext writes the text to standard output ("-"), which is read here. The path
                ' is quoted so that spaces in it stay one argument.
                Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & f.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim text As String = p.StandardOutput.ReadToEnd()
                If texts.All(Function(t) text.Contains(t)) Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>NORLENO's builder with two saved types: P1 (an acoustic tile outside) and P2 (a fabric tile inside).</summary>
    Private Shared Function NORLENOWithTwoTypes(ByVal project As String) As NORLENO.frmPanelBuilder
        ' P1 is a frame with Acoustic30 on it. After New clears the design, P2 is a frame with a
        ' fabric tile dropped at 1,1 on the inside panel.
        NewProject(project)
        Dim f As NORLENO.frmPanelBuilder = NORLENOTests.OpenBuilder()
        NORLENOTests.Frame(f)
        NORLENOTests.Acoustic30(f)
        f.cboTypes.Text = "P1"
        f.btnSaveType.PerformClick()
        f.mnuNew.PerformClick()
        NORLENOTests.Frame(f)
        NORLENOTests.Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric8, f.InsidePanel_0, 1, 1)
        f.cboTypes.Text = "P2"
        f.btnSaveType.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub NORLENOPreviewShowsTheSelectedTypesWithTheirPartNumbers()
        Dim f As NORLENO.frmPanelBuilder = NORLENOWithTwoTypes("PV2")
        ' Both list entries are selected, so the preview holds two documents, one for each type,
        ' in list order.
        f.lstTypesList.SelectedItems.Add("P1.pty")
        f.lstTypesList.SelectedItems.Add("P2.pty")
        Using a As New Answerer()
            f.mnuCPreview.PerformClick()
            Assert.Equal("Print Preview|frmPreview", a.Seen(0))
        End Using
        Assert.Equal(2, PanelTypeDocument.Length)
        ' Skip(1) leaves out the first part number of each type. The two types share the frame
        ' part and differ in their tile.
        Assert.Equal({"KPWT36xx", "KES30xx"}, PanelOptionPreview(0).PN.Skip(1))
        Assert.Equal({"KPWT36xx", "KEN30xx"}, PanelOptionPreview(1).PN.Skip(1))
        Assert.Equal("In", PanelOptionPreview(1).Side(2))
        NORLENOTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub NORLENOPrintOfTheSelectedTypesWritesThemToThePrinter()
        Dim f As NORLENO.frmPanelBuilder = NORLENOWithTwoTypes("PR2")
        ' "Out" and "In" are the side texts of the two tiles, so the printout must show both
        ' faces.
        PrintNoneThenAll(f, "KES30xx", "Out", "KEN30xx", "In")
        NORLENOTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub LANLADORPreviewShowsTheCurrentTypeAndPrintWritesTheSelected()
        NewProject("PL")
        Dim f As LANLADOR.frmPanelBuilder = LANLADORTests.OpenBuilder()
        ' Each base frame click is answered with OK. The type is named from the frame's Tag, which
        ' gives P0 and P1 as the printed texts expect. P1 is saved last and is the one previewed.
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
        ' The printout must hold the names and part numbers of both types, along with the "??"
        ' text.
        PrintNoneThenAll(f, "P0", "PE36xx", "P1", "PE42xx", "??")
        LANLADORTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PRIROLIXPreviewAndPrintShowTheSavedTypesWithTheirOptions()
        NewProject("P4")
        Dim f As PRIROLIX.frmPanelBuilder = PRIROLIXTests.OpenBuilder(True)
        For Each n As String In {"T36", "T42"}
            ' T36 is built from frame 0 through the MPR handler and T42 from frame 1 through the
            ' MP handler, each with optNone.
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
        ' OC(0) holds two lines in one entry, joined by Environment.NewLine.
        Assert.Equal({"TPMN42xx", "GR" & Environment.NewLine & "LG"}, {PanelOptionPreview(0).PN(0), PanelOptionPreview(0).OC(0)})
        PrintNoneThenAll(f, "T36", "TPM36xx", "BK", "T42", "TPMN42xx", "GR")
        PRIROLIXTests.CloseBuilder(f)
    End Sub

    ''' <summary>QUALALIN: saves a 29" and a 42" elevated wall, and leaves the builder on the 42" one.</summary>
    Private Shared Function QUALALINWithTwoTypes(ByVal project As String) As QUALALIN.frmPanelBuilder
        NewProject(project)
        Dim f As QUALALIN.frmPanelBuilder = QUALALINTests.OpenBuilder()
        ' Each elevated wall is answered with OK and saved without setting a name. The builder
        ' names the type itself, and the preview expects "42" for the second one.
        For Each p As PictureBox In {f.Ex_Elevated_Wall0, f.Ex_Elevated_Wall1}
            Using a As New Answerer(Answerer.Press("OK"))
                Run(f, "Ex_Elevated_Wall_MouseDown", p, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            End Using
            f.btnSaveType.PerformClick()
            Pump()
        Next
        Return f
    End Function

    <Fact>
    Public Sub QUALALINPreviewShowsTheCurrentTypeWithItsPartNumbers()
        Dim f As QUALALIN.frmPanelBuilder = QUALALINWithTwoTypes("PV5")
        Using a As New Answerer()
            Run(f, "DoPrintPreview")
            Assert.Equal("Print Preview|frmPreview", a.Seen(0))
        End Using
        Assert.Equal({"42"}, PreviewPanelType)
        Assert.Equal("UNPER42xx", PanelOptionPreview(0).PN(0))
        QUALALINTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub QUALALINPrintOfTheSelectedTypesWritesThemToThePrinter()
        Dim f As QUALALIN.frmPanelBuilder = QUALALINWithTwoTypes("PR5")
        PrintNoneThenAll(f, "UNPER29xx", "UNPER42xx")
        QUALALINTests.CloseBuilder(f)
    End Sub

End Class
