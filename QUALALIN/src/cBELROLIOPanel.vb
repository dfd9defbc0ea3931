Imports System.Drawing

Public Class cBELROLIOPanel
    Inherits QUALALIN.cPanelInfo

    ''' <summary>
    ''' Holds the panel's option data by level and position. LoadOptionType in cTypeStructure reads
    ''' its OGs, ONs, ODs and OLs arrays when loading a stacked panel.
    ''' </summary>
    Public sifdata As New cSifDataStructure.SIFDataStructure
    Public Raceway As Integer

    Private Panel_Color As Color
    Private Panel_ColorACAD As String
    Private Panel_Index As Short
    Private Panel_IsStackOn As Boolean
    Private Panel_Height As PanelHeights
    Private Panel_PartNumber As String
    Private Panel_Type As PanelTypes
    ''' <summary>
    ''' Defaults to T, so a new panel carries that trim unless it is set otherwise.
    ''' </summary>
    Private Panel_TopTrim As TopTrims = TopTrims.T
    Private Panel_TopTrim_Partnumber As String
    Private Panel_TFR As String
    Private Panel_TopTrim_Option As Boolean


    Public Property TopTrimOptionComplete() As Boolean
        Get
            Return Panel_TopTrim_Option
        End Get
        Set(ByVal Value As Boolean)
            Panel_TopTrim_Option = Value
        End Set
    End Property

    Public Property TFR() As String
        Get
            Return Panel_TFR
        End Get
        Set(ByVal Value As String)
            Panel_TFR = Value
        End Set
    End Property

    Public Property TopTrimPartnumber() As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(ByVal Value As String)
            Panel_TopTrim_Partnumber = Value
        End Set
    End Property

    Public Property TopTrim() As TopTrims
        Get
            Return Panel_TopTrim
        End Get
        Set(ByVal Value As TopTrims)
            Panel_TopTrim = Value
        End Set
    End Property


    Public Property pHeight() As PanelHeights
        Get
            Return Panel_Height
        End Get
        Set(ByVal Value As PanelHeights)
            Panel_Height = Value
        End Set
    End Property

    Public ReadOnly Property pHeightSTR() As String
        Get
            Return mPanelInfo.ConvertPanelHeight_PH_STR(Panel_Height)
        End Get
    End Property

    ''' <summary>
    ''' Both accessors work on mPanelInfo, not on a field of this class. The setter writes the text
    ''' form before the value, so the two stay in step.
    ''' </summary>
    Public Property pHeightTotal() As PanelHeights
        Get
            Return mPanelInfo.TotalHeight
        End Get
        Set(ByVal Value As PanelHeights)
            mPanelInfo.TotalHeightSTR = mPanelInfo.ConvertPanelHeight_PH_STR(Value)
            mPanelInfo.TotalHeight = Value
        End Set
    End Property

    Public Property pHeightTotalSTR() As String
        Get
            Return mPanelInfo.TotalHeightSTR
        End Get
        Set(ByVal Value As String)
            ' The assigned value is discarded, because the setter only shows a message box. The
            ' text therefore changes only through the pHeightTotal setter or the constructor.
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." & Chr(13) & "Use the 'pHeightTotalSTR' property instead.", MsgBoxStyle.Exclamation, "  Can't Modify Property")
        End Set
    End Property


    Public Sub New()
        Panel_Color = cColor.panelColordefault
        Panel_ColorACAD = cColor.FindACAD_Color(Panel_Color)
        ' Panel_Type is set directly, not through the Type property, so the color logic in that
        ' setter does not run and the color set just above stands.
        Panel_Type = PanelTypes.Elevated_Panel_Wall
        Panel_Height = PanelHeights.PH_29
        Panel_PartNumber = ""
        ' Total height starts equal to the panel height, with the text "29" matching PH_29.
        mPanelInfo.TotalHeight = PanelHeights.PH_29
        mPanelInfo.TotalHeightSTR = "29"
        Index = 0
    End Sub

    ''' <summary>
    ''' Each value is three times the inch figure in its name, in line with the pts note below:
    ''' PH_29 holds 87 and PH_51 holds 153. PanelWidths, by contrast, holds inches directly.
    ''' </summary>
    Public Enum PanelHeights
        PH_0 = 0
        PH_6 = 18       '6.0"   is PH_6 in inches.  18 in pts
        PH_9 = 27       '9"     is PH_9 in inches
        PH_13 = 39      '13.0"  is PH_13 in inches
        PH_15 = 45      '15"    is PH_15 in inches
        PH_22 = 66
        PH_23 = 69      '23"    is PH_23 in inches
        PH_24 = 72      '24"    is PH_24 in inches
        PH_29 = 87      '29"    is PH_29 in inches
        PH_37 = 111     '37"    is PH_37 in inches
        PH_42 = 126     '42"    is PH_42 in inches
        PH_51 = 153
        PH_66 = 198     '66"    is PH_66 in inches
    End Enum

    Public Enum PanelTypes
        PT_None = 0
        Flush_Panel_Wall = 1
        Elevated_Panel_Wall = 2
        Flush_FH_Window_DG = 3
        Flush_FH_Window_SG = 4
        Elevated_FH_Window_DG = 5
        Elevated_FH_Window_SG = 6
        AddOn_Window_SG = 7
        AddOn_Window_DG = 8
        Convertible_Panel_Wall = 9
    End Enum

    Public Enum PanelWidths
        PW_0 = 0
        PW_18 = 18
        PW_24 = 24
        PW_30 = 30
        PW_36 = 36
        PW_42 = 42
        PW_48 = 48
        PW_54 = 54
        PW_60 = 60
        PW_66 = 66
        PW_72 = 72
        PW_78 = 78
        PW_84 = 84
        PW_90 = 90
        PW_96 = 96
    End Enum

    Public Enum TopTrims
        N
        T
    End Enum

    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)
        ' The add-on count always lives on cPanel(0), whatever instance this is called on. The
        ' guard caps it at 4, so add-ons occupy cPanel(1) to cPanel(4). Example: a count of 3
        ' rises to 4 and fills cPanel(4), while a further call returns without change.
        If cPanel(0).StackOnCount > 3 Then Exit Sub
        Dim TempPH_STR As String
        Dim l As Integer
        Dim TempPH As PanelHeights = StackOnHeight
        cPanel(0).StackOnCount = cPanel(0).StackOnCount + 1
        l = cPanel(0).StackOnCount
        cPanel(l).Type = PanelType
        cPanel(l).pHeight = TempPH
        TempPH_STR = mPanelInfo.ConvertPanelHeight_PH_STR(TempPH)
        ' The part number is looked up from the panel type and the height text derived from
        ' TempPH.
        cPanel(l).PartNumber = mPanelInfo.FindPartNumber_Panel(PanelType, TempPH_STR, "xx")
        typeChanged = True
    End Sub

    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim x As String
        ' Reads the panel at this instance's StackOnCount index, which is the last add-on when
        ' called on cPanel(0). With a count of 0 on cPanel(0), it returns that panel's own height.
        x = cPanel(StackOnCount).pHeightSTR
        Return x
    End Function

    Public Property Type() As PanelTypes
        Get
            Return Panel_Type
        End Get
        Set(ByVal Value As PanelTypes)
            Panel_Type = Value
            ' Walls take the default panel color, and the four full-height window types take the
            ' glazed tile color. All other types keep whatever color they already have.
            Select Case Panel_Type
                Case PanelTypes.Elevated_Panel_Wall, PanelTypes.Flush_Panel_Wall
                    PanelColor = cColor.panelColordefault
                Case PanelTypes.Elevated_FH_Window_DG, PanelTypes.Elevated_FH_Window_SG, _
                PanelTypes.Flush_FH_Window_DG, PanelTypes.Flush_FH_Window_SG
                    PanelColor = cColor.tileColorGlazed
                Case Else
            End Select
            ' Recomputed on every assignment, from either the new color or the unchanged one.
            Panel_ColorACAD = cColor.FindACAD_Color(PanelColor)
        End Set
    End Property


End Class
