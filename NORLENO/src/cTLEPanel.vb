Public Class cTLEPanel
    ''' <summary>
    ''' True only when this panel's own height code equals PH_30. Every other code returns False,
    ''' including the add-on heights.
    ''' </summary>
    Public ReadOnly Property KP_30() As Boolean
        Get
            If pHeight = PanelHeights.PH_30 Then
                Return True
            End If
            Return False
        End Get
    End Property

    ''' <summary>
    ''' None is set apart at 9, away from the real handle codes 1 to 3. Panels start at
    ''' Lever_NoLock.
    ''' </summary>
    Public Enum DoorHandles As Integer
        Ball = 1
        Lever_Deadbolt = 2
        Lever_NoLock = 3

        None = 9
    End Enum

    ''' <summary>
    ''' None is 0, so an enum field that was never assigned reads as None. A new panel, though,
    ''' starts at W.
    ''' </summary>
    Public Enum PanelFrameStyles As Integer
        W = 1
        U = 2
        E = 3
        H = 4
        X = 5
        Y = 6

        None = 0
    End Enum
    ''' <summary>
    ''' Heights are stored as integer codes, not readable sizes, and the codes are not listed in
    ''' value order. Any display text comes from mPanelInfo.ConvertPanelHeight_PH_STR, which takes
    ''' both the code and the panel type.
    ''' </summary>
    Public Enum PanelHeights As Integer
        PH_0 = 0
        PHA_6 = 18
        PHA_9 = 28
        PHA_12 = 36
        PHA_21 = 63
        PHA_15 = 45
        PHA_24 = 72
        PHA_30 = 90

        '*** Panel Original (Non-Addon) Heights, from ANCII code
        PH_30 = 73
        PH_36 = 91
        PH_42 = 108
        PH_51 = 135
        PH_57 = 153
        PH_60 = 162
        PH_66 = 180
        PH_72 = 198
        PH_75 = 207
        PH_81 = 225
        PH_90 = 252
        PH_96 = 270
    End Enum

    Public Enum PanelTopTrim As Integer
        N = 0
        W = 1
        P = 2
    End Enum
    ''' <summary>
    ''' Type codes are not contiguous. The Type setter only recolours Door and the five panel kinds,
    ''' so PT_None and SegmentedRail keep whatever colour was already set.
    ''' </summary>
    Public Enum PanelTypes As Integer
        PT_None = 0

        Standard = 2
        Semi_Segmented = 3
        Segmented = 9
        Door = 4

        Non_Symmetric = 5
        Symmetric = 6

        SegmentedRail = 30
    End Enum
    Public Enum PanelWidths As Integer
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

    ''' <summary>
    ''' FrameON_Counter is the number of option values on this panel. SLTableCounter takes the
    ''' largest value across visible panels, and LoadItemType only builds option rows when it is
    ''' above zero.
    ''' </summary>
    Public FrameON_Counter As Integer
    Public FrameOptions As String
    Public FrameOptionDescriptions As String
    ''' <summary>
    ''' GTable_Counter is the number of option groups that LoadOptionType walks. For each group Gx
    ''' from 1, FrameON_Level(Gx) gives how many levels that group has.
    ''' </summary>
    Public GTable_Counter As Integer
    Public FrameON_Level() As Integer
    Public TopTrimOption As cSifDataStructure.SIFDataStructure
    Public TopTrimON_Counter As Integer
    Public TopTrimOptions As String
    Public TopTrimOptiondescriptions As String
    Public TopTrim_Gtable_Counter As Integer
    Public TopTrimON_Level() As Integer
    ''' <summary>
    ''' LoadOptionType reads the tables OGs, ONs, ODs and OLs from here, indexed as (group, level)
    ''' and both counting from 1.
    ''' </summary>
    Public sifData As cSifDataStructure.SIFDataStructure

    ''' <summary>
    ''' For add-on rows, cTypeStructure.LoadSpecialType copies sPartnumber, sSIFNote and sReportNote
    ''' from this field.
    ''' </summary>
    Public Special As cSelriliaSpecials.OblaNia
    Public SpecialTopTrim As cSelriliaSpecials.OblaNia

    ''' <summary>
    ''' This default matches the colour the Type setter gives non-door panels. It is kept paired
    ''' with Panel_ColorACAD.
    ''' </summary>
    Dim Panel_Color As System.Drawing.Color = cColor.panelColordefault

    ''' <summary>
    ''' The Type setter writes "044" for doors and "008" for the panel kinds. If the colour is set
    ''' by hand, PanelACADColor must be changed with it to stay consistent.
    ''' </summary>
    Dim Panel_ColorACAD As String = "008"
    Dim Panel_Height As PanelHeights
    Dim Panel_PartNumber As String

    Dim Panel_Type As PanelTypes
    Dim Door_Handle As DoorHandles = cTLEPanel.DoorHandles.Lever_NoLock
    Dim Panel_FrameStyle As PanelFrameStyles = cTLEPanel.PanelFrameStyles.W
    Dim Panel_TopTrim As PanelTopTrim = cTLEPanel.PanelTopTrim.N
    Dim Panel_TopTrim_Partnumber As String
    Dim Panel_Visible As Boolean
    Dim Panel_DoorRightSwing As Boolean
    Dim Panel_DoorKnob As Boolean
    Dim Panel_Index As Integer
    Dim Panel_TopCap As String

    ''' <summary>
    ''' On cPanel(0) this counts the add-ons. AddOn_Add caps it at 2 and also uses it as the cPanel
    ''' slot of the newest add-on.
    ''' </summary>
    Dim StackCount As Integer
    Dim StackOn_Top As Integer

    Dim Panel_Complete As Boolean
    Dim Panel_TypeDescr As String
    Dim Panel_TFR As String
    Dim Panel_TopTrim_Option As Boolean

    Public Property TopTrimOptionComplete() As Boolean
        Get
            Return Panel_TopTrim_Option
        End Get
        Set(ByVal value As Boolean)
            Panel_TopTrim_Option = value
        End Set
    End Property
    Public Property TFR() As String
        Get
            Return Panel_TFR
        End Get
        Set(ByVal value As String)
            Panel_TFR = value
        End Set
    End Property

    Public Property TopTrimPartnumber() As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(ByVal value As String)
            Panel_TopTrim_Partnumber = value
        End Set
    End Property
    Public Property TopTrim() As PanelTopTrim
        Get
            Return Panel_TopTrim
        End Get
        Set(ByVal value As PanelTopTrim)
            Panel_TopTrim = value
        End Set
    End Property
    Public Property panelFrameStyle() As PanelFrameStyles
        Get
            Return Panel_FrameStyle
        End Get
        Set(ByVal value As PanelFrameStyles)
            Panel_FrameStyle = value
        End Set
    End Property
    Public Property DoorHandle() As DoorHandles
        Get
            Return Door_Handle
        End Get
        Set(ByVal Value As DoorHandles)
            Door_Handle = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the raw height code. pHeightSTR converts it using the current Type, so changing Type
    ''' changes the string without touching the code.
    ''' </summary>
    Public Property pHeight() As PanelHeights
        Get
            pHeight = Panel_Height
        End Get
        Set(ByVal Value As PanelHeights)
            Panel_Height = Value
        End Set
    End Property

    Public ReadOnly Property pHeightSTR() As String
        Get
            pHeightSTR = mPanelInfo.ConvertPanelHeight_PH_STR(Panel_Height, Type)
        End Get
    End Property

    ''' <summary>
    ''' The total is kept in mPanelInfo rather than on this instance, so every cTLEPanel reads and
    ''' writes the same total.
    ''' </summary>
    Public Property pHeightTotal() As PanelHeights
        Get
            pHeightTotal = mPanelInfo.TotalHeight
        End Get
        Set(ByVal Value As PanelHeights)
            ' The string is converted from this panel's Type before the code is stored. The string
            ' and the code stay in step only when they are set through this setter.
            mPanelInfo.TotalHeightSTR = mPanelInfo.ConvertPanelHeight_PH_STR(Value, Type)
            mPanelInfo.TotalHeight = Value
        End Set
    End Property
    Public Property pHeightTotalSTR() As String
        Get
            pHeightTotalSTR = mPanelInfo.TotalHeightSTR
        End Get
        Set(ByVal Value As String)
            ' Nothing is stored here. A modal message box is shown and the total string is left
            ' unchanged.
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." & vbCr & "Use the 'pHeightTotal' property instead.", _
                        MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, _
                         "  Can't Modify Property")

        End Set
    End Property

    Public Property Type() As PanelTypes
        Get
            Type = Panel_Type
        End Get
        Set(ByVal Value As PanelTypes)
            Panel_Type = Value
            ' Setting Type also resets both colours for doors and panel kinds. A colour set before
            ' the type will be overwritten.
            Select Case Panel_Type
                Case PanelTypes.Door
                    PanelColor = cColor.tileColorWood
                    Panel_ColorACAD = "044"

                Case PanelTypes.Segmented, PanelTypes.Semi_Segmented, PanelTypes.Standard, PanelTypes.Non_Symmetric, PanelTypes.Symmetric
                    PanelColor = cColor.panelColordefault
                    Panel_ColorACAD = "008"
            End Select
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
        Set(ByVal value As String)
            Panel_TypeDescr = value
        End Set
    End Property
    Public Property Complete() As Boolean
        Get
            Return Panel_Complete
        End Get
        Set(ByVal value As Boolean)
            Panel_Complete = value
        End Set
    End Property

    Public Property PanelColor() As System.Drawing.Color
        Get
            Return Panel_Color
        End Get
        Set(ByVal value As System.Drawing.Color)
            Panel_Color = value
        End Set
    End Property
    Public Property PanelACADColor() As String
        Get
            Return Panel_ColorACAD
        End Get
        Set(ByVal value As String)
            Panel_ColorACAD = value
        End Set
    End Property

    Public Property DoorSwingRight() As Boolean
        Get
            Return Panel_DoorRightSwing
        End Get
        Set(ByVal value As Boolean)
            Panel_DoorRightSwing = value
        End Set
    End Property
    Public Property DoorKnob() As Boolean
        Get
            Return Panel_DoorKnob
        End Get
        Set(ByVal value As Boolean)
            Panel_DoorKnob = value
        End Set
    End Property
    Public Property StackOnCount() As Integer
        Get
            Return StackCount
        End Get
        Set(ByVal Value As Integer)
            StackCount = Value
        End Set
    End Property
    Public Property StackOnTop() As Integer
        Get
            Return StackOn_Top
        End Get
        Set(ByVal Value As Integer)
            StackOn_Top = Value
        End Set
    End Property

    Public Property Index() As Integer
        Get
            Return Panel_Index
        End Get
        Set(ByVal value As Integer)
            Panel_Index = value
        End Set
    End Property

    Public Property PartNumber() As String
        Get
            Return Panel_PartNumber
        End Get
        Set(ByVal value As String)
            Panel_PartNumber = value
        End Set
    End Property

    Public Property Visible() As Boolean
        Get
            Return Panel_Visible
        End Get
        Set(ByVal value As Boolean)
            Panel_Visible = value
        End Set

    End Property
    ''' <summary>
    ''' This works on the cPanel array, not on Me. Slot 0 is the base and its StackOnCount decides
    ''' the target slot. Example: with a count of 1, the count becomes 2 and cPanel(2) is filled. A
    ''' third call, with the count already at 2, returns without changing anything.
    ''' </summary>
    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)
        Dim tmpHeight As PanelHeights
        If cPanel(0).StackOnCount >= 2 Then Exit Sub
        tmpHeight = StackOnHeight
        cPanel(0).StackOnCount = cPanel(0).StackOnCount + 1
        ' The slot is chosen after the increment, so add-ons fill cPanel(1) first, then cPanel(2).
        With cPanel(cPanel(0).StackOnCount)
            ' Type is assigned before the part-number lookup because the height string passed to
            ' it is converted using .Type.
            .Type = PanelType
            .Visible = True
            .pHeight = tmpHeight
            .PartNumber = mPanelInfo.FindPartNumber_Panel(PanelType, mPanelInfo.ConvertPanelHeight_PH_STR(tmpHeight, .Type), "xx")
        End With
        typeChanged = True
    End Sub

    Public Function Find_TotalHeight_StackOns() As PanelHeights
        ' This adds slots 1 and 2 whatever the stack count is. It parses each height string with
        ' CShort, which throws if a string is not numeric. Example: "12" and "24" give "36", which
        ' is then converted back to a height code as a Panel fraction.
        Return mPanelInfo.ConvertPanelHeight_STR_PH(CStr(CShort(cPanel(1).pHeightSTR) + CShort(cPanel(2).pHeightSTR)), FractionType.Panel)
    End Function
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim strTotalHeight As String
        Dim ShortCount_Tile As Short
        ' The loop uses this instance's StackOnCount, so it gives the stack total only when called
        ' on cPanel(0). With a count of 0 it returns "0". Example: add-on strings "12" and "24"
        ' give "36".
        For i As Integer = 1 To StackOnCount
            ShortCount_Tile += mComm.ConvertStrToShort(cPanel(i).pHeightSTR)
        Next
        strTotalHeight = CStr(ShortCount_Tile)
        Return strTotalHeight
    End Function

End Class
