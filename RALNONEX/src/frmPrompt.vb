''' <summary>
''' Runs the replace-or-rename prompt: the Ok and Cancel buttons set the shared Cancel flag, and
''' when the form closes the checked radio button is copied into ReplaceExistingFile, unless Cancel
''' is True.
''' </summary>
Public Class frmPrompt

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Cancel = True
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
        Cancel = False
    End Sub

    Private Sub frmPrompt_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' On cancel, ReplaceExistingFile is not touched and keeps whatever value it held before
        ' the dialog opened.
        If Cancel = False Then
            If optReplace.Checked Then
                ReplaceExistingFile = True
            Else
                ReplaceExistingFile = False
            End If
        End If
    End Sub

    Private Sub frmPrompt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enter and Escape reach cmdOK and cmdCancel through AcceptButton and CancelButton.
        RemoveCloseButton(Me)
    End Sub
End Class
