''' <summary>
''' Loads an existing special (a tile element, an add-on panel, or a panel top trim, chosen by
''' MakeSpecialItem) into the text boxes, and on a confirmed OK writes the edited values back and
''' recomputes part numbers. The Ok flag links the buttons to FormClosing: OK validates and then
''' calls Close, and FormClosing does the saving only when Ok is set. The shared specialWidth is
''' read from makeSpecialWidth() on load and compared against the entered width before saving. It is
''' then overwritten with the width that was saved.
''' </summary>
Public Class frmSpecials

    '---- init var
    Private Ok As Boolean

    ''' <summary>
    ''' Clearing Ok makes FormClosing return before storing anything. The designer sets this button
    ''' as the form's CancelButton, so Escape also comes here.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Ok = False
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim b As Boolean

        ' Ok is raised before validation because the save runs in FormClosing, which only happens
        ' when Me.Close below is reached. A failed check clears it again and exits before the
        ' close, so a later close by the title bar saves nothing.
        Ok = True


        ' Width must be present and within (0, 60]. With MaxLength 2, "45" passes, "0" fails the
        ' second test and "75" fails the third.
        If Len(txtWidth.Text) = 0 Then
            b = True
        ElseIf Not IsNumeric(txtWidth.Text) Then
            b = True
        ElseIf CDbl(txtWidth.Text) <= 0 Then
            b = True
        ElseIf CDbl(txtWidth.Text) > 60 Then
            b = True
        End If

        If b Then
            ' ChrW(34) is a double-quote character, used here as an inch mark after the number.
            MsgBox("Width cannot larger than 60" & ChrW(34) & _
              " or less than 0.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
            Ok = False
            Exit Sub
        End If
        ' check customer request...field cannot be left blank or null.
        If Len(txtcustomerRequest.Text) = 0 Then
            ' The designer preloads "00", so this only fires when the user clears the box.
            MsgBox("Customer Request Number cannot be null.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
            Ok = False
            Exit Sub
        End If
        Me.Close()

    End Sub

    Private Sub frmSpecials_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim MsgResult As MsgBoxResult


        ' Ok is False after Cancel, or after closing by the title bar without pressing OK, so the
        ' edit is discarded.
        Cancel = Not Ok

        If Cancel Then Exit Sub

        '---- first check to see if all specials (accross a whole workpath run) 
        '---- have the same width... everytime a user changes one.. the rest of the 
        '---- specials in a given wrkpath will be changed accordingly.
        If specialWidth <> "" And specialWidth <> txtWidth.Text Then
            ' Shown only when an earlier special width exists and differs from the entered one. No
            ' puts the old width back into the box, so this item is saved with the old width. Yes
            ' copies the new width to every other special of the same kind before this item is
            ' saved.
            MsgResult = MsgBox("This width is different from the special width you made " & _
                                "previously." & vbCr & vbCr & _
                                   "Do you wish to replace the width " & specialWidth & _
                                   ChrW(34) & " with " & txtWidth.Text & ChrW(34) & " ? ", _
                                   CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), Me.Text)

            If MsgResult = MsgBoxResult.No Then
                txtWidth.Text = specialWidth
            Else
                If MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.Element Then
                    ' Element case: only tiles that are both placed and already marked
                    ' special get the new width.
                    For t As Integer = 0 To UBound(cTile)
                        If cTile(t).Placed = True And cTile(t).Specials.special = True Then
                            cTile(t).Specials.sWidth = txtWidth.Text
                        End If
                    Next
                ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn Then
                    ' straight line move... cPanel(1-3)
                    For p As Integer = 1 To 3
                        ' Only visible panels 1 to 3 that are already special are touched. Panel
                        ' 0's top trim is handled in the next branch.
                        If cPanel(p).Visible = True And cPanel(p).Special.special Then
                            cPanel(p).Special.sWidth = txtWidth.Text
                        End If
                    Next
                ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim Then
                    ' The top trim takes the new width only if panel 0 has a trim other than N and
                    ' that trim is already special.
                    If cPanel(0).TopTrim <> 0 And cPanel(0).SpecialTopTrim.special Then
                        cPanel(0).SpecialTopTrim.sWidth = txtWidth.Text
                    End If
                End If
            End If
        End If

        If MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.Element Then
            ' The target tile is IntcurrentTile. All six fields are stored before the part number
            ' lookup, because that lookup reads .Specials.sWidth, which now holds the new width.
            With cTile(IntcurrentTile)
                ' Save info onto the specific TileSpecial and mark it special.
                .Specials.sWidth = txtWidth.Text
                .Specials.sPartnumber = txtcustomerRequest.Text
                .Specials.sListPrice = txtListPrice.Text
                .Specials.sPartDescription = txtPartDescription.Text
                .Specials.sSIFNote = txtSIFNote.Text
                .Specials.sReportNote = txtReportNote.Text
                ' Marking the tile special is what lets the Yes branch above include it the next
                ' time a width changes.
                .Specials.special = True

                '---- set color
                .ForeColor = Color.Red

                '---- set partnumber
                .PartNumber = FindPartNumber_Tile(IntcurrentTile, _
                                                  ConvertTileHeight_TH_STR(.TileHeight), .Specials.sWidth)
                ' set tile partnumber
                AssignTilePartnumber(IntcurrentTile)
            End With

        ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn Then
            ' Add-on case: the part number is derived from the panel type, its height string and
            ' the freshly stored width.
            With cPanel(selectedPanelIndex)
                '-- add on item
                .Special.sWidth = txtWidth.Text
                .Special.sPartnumber = txtcustomerRequest.Text
                .Special.sListPrice = txtListPrice.Text
                .Special.sPartDescription = txtPartDescription.Text
                .Special.sSIFNote = txtSIFNote.Text
                .Special.sReportNote = txtReportNote.Text
                .Special.special = True

                '---- set partnumber
                .PartNumber = FindPartNumber_Panel(.Type, _
                                                    .pHeightSTR, _
                                                    .Special.sWidth)
            End With
        ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim Then
            ' The top trim is always written to cPanel(0). Its part number comes from the trim
            ' kind and the new special width.
            With cPanel(0)
                .SpecialTopTrim.sWidth = txtWidth.Text
                .SpecialTopTrim.sPartnumber = txtcustomerRequest.Text
                .SpecialTopTrim.sListPrice = txtListPrice.Text
                .SpecialTopTrim.sPartDescription = txtPartDescription.Text
                .SpecialTopTrim.sSIFNote = txtSIFNote.Text
                .SpecialTopTrim.sReportNote = txtReportNote.Text
                .SpecialTopTrim.special = True

                '---- set partnumber
                .TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, _
                                                            .SpecialTopTrim.sWidth)
            End With
        End If


        ' Records the saved width in the shared specialWidth.
        specialWidth = txtWidth.Text

    End Sub

    Private Sub frmSpecials_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '---- set local var
        specialWidth = makeSpecialWidth()

        ' Every branch shows specialWidth in the width box rather than the item's own stored
        ' width. An empty stored list price is shown as "0.00".
        If MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.Element Then

            Dim t As Integer


            t = IntcurrentTile
            Me.txtWidth.Text = specialWidth
            Me.txtcustomerRequest.Text = cTile(t).Specials.sPartnumber
            Me.txtListPrice.Text = IIf(Len(cTile(t).Specials.sListPrice) = 0, "0.00", cTile(t).Specials.sListPrice)
            Me.txtPartDescription.Text = cTile(t).Specials.sPartDescription
            Me.txtSIFNote.Text = cTile(t).Specials.sSIFNote
            Me.txtReportNote.Text = cTile(t).Specials.sReportNote

        ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn Then
            Dim p As Integer

            p = selectedPanelIndex
            Me.txtWidth.Text = specialWidth
            Me.txtcustomerRequest.Text = cPanel(p).Special.sPartnumber
            Me.txtListPrice.Text = IIf(Len(cPanel(p).Special.sListPrice) = 0, "0.00", cPanel(p).Special.sListPrice)
            Me.txtPartDescription.Text = cPanel(p).Special.sPartDescription
            Me.txtSIFNote.Text = cPanel(p).Special.sSIFNote
            Me.txtReportNote.Text = cPanel(p).Special.sReportNote

        ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim Then
            Dim p As Integer

            p = selectedPanelIndex
            Me.txtWidth.Text = specialWidth
            ' The top-trim fields are read from selectedPanelIndex.
            Me.txtcustomerRequest.Text = cPanel(p).SpecialTopTrim.sPartnumber
            Me.txtListPrice.Text = IIf(Len(cPanel(p).SpecialTopTrim.sListPrice) = 0, "0.00", cPanel(p).SpecialTopTrim.sListPrice)
            Me.txtPartDescription.Text = cPanel(p).SpecialTopTrim.sPartDescription
            Me.txtSIFNote.Text = cPanel(p).SpecialTopTrim.sSIFNote
            Me.txtReportNote.Text = cPanel(p).SpecialTopTrim.sReportNote
        End If
    End Sub

    ''' <summary>
    ''' Shared by width and list price: any key other than a digit, a point or backspace is
    ''' swallowed, so letters never reach the box.
    ''' </summary>
    Private Sub txtWidth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWidth.KeyPress, txtListPrice.KeyPress
        Dim validChars As String = "0123456789." & vbBack

        If validChars.IndexOf(e.KeyChar) = -1 Then e.Handled = True

    End Sub

    Private Sub txtPartDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
                txtReportNote.KeyPress, txtSIFNote.KeyPress, txtPartDescription.KeyPress
        ' Enter is swallowed in the three note boxes, so typing cannot add a line break even
        ' though the boxes are multiline.
        Select Case e.KeyChar
            Case Chr(13)    ' carriage returns...
                e.Handled = True

        End Select

    End Sub

    Private Sub txtListPrice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtListPrice.Leave
        Dim o As System.Windows.Forms.TextBox

        o = sender
        With o
            ' A price box left empty is reset to "0.00", the same value the designer and Load use.
            If Len(.Text) = 0 Then .Text = "0.00"
        End With
    End Sub

    Private Sub txtcustomerRequest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcustomerRequest.KeyPress
        ' Customer request numbers take digits and backspace only. Unlike width and price, no
        ' decimal point is allowed.
        Dim validChars As String = "0123456789" & vbBack

        If validChars.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

End Class
