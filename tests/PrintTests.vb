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

    ''' <summary>
    ''' A reply that presses these buttons of the print selection window once its Load has listed
    ''' the two types (Load lets other events run while it lists them).
    ''' </summary>
    Private Shared Function Selecting(ByVal ParamArray captions() As String) As Action(Of Form)
        Return Sub(w As Form)
                   If DirectCast(w, PRIROLIX.frmPrintSelection).chklstPanelType.Items.Count < 2 Then
                       AddHandler w.Shown, Sub() Presses(captions)(w)
                   Else
                       Presses(captions)(w)
                   End If
               End Sub
    End Function

    ''' <summary>
    ''' The builder's Print: with nothing checked OK prints nothing, as Cancel; with all checked the
    ''' preview opens and its Print writes them. Returns the printed PDF's text.
    ''' </summary>
    Private Shared Function PrintAll(ByVal f As Form, ByVal ParamArray parts() As String) As String
        Using a As New Answerer(Selecting("Reset", "OK"))
            Run(f, "DoPrint")
            Pump()
            Assert.Equal(1, a.Seen.Count)
        End Using
        Dim pdf As String = Environment.GetEnvironmentVariable("HOME") & "/PDF"
        Dim before As Integer = If(IO.Directory.Exists(pdf), IO.Directory.GetFiles(pdf).Length, 0)
        Using a As New Answerer(Selecting("Check All", "OK"), Presses("Print", "Close"))
            Run(f, "DoPrint")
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
                If parts.All(Function(x) text.Contains(x)) Then Exit For
            End If
        Next
        Return text
    End Function

    <Fact>
    Public Sub PrintOfTheSelectedTypesWritesThemToThePrinter()
        Dim f As frmPanelBuilder = BuilderWithTwoTypes("PR")
        Dim text As String = PrintAll(f, "JX23xx", "JX43xx")
        For Each s As String In {"T23", "JX23xx", "T43", "JX43xx"}
            Assert.Contains(s, text)
        Next
        RALNONEXTests.CloseBuilder(f)
    End Sub

    ''' <summary>QUALALIN: saves a 29" and a 42" elevated wall, and leaves the builder on the 42" one.</summary>
    Private Shared Function QUALALINWithTwoTypes(ByVal project As String) As QUALALIN.frmPanelBuilder
        NewProject(project)
        Dim f As QUALALIN.frmPanelBuilder = QUALALINTests.OpenBuilder()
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
        Dim text As String = PrintAll(f, "UNPER29xx", "UNPER42xx")
        Assert.Contains("UNPER29xx", text)
        Assert.Contains("UNPER42xx", text)
        QUALALINTests.CloseBuilder(f)
    End Sub

End Class
