''' <summary>
''' Shows the folder held in strTheProjectPath as a link-like label that turns blue under the mouse
''' and black when the mouse leaves; clicking it opens the folder in explorer.exe and closes the
''' form.
''' </summary>
Public Class frmProjectExplorer


    Private Sub lblProjectPath_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblProjectPath.MouseMove
        lblProjectPath.ForeColor = Color.Blue
    End Sub

    Private Sub lblProjectPath_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblProjectPath.MouseLeave
        lblProjectPath.ForeColor = Color.Black
    End Sub

    Private Sub frmProjectExplorer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProjectPath.Text = strTheProjectPath
        ' The label auto-sizes to the path, so the form is made 20 pixels wider than the label;
        ' for example, a 400-pixel label gives a 420-pixel form.
        Me.Width = lblProjectPath.Width + 20

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub lblProjectPath_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblProjectPath.MouseDown
        ' The quotes keep a path with spaces as one argument to explorer.exe (xdg-open on Linux).
        System.Diagnostics.Process.Start(If(Environment.OSVersion.Platform = PlatformID.Unix, "xdg-open", "explorer.exe"), _
            ControlChars.Quote & strTheProjectPath.Replace("\"c, IO.Path.DirectorySeparatorChar) & ControlChars.Quote)
        Me.Close()
    End Sub
End Class
