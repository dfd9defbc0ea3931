''' <summary>
''' Adds the version to the label over the picture, centres the label and closes when the form or
''' the picture is clicked.
''' </summary>
Public Class frmAbout
    Private Sub frmSplash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With lblVersion
            .Text = lblVersion.Text + " " + strVersion
            ' Runs after the text change so the label's new auto-sized width is used; for example,
            ' form 600 and label 60 give Left 270.
            .Left = (Me.Width / 2) - (.Width / 2)
        End With
    End Sub

    Private Sub picPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPicture.Click
        Me.Close()
    End Sub
End Class
