''' <summary>
''' Takes a picture of a control as it is drawn on the screen; the builders save it as the type's
''' .Jpeg and put it on the print pages.
''' </summary>
Public Class cCaptureScreen

    Public Function GetFormImage(ByVal ctrl As Control) As Bitmap
        Dim bmp As New Bitmap(Math.Max(ctrl.Width, 1), Math.Max(ctrl.Height, 1))
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(ctrl.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
        End Using
        Return bmp
    End Function

End Class
