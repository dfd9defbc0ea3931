Option Strict Off

''' <summary>
''' One stackable wall panel. The shared cPanel array holds a base panel at index 0 and its stack-on
''' panels in slots 1 to 4. AddOn_Add and the height totals read and write that array rather than
''' this instance's own fields.
''' </summary>
Public Class cTOSPanel

    Private Panel_Visible As Boolean
    Private Panel_Color As System.Drawing.Color
    Private Panel_ColorACAD As String
    Private Panel_DoorRightSwing As Boolean
    Private Panel_DoorKnob As Boolean
    Private Panel_Index As Integer
    Private Panel_PartNumber As String
    Private Panel_TopCap As String
    ''' <summary>
    ''' Backs StackOnCount. Only the base panel's count at cPanel(0) drives AddOn_Add, and that
    ''' count is also the index of the last filled stack-on slot.
    ''' </summary>
    Private StackCount As Integer
    Private StackOn_Top As Integer
    Private Panel_Complete As Boolean
    ''' <summary>
    ''' For add-on items, cTypeStructure.LoadSpecialType reads its sPartnumber, sSIFNote and
    ''' sReportNote and turns them into the item's special note.
    ''' </summary>
    Public Special As cSelriliaSpecials.OblaNia
    Public SpecialTopTrim As cSelriliaSpecials.OblaNia

    Private Panel_Height As PanelHeights
    Private Panel_Type As PanelTypes
    ''' <summary>
    ''' A FrameON_Counter above 0 tells cTypeStructure that this panel has option levels to export.
    ''' SLTableCounter takes the largest value across visible panels to size the option arrays.
    ''' </summary>
    Public FrameON_Counter As Integer
    Public FrameOptions As String
    Public FrameOptionDescriptions As String
    ''' <summary>
    ''' GTable_Counter is the number of option groups. FrameON_Level(g) gives how many levels group
    ''' g has, for g from 1 to GTable_Counter, and sifData holds the matching OGs, ONs, ODs and OLs
    ''' entries, indexed by group and then by level.
    ''' </summary>
    Public GTable_Counter As Integer
    Public FrameON_Level() As Integer
    Private Door_Handle As DoorHandles = DoorHandles.Lever_NoLock
    Private Top_Trim As TopTrims = TopTrims.N
    Private Panel_TopTrim_Partnumber As String
    Private Panel_TypeDescr As String
    Public TopTrimOption As cSifDataStructure.SIFDataStructure = Nothing
    Private Panel_TopTrim_Option As Boolean
    Public TopTrimON_Counter As Integer
    Public TopTrimOptions As String
    Public TopTrimOptiondescriptions As String
    Public TopTrim_Gtable_Counter As Integer
    Public TopTrimON_Level() As Integer
    '
    Public sifData As cSifDataStructure.SIFDataStructure = Nothing

    Public Enum DoorHandles
        Ball = 1
        Lever_Deadbolt = 2
        Lever_NoLock = 3
        None = 9
    End Enum
    Public Property TopTrimOptionComplete() As Boolean
        Get
            Return Panel_TopTrim_Option
        End Get
        Set(ByVal vNewValue As Boolean)
            Panel_TopTrim_Option = vNewValue
        End Set
    End Property
    Public ReadOnly Property typeName() As String
        Get
            Return strPanelTypeName
        End Get

    End Property
    Public Property TypeDescription() As String
        Get
            Return Panel_TypeDescr
        End Get
        Set(ByVal vNewValue As String)
            Panel_TypeDescr = vNewValue
        End Set
    End Property


    Public Enum PanelHeights
        PH_0 = 0
        PH_4 = 12
        PH_6 = 18
        PH_15 = 45
        PH_18 = 54
        PH_30 = 90
        PH_26 = 78
        PH_36 = 96
        PH_42 = 114
        PH_51 = 141
        PH_60 = 168
        PH_66 = 186
        PH_72 = 204
        PH_81 = 231
        PH_96 = 276
    End Enum
    Public Enum PanelTypes
        PT_None = 0

        Power_Panel = 2
        Modular_Power_Panel = 3
        Super_Panel = 4
        Door_Panel = 5

        AddOn = 6
        AddOn_LayIn = 11
        AddOn_PE42 = 19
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
    End Enum
    Public Enum TopTrims
        T = 1
        S = 2
        N = 0
    End Enum

    Public Property TopTrim() As TopTrims
        Get
            Return Top_Trim
        End Get
        Set(ByVal vNewValue As TopTrims)
            Top_Trim = vNewValue
            ' Choosing no trim clears the trim option counter, option data and descriptions, so
            ' they are not exported with a trim that no longer exists. TopTrimOptions,
            ' TopTrim_Gtable_Counter, TopTrimON_Level and TopTrimOptionComplete keep their values.
            If Top_Trim = TopTrims.N Then
                TopTrimON_Counter = 0
                TopTrimOption = Nothing
                TopTrimOptiondescriptions = Nothing
            End If
        End Set
    End Property
    Public Property TopTrimPartnumber() As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(ByVal vNewValue As String)
            Panel_TopTrim_Partnumber = vNewValue
        End Set
    End Property
    Public Property DoorHandle() As DoorHandles
        Get
            DoorHandle = Door_Handle
        End Get
        Set(ByVal vNewValue As DoorHandles)
            Door_Handle = vNewValue
        End Set
    End Property
    Public Property pHeight() As PanelHeights
        Get
            pHeight = Panel_Height
        End Get
        Set(ByVal vNewValue As PanelHeights)
            Panel_Height = vNewValue
        End Set
    End Property
    Public ReadOnly Property pHeightSTR() As String
        Get
            ' The text is worked out from the stored enum through ConvertPanelHeight_PH_STR on
            ' every read, so it always follows pHeight.
            pHeightSTR = ConvertPanelHeight_PH_STR(Panel_Height)
        End Get
        
    End Property
    Public Property pHeightTotal() As PanelHeights
        Get
            pHeightTotal = TotalHeight
        End Get
        Set(ByVal vNewValue As PanelHeights)
            ' Both forms are updated together, so pHeightTotalSTR always matches the last value
            ' set here.
            TotalHeightSTR = ConvertPanelHeight_PH_STR(vNewValue)
            TotalHeight = vNewValue


        End Set
    End Property
    Public Property pHeightTotalSTR() As String
        Get
            pHeightTotalSTR = TotalHeightSTR
        End Get
        Set(ByVal vNewValue As String)
            ' Assignments are thrown away after a warning box. No exception is raised, so a caller
            ' that sets this property sees no change and no error.
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." & vbCr & _
            "Use the 'pHeightTotal' property instead.", MsgBoxStyle.Exclamation, "  Can't Modify Property")
        End Set
    End Property
    Public Property Type() As PanelTypes
        Get
            Type = Panel_Type
        End Get
        Set(ByVal vNewValue As PanelTypes)
            Panel_Type = vNewValue
            ' Setting the type also resets the colour. Power, modular power and the three add-on
            ' types get the default panel colour with code "008", and door panels get the wood
            ' tile colour with "044". PT_None and Super_Panel leave the colour as it was. Set Type
            ' before any custom PanelColor, or the custom colour is overwritten.
            Select Case Panel_Type
                Case PanelTypes.Power_Panel, PanelTypes.Modular_Power_Panel, PanelTypes.AddOn, PanelTypes.AddOn_LayIn, PanelTypes.AddOn_PE42
                    PanelColor = cColor.panelColordefault
                    Panel_ColorACAD = "008"
                Case PanelTypes.Door_Panel
                    PanelColor = cColor.tileColorWood
                    Panel_ColorACAD = "044"
            End Select
        End Set
    End Property
    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)


        ' The base panel takes at most four stack-ons; a fifth call returns without changing
        ' anything.
        If cPanel(0).StackOnCount >= 4 Then Exit Sub
        Dim H As PanelHeights = StackOnHeight
        ' The count is raised before it is used, so it is also the slot to fill. For example, with
        ' two stack-ons the count becomes 3 and cPanel(3) receives the new type, height and part
        ' number.
        cPanel(0).StackOnCount = cPanel(0).StackOnCount + 1
        Dim TS As Integer = cPanel(0).StackOnCount
        cPanel(TS).Type = PanelType
        cPanel(TS).pHeight = H
        ' The part number is looked up from the type and the height's text form, with "XX" as the
        ' third argument.
        cPanel(TS).PartNumber = FindPartNumber_Panel(PanelType, ConvertPanelHeight_PH_STR(H), "XX")
        ' typeChanged is set on every add that gets past the four-panel limit.
        typeChanged = True
    End Sub
    Public Function Find_TotalHeight_StackOns() As PanelHeights
        Dim Total As Short
        ' Adds the text heights of stack-on slots 1 and 2, plus slots 3 and 4 when the base panel
        ' holds them, and maps the sum back to an enum value through ConvertPanelHeight_STR_PH.
        ' Each height's text must parse as a Short, or CShort throws.
        Total = CShort(cPanel(1).pHeightSTR) + CShort(cPanel(2).pHeightSTR)
        If cPanel(0).StackOnCount >= 3 Then Total = Total + CShort(cPanel(3).pHeightSTR)
        If cPanel(0).StackOnCount >= 4 Then Total = Total + CShort(cPanel(4).pHeightSTR)
        Find_TotalHeight_StackOns = ConvertPanelHeight_STR_PH(Total)

    End Function
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim Total As Short
        Dim I As Integer
        ' The loop bound is this instance's own StackOnCount, so call it on cPanel(0) to total all
        ' of its stack-ons. With a count of 0 the loop is skipped and the result is "0".
        For I = 1 To StackOnCount
            Total = Total + CShort(cPanel(I).pHeightSTR)
        Next
        ' Because Option Strict is Off, the Short total converts to its decimal text without an
        ' explicit cast.
        Find_TotalHeight_StackOnsSTR = Total
    End Function

    Public Property Complete() As Boolean
        Get
            Complete = Panel_Complete
        End Get
        Set(ByVal Value As Boolean)
            Panel_Complete = Value
        End Set
    End Property

    Public Property PanelColor() As System.Drawing.Color
        Get
            PanelColor = Panel_Color
        End Get
        Set(ByVal vNewValue As System.Drawing.Color)
            Panel_Color = vNewValue
        End Set
    End Property
    Public Property PanelACADColor() As String
        Get
            PanelACADColor = Panel_ColorACAD
        End Get
        Set(ByVal Value As String)
            Panel_ColorACAD = Value
        End Set
    End Property
    Public Property DoorSwingRight() As Boolean
        Get
            DoorSwingRight = Panel_DoorRightSwing

        End Get
        Set(ByVal Value As Boolean)
            Panel_DoorRightSwing = Value
        End Set
    End Property
    Public Property DoorKnob() As Boolean
        Get
            Return Panel_DoorKnob

        End Get
        Set(ByVal Value As Boolean)
            Panel_DoorKnob = Value
        End Set
    End Property
    ''' <summary>
    ''' Meaningful on the base panel cPanel(0), where it counts stack-ons from 0 to 4.
    ''' </summary>
    Public Property StackOnCount() As Integer
        Get
            StackOnCount = StackCount
        End Get
        Set(ByVal Value As Integer)
            StackCount = Value
        End Set
    End Property
    Public Property StackOnTop() As Integer
        Get
            StackOnTop = StackOn_Top
        End Get
        Set(ByVal Value As Integer)
            StackOn_Top = Value
        End Set
    End Property
    Public Property Index() As Integer
        Get
            Index = Panel_Index
        End Get
        Set(ByVal Value As Integer)
            Panel_Index = Value
        End Set
    End Property

    Public Property PartNumber() As String
        Get
            PartNumber = Panel_PartNumber
        End Get
        Set(ByVal Value As String)
            Panel_PartNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' SLTableCounter only counts visible stack-on panels when it sizes the option arrays.
    ''' </summary>
    Public Property Visible() As Boolean
        Get
            Visible = Panel_Visible
        End Get
        Set(ByVal Value As Boolean)
            Panel_Visible = Value
        End Set
    End Property

End Class
