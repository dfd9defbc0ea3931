' Draws one letter-size page per chosen type into PanelTypeDocument when the form loads and shows
' them one at a time, while printing calls the same DrawPage again on the printer's graphics.
' Every page reads the mShared arrays at its own index, so PreviewPanelType, PanelTypeBitmap,
' strFabricLegend, Text_Notes and the colour-label arrays must be filled before the form loads.
' Previous and Next only move CurrentPage, and ShowPage enables them so that CurrentPage stays
' within the pages. Print resets PrintIndex, and each PrintPage event draws one page and advances
' it.
Imports System.Drawing.Printing
''' <summary>
''' The print preview of the types chosen for printing: one page per type, drawn from the arrays
''' that the builder's SetPrintVariables and ShowPrintPreview fill (mShared). The pages are kept in
''' PanelTypeDocument and shown one at a time (CurrentPage); Print sends them to the default printer.
''' </summary>
Public Class frmPreview
    Inherits Form

    Private WithEvents picPage As New PictureBox
    Private WithEvents btnPrint As New Button
    Private WithEvents btnPrevious As New Button
    Private WithEvents btnNext As New Button
    Private WithEvents btnClose As New Button
    Private lblPage As New Label
    Private WithEvents PrintDoc As New PrintDocument
    ''' <summary>
    ''' The index of the page that the next PrintPage event draws. btnPrint sets it back to 0, so
    ''' each job starts at the first page.
    ''' </summary>
    Private PrintIndex As Integer

    Public Sub New()
        Dim bar As New FlowLayoutPanel
        Dim b As Button
        Me.Text = "Print Preview"
        Me.ClientSize = New Size(640, 860)
        Me.StartPosition = FormStartPosition.CenterScreen
        btnPrint.Text = "&Print"
        btnPrevious.Text = "&Previous"
        btnNext.Text = "&Next"
        btnClose.Text = "&Close"
        lblPage.AutoSize = True
        lblPage.Margin = New Padding(10, 8, 0, 0)
        For Each b In New Button() {btnPrint, btnPrevious, btnNext, btnClose}
            bar.Controls.Add(b)
        Next
        bar.Controls.Add(lblPage)
        bar.Dock = DockStyle.Top
        bar.Height = 32
        picPage.Dock = DockStyle.Fill
        picPage.SizeMode = PictureBoxSizeMode.Zoom
        picPage.BackColor = Color.Gray
        ' The bar is added after picPage, so it is docked first and takes the top 32 pixels, and
        ' picPage fills the rest below it.
        Me.Controls.Add(picPage)
        Me.Controls.Add(bar)
    End Sub

    Private Sub frmPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        ' Sized from PreviewPanelType, which therefore must hold at least one entry.
        ReDim PanelTypeDocument(UBound(PreviewPanelType))
        For i = 0 To UBound(PreviewPanelType)
            ' a letter page at 100 dots an inch, with half-inch margins
            PanelTypeDocument(i) = New Bitmap(850, 1100)
            Using g As Graphics = Graphics.FromImage(PanelTypeDocument(i))
                g.Clear(Color.White)
                DrawPage(g, i, New RectangleF(50, 50, 750, 1000))
            End Using
        Next i
        CurrentPage = 0
        ShowPage()
    End Sub

    Private Sub ShowPage()
        picPage.Image = PanelTypeDocument(CurrentPage)
        lblPage.Text = "Page " & CurrentPage + 1 & " of " & PanelTypeDocument.Length
        ' With three pages, page index 2 disables Next and index 0 disables Previous, which keeps
        ' PanelTypeDocument(CurrentPage) in range.
        btnPrevious.Enabled = CurrentPage > 0
        btnNext.Enabled = CurrentPage < UBound(PanelTypeDocument)
    End Sub

    ''' <summary>
    ''' One type's page: name and description, the picture of the panel with the colour labels at
    ''' their tiles' heights beside it, the fabric legend, each part number with its options and the
    ''' notes.
    ''' </summary>
    Private Sub DrawPage(ByVal g As Graphics, ByVal page As Integer, ByVal area As RectangleF)
        Dim f As New Font(FontFamily.GenericSansSerif, 8)
        Dim fb As New Font(FontFamily.GenericSansSerif, 12, FontStyle.Bold)
        Dim fh As New Font(f, FontStyle.Bold)
        Dim h As Single = f.GetHeight(g)
        Dim y As Single = area.Top
        Dim s, x, w As Single
        Dim k, r As Integer
        ' One percent of the area's width, so the columns below sit at fixed percentages. On the
        ' 750-wide preview w is 7.5, and Side starts 150 past the left edge.
        w = area.Width / 100

        g.DrawString(PreviewPanelType(page), fb, Brushes.Black, area.Left, y)
        y = y + fb.GetHeight(g)
        g.DrawString(PreviewPanelTypeDescription(page), f, Brushes.Black, area.Left, y)
        y = y + h * 2

        If Not PanelTypeBitmap(page) Is Nothing Then
            With PanelTypeBitmap(page)
                ' The scale never enlarges a picture and keeps it within three quarters of the
                ' width and half the height. A 1000 by 800 bitmap gives min(562.5/1000, 500/800) =
                ' 0.5625.
                s = Math.Min(1, Math.Min(area.Width * 0.75! / .Width, area.Height * 0.5! / .Height))
                g.DrawImage(PanelTypeBitmap(page), area.Left, y, .Width * s, .Height * s)
                x = area.Left + .Width * s + 5
                ' Runs to the upper bound of the item dimension, which GetColorText sets to 9, so
                ' up to ten labels are drawn on each side.
                For k = 0 To UBound(OutsideColorTextLabel, 3)
                    ' The tops are in bitmap pixels and are multiplied by s to follow the scaled
                    ' picture. Val turns an empty top into 0. Inside labels go ten columns of w
                    ' further right.
                    g.DrawString(OutsideColorTextLabel(page, 0, k), f, Brushes.Black, x, y + Val(OutsideColorTextTop(page, 0, k)) * s)
                    g.DrawString(InsideColorTextLabel(page, 1, k), f, Brushes.Black, x + w * 10, y + Val(InsideColorTextTop(page, 1, k)) * s)
                Next k
                y = y + .Height * s + h
            End With
        End If

        ' the legend holds two rows of five colours, parted by a comma
        g.DrawString(Replace(strFabricLegend(page, 0), ",", vbNewLine), f, Brushes.Black, area.Left, y)
        y = y + h * 3

        g.DrawString("Part Number", fh, Brushes.Black, area.Left, y)
        g.DrawString("Side", fh, Brushes.Black, area.Left + w * 20, y)
        g.DrawString("Option", fh, Brushes.Black, area.Left + w * 30, y)
        g.DrawString("Description", fh, Brushes.Black, area.Left + w * 42, y)
        g.DrawString("Level", fh, Brushes.Black, area.Left + w * 85, y)
        y = y + fh.GetHeight(g)
        ' Pages beyond PanelOptionPreview still get the headings but no rows.
        If page <= UBound(PanelOptionPreview) Then
            With PanelOptionPreview(page)
                If Not .PN Is Nothing Then
                    ' Itemcount is the last slot drawn, not a count, and slots with an empty part
                    ' number are skipped.
                    For r = 0 To .Itemcount
                        If .PN(r) <> "" Then
                            g.DrawString(.PN(r), f, Brushes.Black, area.Left, y)
                            g.DrawString(.Side(r), f, Brushes.Black, area.Left + w * 20, y)
                            g.DrawString(.OC(r), f, Brushes.Black, area.Left + w * 30, y)
                            g.DrawString(.OD(r), f, Brushes.Black, area.Left + w * 42, y)
                            g.DrawString(.UL(r), f, Brushes.Black, area.Left + w * 85, y)
                            ' Moves down by the description's line count plus half a line, so a
                            ' two-line description advances 2.5 text heights.
                            y = y + h * (Split(.OD(r), Environment.NewLine).Length + 0.5!)
                        End If
                    Next r
                End If
            End With
        End If

        y = y + h
        ' Every note slot of the page is drawn, and empty ones still take a line.
        For k = 0 To UBound(Text_Notes, 2)
            g.DrawString(Text_Notes(page, k), f, Brushes.Black, area.Left, y)
            y = y + h
        Next k
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        CurrentPage = CurrentPage - 1
        ShowPage()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        CurrentPage = CurrentPage + 1
        ShowPage()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrintIndex = 0
        PrintDoc.Print()
    End Sub

    Private Sub PrintDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDoc.PrintPage
        ' drawn in points: text lands where it is meant to on Mono's printer graphics as well
        e.Graphics.PageUnit = GraphicsUnit.Point
        With e.MarginBounds
            ' MarginBounds is in hundredths of an inch and a point is 1/72 inch, so 0.72 converts:
            ' a 100 margin becomes 72 points.
            DrawPage(e.Graphics, PrintIndex, New RectangleF(.X * 0.72!, .Y * 0.72!, .Width * 0.72!, .Height * 0.72!))
        End With
        PrintIndex = PrintIndex + 1
        ' Stops after the last index of PanelTypeDocument, so the printout has as many pages as
        ' the preview.
        e.HasMorePages = PrintIndex <= UBound(PanelTypeDocument)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
