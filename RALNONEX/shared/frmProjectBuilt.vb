''' <summary>
''' The project window: it shows the project chosen in frmProject and offers the builder of each
''' product line in the program. Open (or a double-click) runs the chosen line's start and shows
''' its builder, whose own close code brings this window back; Cancel ends.
''' </summary>
Public Class frmProjectBuilt
    Inherits Form

    ''' <summary>
    ''' The product lines, filled by the program's start: each name with the code that runs the
    ''' line's start and returns its builder, or Nothing when the start refuses.
    ''' </summary>
    Public Shared ReadOnly Builders As New List(Of KeyValuePair(Of String, Func(Of Form)))

    Friend WithEvents lstBuilders As New ListBox
    Friend WithEvents cmdOpen As New Button
    Friend WithEvents cmdCancel As New Button
    Private ReadOnly lblProject As New Label

    Public Sub New()
        Text = "Project - " & strTheProjectName
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(330, 240)
        lblProject.SetBounds(10, 10, 310, 20) : lblProject.Text = strTheProjectPath
        lstBuilders.SetBounds(10, 35, 310, 160)
        For Each b As KeyValuePair(Of String, Func(Of Form)) In Builders
            lstBuilders.Items.Add(b.Key)
        Next
        If lstBuilders.Items.Count > 0 Then lstBuilders.SelectedIndex = 0
        cmdOpen.SetBounds(160, 205, 75, 25) : cmdOpen.Text = "Open"
        cmdCancel.SetBounds(245, 205, 75, 25) : cmdCancel.Text = "Cancel" : cmdCancel.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {lblProject, lstBuilders, cmdOpen, cmdCancel})
        AcceptButton = cmdOpen : CancelButton = cmdCancel
    End Sub

    Private Sub cmdOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOpen.Click, lstBuilders.DoubleClick
        If lstBuilders.SelectedIndex < 0 Then Exit Sub
        Dim builder As Form = Builders(lstBuilders.SelectedIndex).Value.Invoke()
        If builder Is Nothing Then Exit Sub
        Me.Visible = False
        Me.Close()
        builder.ShowDialog()
    End Sub

End Class
