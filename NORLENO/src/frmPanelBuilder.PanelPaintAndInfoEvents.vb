Imports System.Drawing.Drawing2D
Partial Public Class frmPanelBuilder
   Inherits System.Windows.Forms.Form
#Region " Control Declarations "

#End Region

#Region "New Pages"
   ''' <summary>
   ''' Maps the clicked picture's Tag from 0 to 3 onto a height in ascending order. Any other tag
   ''' leaves whatever height ClearAll left on cPanel(0).
   ''' </summary>
   Private Sub Ex_SegmentedRail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SegmentedRail2.MouseDown, Ex_SegmentedRail3.MouseDown, Ex_SegmentedRail0.MouseDown, Ex_SegmentedRail1.MouseDown
      Dim index As String = CType(sender, PictureBox).Tag.ToString
      ' Read before ClearAll runs, so the previous type is kept even if clearing resets cPanel(0).
      origType = cPanel(0).Type
      ClearAll()

      Select Case index
         Case "0"
            cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36
         Case "1"
            cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42
         Case "2"
            cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51
         Case "3"
            cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66
      End Select
      cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail
      ' Called only after both height and type are set, so it sees the new combination.
      SetBaseFrameInfo(cPanel(0).Type, False)
      ' Read after SetBaseFrameInfo, so any update that call makes to the label is picked up in
      ' the name.
      strPanelTypeName = lblTotalHeight.Text
      ' Assigning Text raises cboTypes_TextChanged, which writes the same value back into
      ' strPanelTypeName.
      cboTypes.Text = strPanelTypeName
   End Sub
   Private Sub Ex_BaseFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Standard4.MouseLeave, Ex_Standard3.MouseLeave, Ex_Standard0.MouseLeave, Ex_Standard1.MouseLeave, Ex_Standard2.MouseLeave, Ex_Semi_Segmented3.MouseLeave, Ex_Segmented4.MouseLeave, Ex_Segmented2.MouseLeave, Ex_Segmented3.MouseLeave, Ex_Segmented0.MouseLeave, Ex_Segmented1.MouseLeave, Ex_SegmentedRail2.MouseLeave, Ex_SegmentedRail3.MouseLeave, Ex_SegmentedRail0.MouseLeave, Ex_SegmentedRail1.MouseLeave, Ex_Door.MouseLeave
      CType(sender, System.Windows.Forms.Control).Cursor = Cursors.Default
      Status_Text_Icon(Me.StatusBar, "", Nothing)
   End Sub

   Private Sub Ex_BaseFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Standard4.MouseMove, Ex_Standard3.MouseMove, Ex_Standard0.MouseMove, Ex_Standard1.MouseMove, Ex_Standard2.MouseMove, Ex_Semi_Segmented3.MouseMove, Ex_Segmented4.MouseMove, Ex_Segmented2.MouseMove, Ex_Segmented3.MouseMove, Ex_Segmented0.MouseMove, Ex_Segmented1.MouseMove, Ex_SegmentedRail2.MouseMove, Ex_SegmentedRail3.MouseMove, Ex_SegmentedRail0.MouseMove, Ex_SegmentedRail1.MouseMove, Ex_Door.MouseMove
      CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Hand
      Status_Text_Icon(Me.StatusBar, "Click to select a base frame.", Nothing)
   End Sub
   ''' <summary>
   ''' Door frames have one fixed height and no Tag choice. Index is forced to 0 because the door
   ''' always occupies the first segment.
   ''' </summary>
   Private Sub Ex_Door_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.Click
      ClearAll()
      cPanel(0).Index = 0
      cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_81
      cPanel(0).Type = cTLEPanel.PanelTypes.Door
      SetBaseFrameInfo(cPanel(0).Type, False)
      strPanelTypeName = lblTotalHeight.Text
      cboTypes.Text = strPanelTypeName
      ' Set after SetBaseFrameInfo, so any frame style that call assigns is overwritten with None.
      cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.None
   End Sub
#End Region

#Region "TAB CODE"
   ''' <summary>
   ''' Runs both for the button gaining its check and for the one losing it. The checked button
   ''' turns Flat and the unchecked one Standard. Setting Wait suppresses all of this while buttons
   ''' are changed from code.
   ''' </summary>
   Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_16.CheckedChanged, TabG_9.CheckedChanged, TabG_4.CheckedChanged, TabG_15.CheckedChanged, TabG_14.CheckedChanged, TabG_13.CheckedChanged, TabG_11.CheckedChanged, TabG_2.CheckedChanged, TabG_1.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_5.CheckedChanged, TabG_0.CheckedChanged, TabG_10.CheckedChanged, TabG_8.CheckedChanged, TabG_3.CheckedChanged, TabG_12.CheckedChanged, TabG_17.CheckedChanged
      Dim Index As Integer

      If Not Wait Then
         ' The Tag must parse to an index valid in both Pages and Tab_Page.
         Index = ConvertStrToInt(CType(sender, System.Windows.Forms.RadioButton).Tag.ToString)

         ' For the TQL catalog, tabs 8 and 16 are ignored. The radio still changes its checked
         ' state, but its style and page are left untouched.
         If CatalogCode = "TQL" Then
            If Index = 8 Or Index = 16 Then
               Exit Sub
            End If
         End If
         With Pages(Index)
            If .Checked Then
               .FlatStyle = FlatStyle.Flat
            Else
               .FlatStyle = FlatStyle.Standard
            End If
         End With

         ' Also runs for the button losing its check, so whichever event fires last decides which
         ' page ends up in front.
         Tab_Page(Index).BringToFront()
      End If
   End Sub
   Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_16.MouseLeave, TabG_9.MouseLeave, TabG_4.MouseLeave, TabG_15.MouseLeave, TabG_14.MouseLeave, TabG_13.MouseLeave, TabG_11.MouseLeave, TabG_2.MouseLeave, TabG_1.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_5.MouseLeave, TabG_0.MouseLeave, TabG_10.MouseLeave, TabG_8.MouseLeave, TabG_3.MouseLeave, TabG_12.MouseLeave, TabG_17.MouseLeave
      CType(sender, System.Windows.Forms.Control).Cursor = Cursors.Default
      SetToolTips(sender, "", "", ToolTipIcon.None)
   End Sub

   ''' <summary>
   ''' Only the blocked TQL tabs get a tooltip; the others just show the hand cursor, and
   ''' TabG_MouseLeave clears any tooltip left behind.
   ''' </summary>
   Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_16.MouseMove, TabG_9.MouseMove, TabG_4.MouseMove, TabG_15.MouseMove, TabG_14.MouseMove, TabG_13.MouseMove, TabG_11.MouseMove, TabG_2.MouseMove, TabG_1.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_5.MouseMove, TabG_0.MouseMove, TabG_10.MouseMove, TabG_8.MouseMove, TabG_3.MouseMove, TabG_12.MouseMove, TabG_17.MouseMove
      Dim Index As Integer
      Index = ConvertStrToInt(CType(sender, System.Windows.Forms.RadioButton).Tag.ToString)
      If CatalogCode = "TQL" Then
         If Index = 8 Or Index = 16 Then
            CType(sender, System.Windows.Forms.Control).Cursor = cCursors.customCursors(6)
            SetToolTips(sender, "Unavailable for TQL Express", "", ToolTipIcon.None)
         Else
            CType(sender, System.Windows.Forms.Control).Cursor = Cursors.Hand
         End If
      Else
         CType(sender, System.Windows.Forms.Control).Cursor = Cursors.Hand
      End If

   End Sub
#End Region

#Region "Panel Designing controls"
   ''' <summary>
   ''' Clears the tooltip a segment control may have shown, so it does not linger once the pointer
   ''' moves away.
   ''' </summary>
   Private Overloads Sub Panel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDesign.MouseLeave, InsidePanel_1.MouseLeave, OutsidePanel_2.MouseLeave, outsidePic_0.MouseLeave, lblPanelPartnumber0.MouseLeave, OutsidePanel_3.MouseLeave, outsidePic_1.MouseLeave, lblPanelPartnumber1.MouseLeave, OutsidePanel_0.MouseLeave, outsidePic_2.MouseLeave, lblPanelPartnumber2.MouseLeave, outsidePic_3.MouseLeave, lblPanelPartnumber3.MouseLeave, OutsidePanel_1.MouseLeave, InsidePanel_3.MouseLeave, InsidePanel_2.MouseLeave, InsidePanel_0.MouseLeave
      SetToolTips(sender, "", "", ToolTipIcon.None)
   End Sub
   ''' <summary>
   ''' Reacts only while segment 0 or 1 is visible. Attaching the menu on the press lets the same
   ''' right click open it when the button is released.
   ''' </summary>
   Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown
      If Me.Outsidepanel(0).Visible Or Outsidepanel(1).Visible Then
         ShowTileProperties(False, 0)
         If e.Button = Windows.Forms.MouseButtons.Right Then
            pnlDesign.ContextMenuStrip = mnuPopupPanel
         End If
      End If
   End Sub

   Private Sub pnlDesign_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDesign.MouseLeave, lblDoorSwing.MouseLeave, OutsidePanel_raceway.MouseLeave, InsidePanel_raceway.MouseLeave
      Me.Cursor = Cursors.Default
      Status_Text_Icon(Me.StatusBar, "", Nothing)
   End Sub

   ''' <summary>
   ''' Shows the No cursor while CtrL_Down is set; the status hint is the same either way.
   ''' </summary>
   Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove, lblDoorSwing.MouseMove, OutsidePanel_raceway.MouseMove, InsidePanel_raceway.MouseMove
      If CtrL_Down Then
         Me.Cursor = Cursors.No
      Else
         Me.Cursor = Cursors.Default
      End If
      Status_Text_Icon(Me.StatusBar, "Right click for Options", Nothing)
   End Sub
   ''' <summary>
   ''' Draws vertical dimension rulers on the left of the design area: an overall height at x=5 and
   ''' per-segment rulers at x=24. Each ruler is a line broken around a centered text label, with
   ''' short horizontal ticks at the segment boundaries.
   ''' </summary>
   Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint
      Dim nPen As Pen = New Pen(Drawing.Color.DarkBlue, 1)    'define new pen 
      Dim nBrush As Brush = Brushes.DarkBlue
      Dim g As Graphics = e.Graphics

      Dim linecap As LineCap
      Dim linecap2 As LineCap

      linecap = LineCap.ArrowAnchor
      linecap2 = LineCap.NoAnchor

      ' Top of segment 0 shifted into pnlDesign coordinates.
      Dim gP0 As Integer = Outsidepanel(0).Top + pnlType.Top
      ' Boundary between the upper and lower parts of segment 0, measured up from the raceway
      ' bottom. For example, raceway Bottom 300, top trim Height 10 and pnlType.Top 20 give 300 -
      ' 90 - 10 + 20 - 1 = 219.
      Dim gSR0 As Integer = Me.OutsidePanel_raceway.Bottom - 90 - pnlTopTrim.Height + pnlType.Top - 1
      Dim top As Integer
      If Not Preview Then
         Dim nDashedPen As Pen = New Pen(Drawing.Color.DeepSkyBlue, 1)
         nDashedPen.DashStyle = Drawing2D.DashStyle.Dash

         ' Dashed guide at the fixed y of 115 across 400 pixels, labelled near its right end.
         g.DrawLine(nDashedPen, 0, 115, 400, 115)
         g.DrawString("Max Height", _
                      New Font("Arial", 8), _
                      Brushes.DeepSkyBlue, 280, 100)
      End If

      ' With no base type chosen, visibility is tested on segment 1 instead of segment 0, since
      ' the stack then starts there.
      Dim iTmp As Integer = 0
      If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
         iTmp = 1
      End If
      If Outsidepanel(iTmp).Visible Then
         ' Bottom of segment 0 including the raceway. For example, gP0 120, segment Height 200 and
         ' raceway Height 30 give 349.
         Dim gtmp As Integer = gP0 + Outsidepanel(0).Height + Me.OutsidePanel_raceway.Height - 1
         Dim tmp As String = ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type) & Chr(34)

         If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then
            ' The door ruler stops 17 pixels above gtmp instead of at it. The line breaks 10
            ' pixels around the vertical middle for the label: with Height 200, it ends at gP0+95
            ' and resumes at gP0+105.
            If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
               g.DrawLine(nPen, 5, gP0, 5, gP0 + CInt((Outsidepanel(0).Height / 2) - 5))
               g.DrawLine(nPen, 5, gP0 + CInt((Outsidepanel(0).Height / 2) + 5), 5, gtmp - 17)
               g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 1, gP0 + CInt((Outsidepanel(0).Height / 2) - 5))
               g.DrawLine(nPen, 1, gtmp - 17, 39, gtmp - 17)
               g.DrawLine(nPen, 1, gP0, 39, gP0)
            Else
               g.DrawLine(nPen, 5, gP0, 5, gP0 + CInt((Outsidepanel(0).Height / 2) - 5))
               g.DrawLine(nPen, 5, gP0 + CInt((Outsidepanel(0).Height / 2) + 5), 5, gtmp)
               g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 1, gP0 + CInt((Outsidepanel(0).Height / 2) - 5))
               g.DrawLine(nPen, 1, gtmp, 39, gtmp)
               g.DrawLine(nPen, 1, gP0, 39, gP0)

               ' Fixed-text label drawn just above the bottom of the lower part; skipped for
               ' Non_Symmetric and Symmetric types.
               tmp = Chr(54) & Chr(34)
               If cPanel(0).Type <> cTLEPanel.PanelTypes.Door And cPanel(0).Type <> cTLEPanel.PanelTypes.Non_Symmetric And cPanel(0).Type <> cTLEPanel.PanelTypes.Symmetric Then
                  g.DrawLine(nPen, 24, gtmp - 16, 24, gtmp - 14)
                  g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gtmp - 14)
                  g.DrawLine(nPen, 24, gtmp - 4, 24, gtmp - 1)
               End If
               ' PH_30 segmented frames measure their two upper sections down from gP0. Other
               ' heights measure from gSR0 upward, so the layout follows the raceway position.
               If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                  If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                     tmp = Chr(57) & Chr(34)
                     g.DrawLine(nPen, 24, gP0, 24, gP0 + 8)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 9)
                     g.DrawLine(nPen, 24, gP0 + 18, 24, gP0 + 29)
                     g.DrawLine(nPen, 18, gP0 + 29, 39, gP0 + 29)
                     tmp = Chr(49) & Chr(53) & Chr(34)
                     g.DrawLine(nPen, 24, gP0 + 29, 24, gP0 + 45)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 46)
                     g.DrawLine(nPen, 24, gP0 + 56, 24, gtmp - 18)
                     g.DrawLine(nPen, 18, gtmp - 18, 39, gtmp - 18)
                  Else
                     tmp = Chr(49) & Chr(53) & Chr(34)
                     g.DrawLine(nPen, 24, gSR0, 24, gSR0 + 18)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 + 18)
                     g.DrawLine(nPen, 24, gSR0 + 29, 24, gSR0 + 45)
                     g.DrawLine(nPen, 18, gSR0 + 45, 39, gSR0 + 45)
                     ' The number and size of sections above gSR0 grow with height: one small
                     ' label for PH_42, one label for PH_51, two stacked labels for PH_66.
                     If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                        tmp = Chr(54) & Chr(34)
                        g.DrawLine(nPen, 24, gP0, 24, gP0 + 4)
                        g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 4)
                        g.DrawLine(nPen, 24, gP0 + 14, 24, gSR0)
                        g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                     ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                        g.DrawLine(nPen, 24, gP0, 24, gP0 + 18)
                        g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 18)
                        g.DrawLine(nPen, 24, gP0 + 27, 24, gSR0)
                        g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                     ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                        g.DrawLine(nPen, 24, gP0, 24, gP0 + 18)
                        g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 18)
                        g.DrawLine(nPen, 24, gP0 + 27, 24, gSR0 - 45)
                        g.DrawLine(nPen, 18, gP0 + 45, 39, gP0 + 45)
                        g.DrawLine(nPen, 24, gP0 + 45, 24, gP0 + 63)
                        g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 63)
                        g.DrawLine(nPen, 24, gP0 + 72, 24, gSR0)
                        g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                     End If
                     ' Bottom section ruler, placed by offsets above gtmp and ending in a short
                     ' 4-pixel tick at gtmp-16.
                     tmp = Chr(49) & Chr(53) & Chr(34)
                     g.DrawLine(nPen, 24, gtmp - 60, 24, gtmp - 45)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gtmp - 45)
                     g.DrawLine(nPen, 24, gtmp - 39, 24, gtmp - 16)
                     g.DrawLine(nPen, 22, gtmp - 16, 26, gtmp - 16)
                  End If
               ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then

                  tmp = Chr(50) & Chr(52) & Chr(34)
                  g.DrawLine(nPen, 18, gSR0 + 18, 39, gSR0 + 18)
                  g.DrawLine(nPen, 24, gSR0 + 18, 24, gSR0 + 58)
                  g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 + 58)
                  g.DrawLine(nPen, 24, gSR0 + 69, 24, gtmp - 16)
                  g.DrawLine(nPen, 22, gtmp - 16, 26, gtmp - 16)

                  tmp = Chr(54) & Chr(34)
                  g.DrawLine(nPen, 24, gSR0, 24, gSR0 + 4)
                  g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 + 4)
                  g.DrawLine(nPen, 24, gSR0 + 14, 24, gSR0 + 16)
                  If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                     g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                     tmp = Chr(54) & Chr(34)
                     g.DrawLine(nPen, 24, gSR0 - 4, 24, gSR0 - 6)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 - 13)
                     g.DrawLine(nPen, 24, gSR0 - 14, 24, gSR0 - 16)
                  ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                     g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                     tmp = Chr(49) & Chr(53) & Chr(34)
                     g.DrawLine(nPen, 24, gP0, 24, gP0 + 19)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 19)
                     g.DrawLine(nPen, 24, gP0 + 28, 24, gSR0)
                  ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                     g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                     tmp = Chr(49) & Chr(53) & Chr(34)
                     g.DrawLine(nPen, 24, gP0, 24, gP0 + 19)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 19)
                     g.DrawLine(nPen, 24, gP0 + 30, 24, gSR0 - 45)
                     g.DrawLine(nPen, 18, gSR0 - 45, 39, gSR0 - 45)
                     g.DrawLine(nPen, 24, gP0 + 45, 24, gP0 + 63)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 64)
                     g.DrawLine(nPen, 24, gP0 + 74, 24, gSR0)
                  End If

               ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then

                  tmp = Chr(51) & Chr(48) & Chr(34)
                  g.DrawLine(nPen, 24, gSR0, 24, gSR0 + 40)
                  g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 + 40)
                  g.DrawLine(nPen, 24, gSR0 + 51, 24, gtmp - 16)
                  g.DrawLine(nPen, 22, gtmp - 16, 26, gtmp - 16)

                  tmp = Chr(49) & Chr(53) & Chr(34)
                  g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                  g.DrawLine(nPen, 24, gP0, 24, gP0 + 19)
                  g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 19)
                  g.DrawLine(nPen, 24, gP0 + 28, 24, gSR0 - 45)
                  g.DrawLine(nPen, 18, gP0 + 45, 39, gP0 + 45)
                  g.DrawLine(nPen, 24, gP0 + 45, 24, gP0 + 62)
                  g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + 63)
                  g.DrawLine(nPen, 24, gP0 + 73, 24, gSR0)

               Else
                  ' Remaining types: PH_30 starts its single lower ruler 18 pixels below gSR0.
                  ' PH_36 starts at gSR0. Taller heights add an upper section between gP0 and
                  ' gSR0.
                  If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then

                     tmp = Chr(50) & Chr(52) & Chr(34)
                     g.DrawLine(nPen, 24, gSR0 + 18, 24, gSR0 + 55)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 + 55)
                     g.DrawLine(nPen, 24, gSR0 + 66, 24, gtmp - 16)
                     g.DrawLine(nPen, 22, gtmp - 16, 26, gtmp - 16)

                  ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Then

                     tmp = Chr(51) & Chr(48) & Chr(34)
                     g.DrawLine(nPen, 24, gSR0, 24, gSR0 + 40)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 + 40)
                     g.DrawLine(nPen, 24, gSR0 + 51, 24, gtmp - 16)
                     g.DrawLine(nPen, 22, gtmp - 16, 26, gtmp - 16)

                  Else

                     tmp = Chr(51) & Chr(48) & Chr(34)
                     g.DrawLine(nPen, 24, gSR0, 24, gSR0 + 40)
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gSR0 + 40)
                     g.DrawLine(nPen, 24, gSR0 + 51, 24, gtmp - 16)
                     g.DrawLine(nPen, 22, gtmp - 16, 26, gtmp - 16)

                     ' The upper label is the numeric height minus 36. A height string of 42 would
                     ' give 6 followed by a quote mark.
                     tmp = ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type)) - 36 & """"

                     g.DrawLine(nPen, 18, gSR0, 39, gSR0)
                     ' Centres the label between gP0 and gSR0 using CInt, which rounds halves to
                     ' even. With gP0 120 and gSR0 219, the line ends at gP0+44 (from 44.5) and
                     ' the text sits at gP0+46 (from 45.5).
                     g.DrawLine(nPen, 24, gP0, 24, gP0 + CInt(((gSR0 - gP0) / 2) - 5))
                     g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, gP0 + CInt(((gSR0 - gP0) / 2) - 4))
                     g.DrawLine(nPen, 24, gSR0 - CInt(((gSR0 - gP0) / 2) - 5), 24, gSR0)

                  End If
               End If

            End If
         Else
            ' With no base type, only a boundary tick is drawn at the bottom of segment 1.
            g.DrawLine(nPen, 18, Outsidepanel(1).Bottom + pnlType.Top, 39, Outsidepanel(1).Bottom + pnlType.Top)
         End If

         ' Each visible stacked segment from 1 to 3 gets a tick at its top and a ruler split
         ' around its centered height label, read from the matching cPanel entry.
         For i As Integer = 1 To 3
            If Outsidepanel(i).Visible Then
               top = Outsidepanel(i).Top + pnlType.Top
               tmp = (ConvertPanelHeight_PH_STR(cPanel(i).pHeight, cPanel(i).Type) & Chr(34))
               g.DrawLine(nPen, 18, top, 39, top)
               g.DrawLine(nPen, 24, top, 24, top + CInt((Outsidepanel(i).Height / 2) - 5))
               g.DrawString(tmp, New Font("Arial", 6.75), nBrush, 18, top + CInt((Outsidepanel(i).Height / 2) - 5))
               g.DrawLine(nPen, 24, top + CInt((Outsidepanel(i).Height / 2) + 5), 24, top + Outsidepanel(i).Height)
            End If
         Next

         nPen.Dispose()
      End If

   End Sub
#End Region

#Region "FRAME TYPE LISTS"
   ''' <summary>
   ''' Makes Enter trigger btnSaveType, and copies the description into cPanel(0) on every edit,
   ''' including edits made from code.
   ''' </summary>
   Private Overloads Sub txtPanelTypeDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
      Me.AcceptButton = Me.btnSaveType
      cPanel(0).TypeDescription = Me.txtPanelTypeDescription.Text
   End Sub
#End Region

   ''' <summary>
   ''' Shows the whole description as a tooltip while hovering, so text wider than the box can still
   ''' be read.
   ''' </summary>
   Private Overloads Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
      SetToolTips(CType(sender, TextBox), Me.txtPanelTypeDescription.Text, "", ToolTipIcon.None)
   End Sub

   ''' <summary>
   ''' Fires when focus leaves the box, not when the pointer does, so the tooltip stays until focus
   ''' moves.
   ''' </summary>
   Private Overloads Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
      SetToolTips(sender, "", "", ToolTipIcon.None)
   End Sub

   ''' <summary>
   ''' The hint shows only under 20 characters, so hovering does not replace the length warning from
   ''' cboTypes_KeyDown.
   ''' </summary>
   Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
      If cboTypes.Text.Length < 20 Then Status_Text_Icon(Me.StatusBar, "Click the combobox to change panel type name.", Nothing)
   End Sub

   ''' <summary>
   ''' Rebuilds the list on every open as the total height plus each letter from A to Z; a label of
   ''' 42 gives 42A through 42Z. The typed text is saved and restored because clearing the items can
   ''' reset it.
   ''' </summary>
   Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
      Dim Textval As String = cboTypes.Text
      cboTypes.Items.Clear()
      ' The label text is converted to a number for this test, and only a positive value fills the
      ' list.
      If lblTotalHeight.Text > 0 Then
         For i As Integer = Asc("A") To Asc("Z")
            cboTypes.Items.Add(lblTotalHeight.Text & Chr(i))
         Next
      End If
      cboTypes.Text = Textval

   End Sub

   ''' <summary>
   ''' KeyDown fires before the key's character is inserted, so the warning shows once the text is
   ''' already 20 long and another key is pressed. Input is not blocked.
   ''' </summary>
   Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
      If cboTypes.Text.Length >= 20 Then Status_Text_Icon(Me.StatusBar, "Panel Type name must have no space and no longer than 20 characters", Nothing)
   End Sub

   ''' <summary>
   ''' Keeps strPanelTypeName in step with the box, including when the text is set from code.
   ''' </summary>
   Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
      strPanelTypeName = cboTypes.Text
   End Sub

   ''' <summary>
   ''' TextUpdate is raised only for user edits, so Enter is bound to save only after typing, not
   ''' after code sets the text.
   ''' </summary>
   Private Sub cboTypes_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextUpdate
      Me.AcceptButton = Me.btnSaveType
   End Sub
#Region "PanelInfo Events"
   ''' <summary>
   ''' Hovering the save frame hides the property window, and hovering the panel info frame shows it
   ''' again.
   ''' </summary>
   Private Sub fraSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraSave.MouseMove
      ShowPropertyWindow(False)
   End Sub
   Private Sub fraPanelInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPanelInfo.MouseMove
      ShowPropertyWindow(True)
   End Sub
   ''' <summary>
   ''' Builds the option tooltip for cPanel(index): part number and description (or the special part
   ''' when flagged), then a header, then every option name/description pair from the 2D ONs/ODs
   ''' tables. Rows run 1 to the table counter, and columns run 1 to that row's level. The text is
   ''' shown as a tooltip and also returned.
   ''' </summary>
   Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String
      ' Built before On Error Resume Next, so a failure here still raises to the caller.
      Dim strHeader As String = OptionsOnToolTip(1, "Option", "Description")
      strHeader = strHeader & "-----------------------------------------------------"
      ' From here on, a failing statement is skipped and the next one runs, so a bad lookup can
      ' leave the tooltip partly built.
      On Error Resume Next
      Dim ToolTip1 As String
      Dim F As cTLEPanel = cPanel(index)
      If isTopTrim Then
         If F.SpecialTopTrim.special = True Then
            ToolTip1 = F.SpecialTopTrim.sPartnumber & Chr(13) & F.SpecialTopTrim.sPartDescription & Chr(13) & Chr(13)
         Else
            ToolTip1 = F.TopTrimOption.PD & Chr(13) & Chr(13)
         End If

         ToolTip1 = ToolTip1 & strHeader & Chr(13)
         ' With no table rows, the tooltip keeps the part lines and header only. With rows but a
         ' zero ON counter, the tooltip is emptied.
         If F.TopTrim_Gtable_Counter > 0 Then
            If F.TopTrimON_Counter > 0 Then
               For i As Integer = 1 To F.TopTrim_Gtable_Counter
                  For j As Integer = 1 To F.TopTrimON_Level(i)
                     ToolTip1 = ToolTip1 & OptionsOnToolTip(F.TopTrimON_Counter, F.TopTrimOption.ONs(i, j), F.TopTrimOption.ODs(i, j))
                  Next
               Next
            Else
               ToolTip1 = ""
            End If
         End If
      Else
         If F.Special.special = True Then
            ToolTip1 = F.Special.sPartnumber & Chr(13) & F.Special.sPartDescription & Chr(13) & Chr(13)
         Else
            ToolTip1 = F.sifData.PD & Chr(13) & Chr(13)
         End If
         ToolTip1 = ToolTip1 & strHeader & Chr(13)
         If F.GTable_Counter > 0 Then
            If F.FrameON_Counter > 0 Then
               For i As Integer = 1 To F.GTable_Counter
                  For j As Integer = 1 To F.FrameON_Level(i)
                     ToolTip1 = ToolTip1 & OptionsOnToolTip(F.FrameON_Counter, F.sifData.ONs(i, j), F.sifData.ODs(i, j))
                  Next
               Next
            Else
               ToolTip1 = ""
            End If
         End If
      End If
      ' Releases only this local reference; cPanel(index) is not touched.
      F = Nothing
      SetToolTips(sender, ToolTip1, Title, ToolTipIcon.Info)
      Status_Text_Icon(Me.StatusBar, "Right click for Options", Nothing)
      Return ToolTip1
   End Function

   ''' <summary>
   ''' The tooltip is attached to the status bar itself rather than to the hovered picture.
   ''' </summary>
   Private Sub picStatusBarColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
      SetToolTips(Me.StatusBar, "Default Fabric Color", "", ToolTipIcon.None)
   End Sub

   ''' <summary>
   ''' Only door frames get a swing caption; for other types the status bar keeps whatever text it
   ''' had.
   ''' </summary>
   Private Sub lblDoorSwing_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDoorSwing.MouseMove
      Dim strcaption As String = " - click to change door swing option."
      If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
         If cPanel(0).DoorSwingRight Then
            strcaption = "Right Swing" & strcaption
         Else
            strcaption = "Left Swing" & strcaption
         End If
      Else
         Exit Sub
      End If
      Status_Text_Icon(Me.StatusBar, strcaption, Nothing)
   End Sub

   Private Sub lblPanelFrameStyle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelType.MouseMove
      Status_Text_Icon(Me.StatusBar, Me.lblPanelType.Text, Nothing)
   End Sub

#End Region

   ''' <summary>
   ''' A left press opens the top trim options immediately and clears TopTrimOption. A right press
   ''' attaches the popup menu to both the label and the picture and leaves TopTrimOption True.
   ''' </summary>
   Private Sub lblTopTrim_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseDown, picTopTrimOption.MouseDown
      TopTrimOption = True
      If e.Button = Windows.Forms.MouseButtons.Left Then
         ShowPanelOption(True, TopTrimOption, False)
         TopTrimOption = False
      Else
         Me.lblTopTrim.ContextMenuStrip = Me.mnuPopupPanel
         Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
      End If
   End Sub
   ''' <summary>
   ''' Any button clears TopTrimOption, but only a left press opens the segment 0 options.
   ''' </summary>
   Private Sub outsidePic_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseDown, lblPanelPartnumber0.MouseDown
      TopTrimOption = False
      If e.Button = Windows.Forms.MouseButtons.Left Then
         ShowPanelOption(True, False, True)
      End If
   End Sub

   Private Sub lblTopTrim_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTopTrim.MouseLeave, picTopTrimOption.MouseLeave, lblDoorSwing.MouseLeave
      Status_Text_Icon(StatusBar, "", Nothing)
   End Sub

   ''' <summary>
   ''' Sets selectedPanelIndex to 0 before building the tooltip. Options are listed only once at
   ''' least one top trim option is set; otherwise the status bar prompts to complete them.
   ''' </summary>
   Private Sub picTopTrimOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove
      selectedPanelIndex = 0
      If cPanel(0).TopTrimON_Counter > 0 Then
         ShowPanelColorOption(0, sender, cPanel(0).TopTrimPartnumber, True)
         Status_Text_Icon(Me.StatusBar, "Right click for changing options.", Nothing)
      Else
         Status_Text_Icon(Me.StatusBar, "Option incomplete. Right click for Options.", Nothing)
         SetToolTips(sender, "", "", ToolTipIcon.None)
      End If
   End Sub

   ''' <summary>
   ''' A TopTrim value outside W, N and P leaves the caption as the bare click hint.
   ''' </summary>
   Private Sub lblTopTrim_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseMove
      selectedPanelIndex = 0
      Dim strcaption As String = " - click to change top trim option."
      If cPanel(0).TopTrimON_Counter > 0 Then
         ShowPanelColorOption(0, sender, cPanel(0).TopTrimPartnumber, True)
      Else
         SetToolTips(sender, "", "", ToolTipIcon.None)
      End If
      Select Case cPanel(0).TopTrim
         Case cTLEPanel.PanelTopTrim.W
            strcaption = "Top Trim, Wood" & strcaption
         Case cTLEPanel.PanelTopTrim.N
            strcaption = "No Top Trim" & strcaption
         Case cTLEPanel.PanelTopTrim.P
            strcaption = "Top Trim, Matel" & strcaption
      End Select
      Status_Text_Icon(Me.StatusBar, strcaption, Nothing)
   End Sub
#Region "CONTEXT MENU CODE"
   ''' <summary>
   ''' Selects every entry one index at a time. In a single-selection list, each call replaces the
   ''' last, leaving only the final entry selected.
   ''' </summary>
   Private Sub mnuSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
      For i As Integer = 0 To Me.lstTypesList.Items.Count - 1
         Me.lstTypesList.SetSelected(i, True)
      Next
   End Sub
#End Region

End Class
