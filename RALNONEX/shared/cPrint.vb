''' <summary>
''' The print helper that mDeclare creates; the printing itself is done by frmPreview.
''' </summary>
Public Class cPrint
End Class
