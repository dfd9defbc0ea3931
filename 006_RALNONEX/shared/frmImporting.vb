''' <summary>
''' The import window: it lists the panel types read from a catalog database and reports the
''' chosen ones back through ImportPanelTypeName, ImportPanelTypeIndex and Cancel.
''' </summary>
Public Class frmImporting
    Inherits Form
End Class
