Option Strict Off
Option Explicit On

Public Class frmWhiteboardTrayOption
    ''' <summary>
    ''' Writes the chosen tray option into the tile at IntcurrentTile and copies the checkbox into
    ''' ShowOptionWindow. It then sets typeChanged and clears Cancel, so code that reads these
    ''' shared fields after Close sees an accepted choice.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If optTray.Checked = True Then
            cTile(IntcurrentTile).WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.T
        Else
            cTile(IntcurrentTile).WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        End If

        If chkDisplayWindow.CheckState = CheckState.Checked Then
            ShowOptionWindow = True
        Else
            ShowOptionWindow = False
        End If
        typeChanged = True
        Cancel = False
        Me.Close()

    End Sub

    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Forcing Tray here overrides the designer's default of None, so the dialog always opens
        ' with Tray selected whatever the tile's current option is.
        optTray.Checked = True
        If ShowOptionWindow = False Then
            chkDisplayWindow.CheckState = CheckState.Unchecked
        Else
            chkDisplayWindow.CheckState = CheckState.Checked
        End If


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Escape also runs this handler because btnCancel is the form's CancelButton. The tile,
        ' ShowOptionWindow and typeChanged are left as they were; closing from the title bar runs
        ' neither handler, so Cancel keeps its previous value.
        Cancel = True
        Me.Close()
    End Sub
End Class
