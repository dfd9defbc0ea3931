''' <summary>
''' The import window. It reads the rest of the chosen catalog database through
''' cXpressPanelTypeData.DataModule (the frames' options, the top trims, the elements and the
''' add-ons of its types) into the import tables and arrays of mShared, lists the types read
''' (PanelFrameData) and lets the user check the ones to import. OK reports them through
''' ImportPanelTypeName and ImportPanelTypeIndex; Cancel sets Cancel.
''' </summary>
Public Class frmImporting
    Inherits Form

    Friend WithEvents lstTypes As New CheckedListBox
    Friend WithEvents cmdOK As New Button
    Friend WithEvents cmdCancel As New Button

    Public Sub New()
        Text = "Importing panel types"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(330, 240)
        lstTypes.SetBounds(10, 10, 310, 185) : lstTypes.CheckOnClick = True
        cmdOK.SetBounds(160, 205, 75, 25) : cmdOK.Text = "OK"
        cmdCancel.SetBounds(245, 205, 75, 25) : cmdCancel.Text = "Cancel"
        Controls.AddRange(New Control() {lstTypes, cmdOK, cmdCancel})
        AcceptButton = cmdOK : CancelButton = cmdCancel

        Dim ds As DataSet
        With cXpressPanelTypeData.DataModule
            .GetTopTrim(CatalogCode)
            .GetTopTrimOptions(CatalogCode)
            .GetPanelFrameOptions(CatalogCode)
            .GetTypeElements("", "", "", "", CatalogCode)
            .GetTypeElementOptions("", "", "", "", CatalogCode)
            .GetAddOnPanels(CatalogCode)
            ds = .GetAddOnPanelOptions(CatalogCode)
        End With
        dsPanelToptrim = ds : dsPanelToptrimOptions = ds : dsPanelFrameOptions = ds : dsPanelElements = ds
        dsTypeElementOptions = ds : dsAddOnPanel = ds : dsAddOnPanelOptions = ds
        PanelFrameData = Rows(ds.Tables("panelTypes"))
        PanelToptrimData = Rows(ds.Tables("Toptrim"))
        PanelToptrimOptionData = Rows(ds.Tables("ToptrimOptions"))
        PanelFrameOptionData = Rows(ds.Tables("PanelFrameOptions"))
        PanelElementData = Rows(ds.Tables("TypeElements"))
        PanelTypeElementOptionData = Rows(ds.Tables("TypeElementOptions"))
        PanelAddOnData = Rows(ds.Tables("AddOnPanels"))
        PanelAddOnOPtionData = Rows(ds.Tables("AddOnPanelOptions"))
        For i As Integer = 0 To PanelFrameData.GetUpperBound(1)
            lstTypes.Items.Add(PanelFrameData(0, i) & " - " & PanelFrameData(1, i))
        Next
        ImportPanelTypeIndex = -1
    End Sub

    ''' <summary>The table's rows as a (column, row) array of strings.</summary>
    Private Shared Function Rows(ByVal table As DataTable) As String(,)
        Dim data(table.Columns.Count - 1, table.Rows.Count - 1) As String
        For r As Integer = 0 To table.Rows.Count - 1
            For c As Integer = 0 To table.Columns.Count - 1
                data(c, r) = table.Rows(r)(c).ToString()
            Next
        Next
        Return data
    End Function

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOK.Click
        ReDim ImportPanelTypeName(lstTypes.Items.Count - 1)
        For Each i As Integer In lstTypes.CheckedIndices
            ImportPanelTypeName(i) = PanelFrameData(0, i)
            ImportPanelTypeIndex = i
        Next
        Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Cancel = True
        Close()
    End Sub

End Class
