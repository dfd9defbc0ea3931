''' <summary>
''' The state that the shared forms (frmProject, frmPrompt, frmInput, frmPrintSelection,
''' frmProjectExplorer, frmAbout ...) and every builder exchange: the project chosen in frmProject,
''' the current type name, the print selection and the answers of the prompts. Declared once here,
''' so what one part sets is what another reads.
''' </summary>
Public Module mShared

    Public strPanelTypeName, strPanelToptrimDesc As String
    Public SelectedTypes() As String
    Public SelectedListIndex, TotalPanelType As Integer
    Public strTheProjectName As String, strThe3DSym_Dir As String, strTheDrawings_Dir As String, strTheSIFFiles_Dir As String
    Public strTheProjectPath As String, strTheMDBPath As String
    Public strVersion As String
    Public SpecialTileName As String
    Public UseSpecialName As Boolean
    Public ReplaceExistingFile As Boolean
    Public Cancel As Boolean
    ''' <summary>Set by frmPrintSelection: True when types were chosen and OK was pressed.</summary>
    Public SelectionOk As Boolean
    ''' <summary>The catalog code of the open builder's product line.</summary>
    Public CatalogCode As String

    ''' <summary>
    ''' The import (frmImporting): the tables read from the catalog database, the same rows as
    ''' (column, row) arrays, and the types chosen: ImportPanelTypeName(i) is the name of type i
    ''' (row i of PanelFrameData) when it was chosen, ImportPanelTypeIndex the last one chosen.
    ''' </summary>
    Public dsPanelToptrim, dsPanelElements, dsPanelToptrimOptions, dsPanelFrameOptions, dsTypeElementOptions, dsAddOnPanel, dsAddOnPanelOptions As DataSet
    Public ImportPanelTypeName() As String
    Public ImportPanelTypeIndex As Integer = -1
    Public PanelToptrimData(,), PanelElementData(,), PanelFrameData(,), PanelToptrimOptionData(,), PanelFrameOptionData(,), PanelTypeElementOptionData(,) As String
    Public PanelAddOnData(,), PanelAddOnOPtionData(,) As String

End Module
