Imports Xunit
Imports PRIROLIX

''' <summary>PRIROLIX's builder, opened as the project window opens it.</summary>
Public Class PRIROLIXTests

    Private Shared Function OpenBuilder() As frmPanelBuilder
        Assert.True(StartPB(IO.Path.GetTempPath()))
        INI_Write("Options", "Catalog View", "False", strPathINI)
        Dim f As New frmPanelBuilder
        f.Show()
        Pump()
        Return f
    End Function

    Private Shared ReadOnly Left As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    ''' <summary>Picks the 42" modular frame with the given top trim in the options window.</summary>
    Private Shared Sub Frame42(ByVal f As frmPanelBuilder, Optional ByVal trim As String = "optRadius")
        Using a As New Answerer(Sub(o As Form)
                                    DirectCast(o.Controls.Find(trim, True)(0), RadioButton).Checked = True
                                    Answerer.Button(o, "OK").PerformClick()
                                End Sub)
            Run(f, "Ex_BaseFrame_MP_MouseDown", f.Ex_BaseFrame_MP_1, Left)
        End Using
    End Sub

    ''' <summary>Drags a tile from a palette picture and drops its top-left corner at (x, y) of the form.</summary>
    Private Shared Function Drop(ByVal f As frmPanelBuilder, ByVal pic As PictureBox, ByVal handler As String, ByVal x As Integer, ByVal y As Integer) As Integer
        Run(f, handler, pic, Left)
        Dim i As Integer = IntcurrentTile
        Cursor.Position = f.PointToScreen(New Point(x - 2, y - 2))
        For m As Integer = 1 To 3
            Run(f, "Ex_Acoustic_MouseMove", pic, Left)
        Next
        Run(f, "Ex_Acoustic_MouseUp", pic, Left)
        Return i
    End Function

    <Fact>
    Public Sub Debug()
        NewProject("P1")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame42(f)
        Dim t As Integer = Drop(f, f.Ex_Acoustic1, "Ex_Acoustic_MouseDown", 53, Tile_Level2 + 1)
        Console.WriteLine("tile {0} placed {1} pn {2} level {3} top {4} ", t, cTile(t).Placed, cTile(t).PartNumber, cTile(t).Level, cTile(t).Top)
    End Sub

End Class
