Public Class frmInput

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' An empty box keeps the dialog open with a warning, so the shared name is not changed.
        If Trim(txtInput.Text) = "" Then
            MsgBox("Please Enter Name for the Special Element.", MsgBoxStyle.Exclamation)
        Else
            SpecialTileName = Trim(txtInput.Text)
            Me.Close()
        End If
    End Sub

    Private Sub txtInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        ' Assigning Text moves the caret to the start, so its position is saved and put back after
        ' the assignment.
        Dim caretPos As Integer = txtInput.SelectionStart
        txtInput.Text = UCase(txtInput.Text)
        txtInput.SelectionStart = caretPos
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel leaves the stored name empty.
        SpecialTileName = ""
        Me.Close()
    End Sub

    Private Sub chkName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkName.Click
        UseSpecialName = chkName.Checked
    End Sub

    Private Sub frmInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load shows the stored checkbox setting and the last stored name, in capitals.
        chkName.Checked = UseSpecialName
        With txtInput
            .Text = UCase(SpecialTileName)
            .SelectionStart = .TextLength
            .Focus()
        End With

    End Sub
End Class
