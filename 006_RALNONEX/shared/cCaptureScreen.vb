''' <summary>
''' Takes a picture of a control as it is drawn on the screen; the builders save it as the type's
''' .Jpeg and put it on the print pages.
''' </summary>
Public Class cCaptureScreen

    Public Function GetFormImage(ByVal ctrl As Control) As Bitmap
        Dim bmp As New Bitmap(Math.Max(ctrl.Width, 1), Math.Max(ctrl.Height, 1))
        ctrl.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
        Return bmp
    End Function

End Class
