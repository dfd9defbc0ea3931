''' <summary>
''' The state every panel holds, whatever its product: option counters and tables of the frame and
''' of the top trim, the specials, completeness, colour, part number and, on cPanel(0), the count of
''' add-ons. cBELROLIOPanel builds on it with its heights, types and top trims.
''' </summary>
Public Class cPanelInfo

    'Options Counter
    Public FrameON_Counter As Integer
    Public FrameOptions As String
    Public FrameOptionDescriptions As String
    Public GTable_Counter As Integer
    Public FrameON_Level() As Integer
    Public TopTrimOption As cSifDataStructure.SIFDataStructure
    Public TopTrimON_Counter As Integer
    Public TopTrimOptions As String
    Public TopTrimOptiondescriptions As String
    Public TopTrim_Gtable_Counter As Integer
    Public TopTrimON_Level() As Integer

    Public Special As cSelriliaSpecials.OblaNia
    Public SpecialTopTrim As cSelriliaSpecials.OblaNia

    Public Property Complete As Boolean
    Public Property TypeDescription As String
    Public Property PanelColor As System.Drawing.Color = cColor.panelColordefault
    Public Property StackOnCount As Integer
    Public Property Index As Integer
    Public Property PartNumber As String = ""
    Public Property Visible As Boolean
    Public Property TopCap As String

    Public Shared Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cBELROLIOPanel.PanelHeights) As String
        Return mPanelInfo.ConvertPanelHeight_PH_STR(PanelHeight)
    End Function

    Public Shared Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cBELROLIOPanel.PanelHeights
        Return mPanelInfo.ConvertPanelHeight_STR_PH(PanelHeight)
    End Function

End Class
