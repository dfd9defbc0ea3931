Public Class frmPrintSelection
    Dim SelectedTypeIndex As Integer
    Private Sub frmPrintSelection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        With Me.chklstPanelType
            Dim AllTypes As String
            ' Dir with a pattern returns the first matching .pty file name in strTheProjectPath,
            ' and each later Dir() call returns the next match until it returns an empty string.
            AllTypes = Dir(strTheProjectPath & "\*.pty", vbNormal)
            Do Until AllTypes = vbNullString
                .Items.Add(AllTypes, False)
                AllTypes = Dir()
                Application.DoEvents()
            Loop
            Dim i As Integer
            For i = 0 To .Items.Count - 1
                ' If strPanelTypeName is "A1", only the item "A1.pty" is checked. If it is empty,
                ' the first item is checked instead. With no files, the loop body never runs.
                If strPanelTypeName <> "" Then
                    If CStr(.Items(i)) = (strPanelTypeName & ".pty") Then .SetItemChecked(i, True)
                Else
                    .SetItemChecked(0, True)
                End If
            Next
        End With
    End Sub
    Private Sub bntOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntOK.Click
        Dim be As Boolean
        Dim i As Integer
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Check for selections
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        For i = 0 To Me.chklstPanelType.Items.Count - 1
            ' One checked item is enough, so the scan stops at the first one.
            If Me.chklstPanelType.GetItemChecked(i) Then
                be = True
                Exit For
            End If
        Next
        ' Pressing OK with nothing checked gives the same result as Cancel.
        If be = False Then
            bPrint = False
            Me.Visible = False
            Me.Close()
            Exit Sub
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Store selections
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ReDim SelectedTypes(Me.chklstPanelType.Items.Count - 1)
        With Me.chklstPanelType
            ' SelectedTypes keeps list positions: with four files and items 1 and 3 checked, it
            ' holds Nothing, "b.pty", Nothing, "d.pty", and SelectedListIndex ends at 2.
            SelectedListIndex = 0
            For i = 0 To .Items.Count - 1
                If .GetItemCheckState(i) = CheckState.Checked Then
                    SelectedListIndex = SelectedListIndex + 1
                    SelectedTypes(i) = CType(.Items(i), String)
                End If
            Next
        End With
        ' This is the last index, not the count: four items give 3.
        TotalPanelType = Me.chklstPanelType.Items.Count - 1
        bPrint = True
        Me.Visible = False
        Me.Close()
    End Sub

    Private Sub bntCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntCancel.Click
        ' The Cancel button also sets DialogResult to Cancel, and bPrint tells the printing
        ' step not to run.
        bPrint = False
        Me.Visible = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears every check, including the one checked when the form loaded.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim i As Integer
        For i = 0 To Me.chklstPanelType.Items.Count - 1
            Me.chklstPanelType.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub btnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAll.Click
        Dim i As Integer
        For i = 0 To Me.chklstPanelType.Items.Count - 1
            Me.chklstPanelType.SetItemChecked(i, True)
        Next
    End Sub
End Class
