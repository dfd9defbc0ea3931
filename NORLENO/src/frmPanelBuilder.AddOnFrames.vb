Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Editor Variable"

#End Region

    ''' <summary>
    ''' Shows a message and returns True only when a file is open and fileName equals
    ''' strPanelTypeName &amp; ".pty". Otherwise the function reaches its end with no Return and
    ''' yields Boolean's default, False.
    ''' </summary>
    Private Function FileAlreadOpen(ByVal fileName As String) As Boolean

        If FileOpened AndAlso fileName = strPanelTypeName & ".pty" Then
            MsgBox("File already opened", MsgBoxStyle.Information)

            Return True
        End If

    End Function

    ''' <summary>
    ''' Opens the first selected list entry as a path under strTheProjectPath. It stops early if
    ''' FileAlreadOpen reports that file, otherwise it loads it with Load_PTY. On success it narrows
    ''' the list selection to that entry and draws the panel. On failure it clears the combo box
    ''' text.
    ''' </summary>
    Private Sub OpenPanelTypeSelected()
        Dim thePanel As String

        Dim I As Integer

        Dim fileName As String

        I = lstTypesList.SelectedIndex


        If I >= 0 Then

            fileName = lstTypesList.Items(I)
            thePanel = strTheProjectPath & "\" & fileName

            If FileAlreadOpen(fileName) Then
                Exit Sub
            End If


            If Load_PTY(thePanel) Then
                lstTypesList.SelectionMode = SelectionMode.One
                lstTypesList.SelectedIndex = I
                lstTypesList.SelectionMode = SelectionMode.MultiExtended
                ' Lets the list repaint its new selection before PicturePanelType starts drawing.
                Application.DoEvents()

                PicturePanelType()
            Else
                cboTypes.Text = ""
            End If

        Else
            MsgBox("Please select a panel type to open.")
        End If


    End Sub

    ''' <summary>
    ''' Despite the name, this returns how many list items are selected. SelectedTypes is resized to
    ''' the item count, and each selected item is stored at its own index, so the array is sparse.
    ''' For example, with four items and 1 and 3 selected, it becomes {Nothing, item1, Nothing,
    ''' item3} and 2 is returned. For an empty list, J is -1, ReDim gives a zero-length array, and 0
    ''' is returned.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        Dim I As Integer
        Dim J As Integer
        Dim Counter As Integer

        J = lstTypesList.Items.Count - 1

        ReDim SelectedTypes(J)

        For I = 0 To J
            If lstTypesList.GetSelected(I) = True Then
                Counter = Counter + 1
                SelectedTypes(I) = lstTypesList.Items(I)
            End If
        Next I

        Return Counter

    End Function

    ''' <summary>
    ''' Places an add-on only on a visible, non-door base that has fewer than two add-ons. It then
    ''' compares pHeightTotal with one flat limit per button pair: 2/5 must be at most 180, 1/4 at
    ''' most 198, and 0/3 at most 225. Any other index stays False. While Wait is True, it returns
    ''' False with empty text.
    ''' </summary>
    Private Function CheckOkToPlaceAddOn_OLD2(ByVal index As Integer) As Boolean
        Dim Stack_Ok As Boolean

        Stack_Ok = False
        If Wait = False Then

            If cPanel(0).Visible = False Then
                Stack_Ok = False
                StackOn_Text = "Please select base frame first."

            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
                Stack_Ok = False
                StackOn_Text = "Cannot be applied to the top of a Door Panel."

            Else
                StackOn_Text = "Click to place Add-On to the panel."
                If cPanel(0).StackOnCount >= 2 Then
                    Stack_Ok = False
                    StackOn_Text = "Cannot apply more than two Add-ons on this panel."

                Else
                    Select Case index
                        Case 2, 5
                            If cPanel(0).pHeightTotal <= 180 Then
                                Stack_Ok = True
                            End If
                        Case 1, 4
                            If cPanel(0).pHeightTotal <= 198 Then
                                Stack_Ok = True
                            End If
                        Case 0, 3
                            If cPanel(0).pHeightTotal <= 225 Then
                                Stack_Ok = True
                            End If
                    End Select

                    If Stack_Ok = False Then
                        StackOn_Text = "The maximun height of the panel is 96."""
                    End If
                End If
            End If
        Else

            Stack_Ok = False
            StackOn_Text = ""
        End If
        Return Stack_Ok

    End Function

    ''' <summary>
    ''' Decides by frame style and base height rather than by total. Styles E and H reject a total
    ''' equal to PH_66. For those styles, a PH_36 base rejects 1/4 and rejects 2/5 once the total
    ''' reaches 135. A PH_42 base rejects 0, 2, 3 and 5. A PH_51 base rejects 1, 2, 4 and 5.
    ''' </summary>
    Private Function CheckOkToPlaceAddOn_OLD(ByVal index As Integer) As Boolean
        Dim Stack_Ok As Boolean

        Stack_Ok = False
        If Wait = False Then

            If cPanel(0).Visible = False Then
                Stack_Ok = False
                StackOn_Text = "Please select base frame first."

            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
                Stack_Ok = False
                StackOn_Text = "Cannot be applied to the top of a Door Panel."

            Else
                StackOn_Text = "Click to place Add-On to the panel."
                If cPanel(0).StackOnCount >= 2 Then
                    Stack_Ok = False
                    StackOn_Text = "Cannot apply more than two Add-ons on this panel."

                Else

                    If (cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H) Then

                        If (cPanel(0).pHeightTotal = cTLEPanel.PanelHeights.PH_66) Then
                            Stack_Ok = False
                            StackOn_Text = "The maximun height of the panel is 66"""
                        Else
                            Select Case cPanel(0).pHeight
                                Case cTLEPanel.PanelHeights.PH_36
                                    If index = 1 Or index = 4 Then
                                        Stack_Ok = False
                                        StackOn_Text = "Cannot be applied on this panel."

                                    ElseIf index = 2 Or index = 5 Then
                                        If CInt(cPanel(0).pHeightTotal) >= 135 Then
                                            Stack_Ok = False
                                            StackOn_Text = "The maximun height of the panel is 66"""
                                        Else
                                            Stack_Ok = True
                                        End If
                                    Else
                                        Stack_Ok = True
                                    End If

                                Case cTLEPanel.PanelHeights.PH_42
                                    If index = 3 Or index = 0 Or index = 2 Or index = 5 Then
                                        Stack_Ok = False
                                        StackOn_Text = "Cannot be applied on this panel."
                                    Else
                                        Stack_Ok = True
                                    End If

                                Case cTLEPanel.PanelHeights.PH_51
                                    If index = 1 Or index = 2 Or index = 4 Or index = 5 Then
                                        Stack_Ok = False
                                        StackOn_Text = "The maximun height of the panel is 66"""
                                    Else
                                        Stack_Ok = True
                                    End If
                            End Select
                        End If
                    Else

                        ' Other frame styles: PH_36 and PH_51 bases reject 1/4, and reject
                        ' everything once a 30 add-on is on. PH_42 rejects 0/2/3/5, and everything
                        ' once a 24 is on. PH_66 accepts only 0/3. Any base height not listed
                        ' leaves the result False.
                        Select Case cPanel(0).pHeight
                            Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_51
                                If index = 1 Or index = 4 Then
                                    Stack_Ok = False
                                    StackOn_Text = "Cannot be applied on this panel."
                                ElseIf bool30inchadded = True Then
                                    Stack_Ok = False
                                    StackOn_Text = ""
                                Else
                                    Stack_Ok = True
                                End If
                            Case cTLEPanel.PanelHeights.PH_42
                                If index = 3 Or index = 0 Or index = 2 Or index = 5 Then
                                    Stack_Ok = False
                                    StackOn_Text = "Cannot be applied on this panel."
                                ElseIf bool24inchadded = True Then
                                    Stack_Ok = False
                                    StackOn_Text = ""
                                Else
                                    Stack_Ok = True
                                End If

                            Case cTLEPanel.PanelHeights.PH_66
                                If (index = 1 Or index = 4 Or index = 2 Or index = 5) Then
                                    Stack_Ok = False
                                    StackOn_Text = "Cannot be applied on this panel."
                                Else
                                    Stack_Ok = True
                                End If


                        End Select
                    End If
                End If
            End If
        Else

            Stack_Ok = False
            StackOn_Text = ""
        End If
        Return Stack_Ok

    End Function

    ''' <summary>
    ''' The check the mouse handlers use. A Door base is always rejected. A PH_30 base accepts only
    ''' the 12 and 21 buttons (6 to 9), and only while neither a 12 nor a 21 is on it. Other bases
    ''' accept 6 to 9 only when cPanel(0).Type is PT_None and level 1 is not visible. They accept 0
    ''' to 5, 10 and 11 only after the count, 24/30, style and height checks below.
    ''' </summary>
    Private Function CheckOkToPlaceAddOn(ByVal index As Integer) As Boolean
        Dim Stack_Ok As Boolean

        Stack_Ok = False

        If Wait = False Then
            ' Cleared first so a message from an earlier check never carries over to this one.
            StackOn_Text = ""

            If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
                Stack_Ok = False
                StackOn_Text = "Cannot be applied to the top of a Door Panel."

            Else

                '''''''''''''''''''BEGIN 30" CONDITION
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then

                    Select Case index

                        Case 6, 7, 8, 9
                            If bool12inchadded = False And bool21inchadded = False Then
                                Stack_Ok = True

                            End If

                        Case 0, 1, 2, 3, 4, 5
                            ' Buttons 0 to 5 on a PH_30 base are rejected with empty text, and 10
                            ' and 11 fall into Case Else, so they also stay False.
                            Stack_Ok = False

                        Case Else

                    End Select

                Else

                    '''''''INDEX SELECCTET
                    Select Case index

                        Case 6, 7, 8, 9
                            If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None And cPanel(1).Visible = False Then
                                Stack_Ok = True
                            Else
                                Stack_Ok = False
                            End If

                        Case 0, 1, 2, 3, 4, 5, 10, 11

                            StackOn_Text = "Click to place Add-On to the panel."
                            ' Once a 12 or 21 add-on is placed, these buttons stay False. The text
                            ' stays "Click to place Add-On to the panel." because no later branch
                            ' runs to change it.
                            If bool12inchadded = False And bool21inchadded = False Then


                                If cPanel(0).StackOnCount >= 2 Then
                                    Stack_Ok = False
                                    StackOn_Text = "Cannot apply more than two Add-ons on this panel."


                                ElseIf bool24inchadded = True Or bool30inchadded = True Then
                                    Stack_Ok = False
                                    StackOn_Text = "Cannot Stack to 24 "" or 30 "" frame."

                                ElseIf (cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H) Then

                                    ' For styles E and H, a PH_66 base takes nothing more. Any
                                    ' other base height goes on to the same total-height test as
                                    ' the other styles.
                                    If (cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66) Then
                                        Stack_Ok = False
                                        StackOn_Text = "The max height of the Elevated Panel is 66 inched"
                                    Else

                                        ' Example: a base of another height with no add-ons and
                                        ' index 0 reaches this call. CheckMaxTotalHeight then
                                        ' returns True only if pHeightTotal is at most 225.
                                        Stack_Ok = CheckMaxTotalHeight(index)

                                        If Stack_Ok = False Then
                                            StackOn_Text = "Max Total height for this Panels is 96 inches"
                                        End If
                                    End If

                                Else
                                    Stack_Ok = CheckMaxTotalHeight(index)
                                    If Stack_Ok = False Then
                                        StackOn_Text = "Max Total height for this Panels is 96 inches"
                                    End If

                                End If
                            End If


                        Case Else

                    End Select

                End If
            End If


        Else

            Stack_Ok = False
            StackOn_Text = ""
        End If
        Return Stack_Ok

    End Function

    ''' <summary>
    ''' Per button pair, first applies a mutual block. 2/5 fail if a 24 is on, 1/4 fail if a 30 is
    ''' on, and 0/3 fail if either is on. It then compares pHeightTotal with a limit. For example,
    ''' at 190, index 1 passes (190 &lt;= 198) but index 2 fails (190 &gt; 180). Buttons 10 and 11
    ''' always pass, and any other index returns Boolean's default, False.
    ''' </summary>
    Private Function CheckMaxTotalHeight(ByVal Index As Integer) As Boolean

        Select Case Index
            Case 2, 5
                If bool24inchadded = True Then
                    Return False
                End If

                If cPanel(0).pHeightTotal <= 180 Then
                    Return True
                Else
                    Return False
                End If

            Case 1, 4
                If bool30inchadded = True Then
                    Return False
                End If

                If cPanel(0).pHeightTotal <= 198 Then
                    Return True
                Else
                    Return False
                End If

            Case 0, 3
                If bool24inchadded = True Or bool30inchadded = True Then
                    Return False
                End If


                If cPanel(0).pHeightTotal <= 225 Then
                    Return True

                Else
                    Return False
                End If

            Case 10, 11
                Return True


        End Select

    End Function

    ''' <summary>
    ''' Runs the full check on every mouse move, so the cursor and status bar always reflect the
    ''' current stack. The Tag must hold the button's index, 0 to 11.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
                    Ex_AddFrame_0.MouseMove, Ex_AddFrame_1.MouseMove, Ex_AddFrame_2.MouseMove, _
                    Ex_AddFrame_3.MouseMove, Ex_AddFrame_4.MouseMove, Ex_AddFrame_5.MouseMove, _
                     Ex_AddFrame_6.MouseMove, Ex_AddFrame_7.MouseMove, Ex_AddFrame_8.MouseMove, _
                       Ex_AddFrame_9.MouseMove, Ex_AddFrame_10.MouseMove, Ex_AddFrame_11.MouseMove


        Dim Index As Integer

        Index = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        CheckOkPlaceAddOn(sender, Index)

    End Sub

    ''' <summary>
    ''' Checks again on click so the Stack_Ok field matches the current state even without a prior
    ''' move. It then adds the level for this button. Pairs 0/3, 1/4 and 2/5 give 15, 24 and 30,
    ''' non-symmetric then symmetric. Pairs 6/8 and 7/9 give 12 and 21, symmetric then
    ''' non-symmetric. Button 10 gives a symmetric 9 and button 11 a non-symmetric 9.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
                Ex_AddFrame_0.MouseDown, Ex_AddFrame_1.MouseDown, Ex_AddFrame_2.MouseDown, _
                Ex_AddFrame_3.MouseDown, Ex_AddFrame_4.MouseDown, Ex_AddFrame_5.MouseDown, _
                 Ex_AddFrame_6.MouseDown, Ex_AddFrame_7.MouseDown, Ex_AddFrame_8.MouseDown, _
                   Ex_AddFrame_9.MouseDown, Ex_AddFrame_10.MouseDown, Ex_AddFrame_11.MouseDown

        Dim Index As Integer

        Try

            Index = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
            CheckOkPlaceAddOn(sender, Index)
            If Stack_Ok = True Then

                Select Case Index
                    Case 11
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_9, cTLEPanel.PanelTypes.Non_Symmetric)

                    Case 10
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_9, cTLEPanel.PanelTypes.Symmetric)

                    Case 9
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_21, cTLEPanel.PanelTypes.Non_Symmetric)
                        bool21inchadded = True

                    Case 8
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_12, cTLEPanel.PanelTypes.Non_Symmetric)
                        bool12inchadded = True

                    Case 7
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_21, cTLEPanel.PanelTypes.Symmetric)
                        bool21inchadded = True

                    Case 6
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_12, cTLEPanel.PanelTypes.Symmetric)
                        bool12inchadded = True

                    Case 5
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_30, cTLEPanel.PanelTypes.Symmetric)
                        bool30inchadded = True


                    Case 4
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_24, cTLEPanel.PanelTypes.Symmetric)
                        bool24inchadded = True

                    Case 3
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_15, cTLEPanel.PanelTypes.Symmetric)


                    Case 2
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_30, cTLEPanel.PanelTypes.Non_Symmetric)
                        bool30inchadded = True

                    Case 1
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_24, cTLEPanel.PanelTypes.Non_Symmetric)
                        bool24inchadded = True

                    Case 0
                        cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_15, cTLEPanel.PanelTypes.Non_Symmetric)


                End Select

                ' The new level is addressed as cPanel(cPanel(0).StackOnCount), so this relies on
                ' AddOn_Add having already advanced StackOnCount to it.
                cPanel(cPanel(0).StackOnCount).Index = cPanel(0).StackOnCount
                cPanel(cPanel(0).StackOnCount).TFR = LN_Value_TFR(cPanel(0).StackOnCount)

                ' Must run after the level is stamped, because each step it calls reads the new
                ' top level through StackOnCount.
                AddOn_Added(Index)

                ' The panel type name and the combo box text follow lblTotalHeight as it stands
                ' after AddOn_Added.
                strPanelTypeName = lblTotalHeight.Text
                cboTypes.Text = strPanelTypeName

                ' While RunCatalog is True, CheckOkPlaceAddOn sets the default cursor instead of
                ' the hand or the blocked cursor. It is reset right after the catalog view
                ' returns.
                RunCatalog = True
                CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False, False)
                RunCatalog = False

                ' If Cancel is True after the catalog view, the level just placed is removed
                ' again. Cancel is reset so the next placement is not undone as well.
                If Cancel = True Then
                    AddOn_Remove()
                    Cancel = False
                End If

            End If

        Catch exc As Exception
            ' Any exception is shown in full in a message box and is not rethrown. Steps that ran
            ' before the error are kept.
            MsgBox(exc.ToString, MsgBoxStyle.Information, "error")

        End Try
    End Sub

    Private Sub Ex_AddFrame_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                Ex_AddFrame_0.MouseLeave, Ex_AddFrame_1.MouseLeave, Ex_AddFrame_2.MouseLeave, _
                Ex_AddFrame_3.MouseLeave, Ex_AddFrame_4.MouseLeave, Ex_AddFrame_5.MouseLeave, _
                 Ex_AddFrame_6.MouseLeave, Ex_AddFrame_7.MouseLeave, Ex_AddFrame_8.MouseLeave, _
                   Ex_AddFrame_9.MouseLeave, Ex_AddFrame_10.MouseLeave, Ex_AddFrame_11.MouseLeave

        ' Clears the status text and icon when the pointer leaves a button.
        Status_Text_Icon(StatusBar, "", Nothing)

    End Sub

    ''' <summary>
    ''' Each call reads the new top level through cPanel(0).StackOnCount. The index here is the
    ''' button index, used only to pick that button's counter.
    ''' </summary>
    Private Sub AddOn_Added(ByVal index As Integer)

        SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
        SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type)
        SetAddOnNumberInfo(index)
        SetListPanelPartnumber(cPanel(0).StackOnCount)

    End Sub

    ''' <summary>
    ''' Unlike the check functions, this writes the form-level Stack_Ok field that MouseDown reads.
    ''' A failed check gets the default cursor during a catalog run, otherwise customCursors(6),
    ''' plus a red status icon. A passed check gets the default cursor or the hand, plus a green
    ''' icon. Both show StackOn_Text.
    ''' </summary>
    Private Sub CheckOkPlaceAddOn(ByVal sender As Object, ByVal index As Integer)

        Stack_Ok = CheckOkToPlaceAddOn(index)
        If Stack_Ok = False Then
            If RunCatalog = True Then
                CType(sender, Control).Cursor = Cursors.Default

            Else
                CType(sender, Control).Cursor = cCursors.customCursors(6)

            End If

            Status_Text_Icon(StatusBar, StackOn_Text, My.Resources.Button_Red)

        Else

            If RunCatalog = True Then
                CType(sender, Control).Cursor = Cursors.Default
            Else

                CType(sender, Control).Cursor = Cursors.Hand

            End If

            Status_Text_Icon(StatusBar, StackOn_Text, My.Resources.Button_Green)

        End If


    End Sub

    ''' <summary>
    ''' Changes the button's count label by one. On removal, the total shows StackOnCount - 1
    ''' because AddOn_Remove calls this before it lowers StackOnCount. For example, two add-ons
    ''' minus one shows "(1)". On adding, it runs after AddOn_Add, so StackOnCount already counts
    ''' the new level.
    ''' </summary>
    Private Sub SetAddOnNumberInfo(ByVal index As Integer, Optional ByVal removeAddon As Boolean = False)

        If removeAddon = True Then

            lblAddOnNumber(index).Text = ConvertStrToInt(lblAddOnNumber(index).Text) - 1
            lblNumberOfAddOn.Text = "(" & CStr(cPanel(0).StackOnCount - 1) & ")"
        Else
            lblAddOnNumber(index).Text = ConvertStrToInt(lblAddOnNumber(index).Text) + 1
            lblNumberOfAddOn.Text = "(" & CStr(cPanel(0).StackOnCount) & ")"
        End If

    End Sub

    ''' <summary>
    ''' A base of Symmetric or Non_Symmetric type starts the loop at 0; any other base exits if it
    ''' has no add-ons and otherwise starts at 1. VB evaluates the For bounds once. With
    ''' StackOnCount 2, J=1 makes two calls. J=0 makes three, and the third returns at once because
    ''' AddOn_Remove exits when the count is 0.
    ''' </summary>
    Private Sub RemoveAllAddOns()

        Dim I As Integer
        Dim J As Integer

        With cPanel(0)
            If .Type = cTLEPanel.PanelTypes.Symmetric Or .Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                J = 0

            Else
                If cPanel(0).StackOnCount = 0 Then
                    Exit Sub
                Else
                    J = 1
                End If
            End If
        End With

        For I = J To cPanel(0).StackOnCount
            AddOn_Remove()

        Next I

    End Sub

    ''' <summary>
    ''' Removes only the top level, the one at index StackOnCount. It clears that level's tiles,
    ''' undoes the button count and flag that placed it, and hides and resets its panels. It then
    ''' lowers the count and recomputes the heights, part numbers and name.
    ''' </summary>
    Public Sub AddOn_Remove()

        Dim NumPanel As Integer
        Dim I As Integer
        Dim OLD_Ht As Integer


        NumPanel = cPanel(0).StackOnCount

        If NumPanel = 0 Then Exit Sub

        ' Tiles 0 to 14 that sit on the level being removed are cleared, so no tile is left on a
        ' level that no longer exists.
        For I = 0 To 14
            If cTile(I).Placed = True Then

                If cTile(I).StackOnLevel = NumPanel Then
                    ClearTile(I)
                End If
            End If
        Next I

        ' Undoes the MouseDown mapping. The removed level's type and height select the button
        ' whose image is reset and whose count goes down. The 24, 30, 12 and 21 flags are cleared
        ' here, so those sizes can be chosen again.
        Select Case cPanel(NumPanel).Type
            Case cTLEPanel.PanelTypes.Non_Symmetric
                Select Case cPanel(NumPanel).pHeight

                    Case cTLEPanel.PanelHeights.PHA_9
                        Ex_AddFrame(11).Image = My.Resources.Add_On_6
                        SetAddOnNumberInfo(11, True)

                    Case cTLEPanel.PanelHeights.PHA_15
                        Ex_AddFrame(0).Image = My.Resources.Add_On_15
                        SetAddOnNumberInfo(0, True)

                    Case cTLEPanel.PanelHeights.PHA_24
                        SetAddOnNumberInfo(1, True)
                        Ex_AddFrame(1).Image = My.Resources.Add_On_24
                        bool24inchadded = False

                    Case cTLEPanel.PanelHeights.PHA_30
                        SetAddOnNumberInfo(2, True)
                        Ex_AddFrame(2).Image = My.Resources.Add_On_30
                        bool30inchadded = False


                    Case cTLEPanel.PanelHeights.PHA_12
                        SetAddOnNumberInfo(8, True)
                        Ex_AddFrame(8).Image = My.Resources.Add_On_15
                        bool12inchadded = False

                    Case cTLEPanel.PanelHeights.PHA_21
                        SetAddOnNumberInfo(9, True)
                        Ex_AddFrame(9).Image = My.Resources.Add_On_24
                        bool21inchadded = False


                End Select


            Case cTLEPanel.PanelTypes.Symmetric
                Select Case cPanel(NumPanel).pHeight

                    Case cTLEPanel.PanelHeights.PHA_9
                        Ex_AddFrame(10).Image = My.Resources.Add_On_6
                        SetAddOnNumberInfo(10, True)

                    Case cTLEPanel.PanelHeights.PHA_15
                        SetAddOnNumberInfo(3, True)
                        Ex_AddFrame(3).Image = My.Resources.Add_On_15

                    Case cTLEPanel.PanelHeights.PHA_24
                        SetAddOnNumberInfo(4, True)
                        Ex_AddFrame(4).Image = My.Resources.Add_On_24
                        bool24inchadded = False

                    Case cTLEPanel.PanelHeights.PHA_30
                        SetAddOnNumberInfo(5, True)
                        Ex_AddFrame(5).Image = My.Resources.Add_On_30
                        bool30inchadded = False

                    Case cTLEPanel.PanelHeights.PHA_12
                        SetAddOnNumberInfo(6, True)
                        Ex_AddFrame(6).Image = My.Resources.Add_On_15
                        bool12inchadded = False

                    Case cTLEPanel.PanelHeights.PHA_21
                        SetAddOnNumberInfo(7, True)
                        Ex_AddFrame(7).Image = My.Resources.Add_On_24
                        bool21inchadded = False

                End Select

        End Select


        ' The panel loses the removed level's height and its Top moves down by the same amount, so
        ' its bottom edge stays where it was.
        pnlType.Height -= Insidepanel(NumPanel).Height
        pnlType.Top += Insidepanel(NumPanel).Height
        Outsidepanel(NumPanel).Visible = False
        Insidepanel(NumPanel).Visible = False

        ' Resets the level's height, part number, visibility and type, so checks such as
        ' cPanel(1).Visible treat it as empty.
        cPanel(NumPanel).pHeight = cTLEPanel.PanelHeights.PH_0

        cPanel(NumPanel).PartNumber = ""
        cPanel(NumPanel).Visible = False
        pnlLabel(NumPanel).Visible = cPanel(NumPanel).Visible
        cPanel(NumPanel).Type = cTLEPanel.PanelTypes.PT_None

        ClearAddOnSpecials(NumPanel)

        If NumPanel > 0 Then
            ' Lowering the count makes the next removal target the level below.
            cPanel(0).StackOnCount = NumPanel - 1
        End If

        ' Builds a running sum of pHeightSTR over levels 1 to NumPanel into lblAddOnHeight, but
        ' only when that label is not empty. The value left here is replaced two steps later by
        ' Find_TotalHeight_StackOnsSTR.
        For I = 1 To NumPanel

            If lblAddOnHeight.Text <> "" Then
                If cPanel(0).StackOnCount > 0 Then
                    lblAddOnHeight.Text = CInt(OLD_Ht) + ConvertStrToInt(cPanel(I).pHeightSTR)
                    OLD_Ht = ConvertStrToInt(lblAddOnHeight.Text)
                Else
                    lblAddOnHeight.Text = "0"
                End If
            End If

        Next

        ' Recomputes the part numbers of the base and every remaining level.
        For I = 0 To cPanel(0).StackOnCount
            SetListPanelPartnumber(I)
        Next

        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()

        ' The total is the numeric sum of the two labels; for example, base "42" plus add-ons "24"
        ' gives "66". pHeightTotal is then derived from that text, and the check functions compare
        ' against it, so this order must hold.
        lblTotalHeight.Text = ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text)

        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)

        ' The panel type name and the combo box text follow the new total height.
        strPanelTypeName = lblTotalHeight.Text

        cboTypes.Text = strPanelTypeName


        ' Recomputed because pnlType.Top has just moved, and SetupPanelLevel runs after it. The
        ' design panel is then repainted.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        SetupPanelLevel()
        pnlDesign.Refresh()

    End Sub


End Class
