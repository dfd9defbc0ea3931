''' <summary>
''' The print preview of the types chosen for printing, from the arrays that ShowPrintPreview fills.
''' </summary>
Public Class frmPreview
    Inherits Form
End Class
