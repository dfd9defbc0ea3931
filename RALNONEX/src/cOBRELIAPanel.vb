Option Strict On
''' <summary>
''' Holds one panel's height, type, colour, top trim, part number and option data. cPanel(0) also
''' keeps the count of stack-on add-ons, which occupy cPanel(1) onward.
''' </summary>
Public Class cOBRELIAPanel
#Region "Public delerations"
    'Option Data
#Region "Structures and Enumerations"
    Public TopTrimOption As cSifDataStructure.SIFDataStructure
    ''' <summary>
    ''' Option tables in (group, level) form. sifData is what LoadOptionType reads in stacking mode.
    ''' </summary>
    Public sifData As cSifDataStructure.SIFDataStructure
#End Region

    'Options Counter
    Public FrameON_Counter As Integer
    Public FrameOptions As String
    Public FrameOptionDescriptions As String


    ''' <summary>
    ''' GTable_Counter rows of FrameON_Level columns describe the grid in sifData. FrameON_Counter
    ''' is the total option count that SLTableCounter and LoadItemType check for being above 0.
    ''' </summary>
    Public GTable_Counter As Integer
    ''' <summary>
    ''' Column count per group row, read for groups 1 to GTable_Counter.
    ''' </summary>
    Public FrameON_Level() As Integer
    Public TopTrimON_Counter As Integer
    Public TopTrimOptions As String
    Public TopTrimOptiondescriptions As String
    Public TopTrim_Gtable_Counter As Integer
    Public TopTrimON_Level() As Integer

    'Raceway internal name used to load the right raceway family in the assembly files
    Public Raceway As Integer


#End Region 'Public Delerations

#Region "Delerations and initialization"

    ''' <summary>
    ''' Starts at a total height of 23 inches, with the matching string set alongside it. The
    ''' pHeightTotal setter keeps the two in step afterwards.
    ''' </summary>
    Sub New()
        TotalHeight = PanelHeights.PH_23
        TotalHeightSTR = "23"
        Index = 0
    End Sub
#End Region 'Delerations & Initialization

#Region "Structures and Enumerations"
    ''' <summary>
    ''' Heights are in quarter inches; for example, PH_23 = 92 = 23 x 4, and PH_0 = 1 is a quarter
    ''' inch.
    ''' </summary>
    Enum PanelHeights As Integer
        PH_0 = 1        '.25inch
        PH_3 = 12       '3inch
        PH_6 = 24       '6inch
        PH_9 = 36       '9inch
        PH_12 = 48      '12 inch
        PH_14 = 56      '14inch
        PH_20 = 80      '20inch
        PH_23 = 92      '23inch
        PH_28 = 112     '28inch
        PH_43 = 172     '43inch
        PH_51 = 204     '51inch
        PH_63 = 252     '63inch
        PH_83 = 332     '83inch
    End Enum
    Enum Types As Integer
        PT_None = 0
        Screen_Assembly = 1
        ClampOn_Screen = 2
    End Enum
    ''' <summary>
    ''' N, T and P map to 0, 1 and 2, and panels start with T.
    ''' </summary>
    Enum TopTrims As Integer
        N
        T
        P
    End Enum
#End Region

#Region "General PanelInfo"

#Region "Storage Variables"

    Private Panel_Complete As Boolean ' Everything is complete being integrated
    Private Panel_TypeDescr As String 'Type description read from <TD> in toollocallang
    Private Panel_TypeName As String 'Internal name read from TD in toollocalLang file

    Private Panel_TopTrim As TopTrims = TopTrims.T
    Private Panel_Color As System.Drawing.Color = cColor.panelColordefault

    ''' <summary>
    ''' Field initializers run in declaration order, so Panel_Color is already set when this ACAD
    ''' colour string is computed from it.
    ''' </summary>
    Private Panel_ColorACAD As String = cColor.FindACAD_Color(Panel_Color)
    Private Panel_Type As Types = Types.Screen_Assembly
    Private Panel_Height As PanelHeights = PanelHeights.PH_23
    Private Panel_PartNumber As String = ""
#End Region 'End Storage Variables

#Region "Property Procedures"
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
    Public Property TopTrimPartnumber() As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(ByVal value As String)
            Panel_TopTrim_Partnumber = value
        End Set
    End Property
    Private Panel_TopTrim_Partnumber As String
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
    ''' <summary>
    ''' Recomputed from Panel_Height on every read, unlike the total height string, which is cached.
    ''' </summary>
    Public ReadOnly Property pHeightSTR() As String
        Get
            Return ConvertPanelHeight_PH_STR(Panel_Height)
        End Get
    End Property
    ''' <summary>
    ''' Setting this updates TotalHeightSTR first, so both values stay matched.
    ''' </summary>
    Public Property pHeightTotal() As PanelHeights
        Get
            Return TotalHeight
        End Get
        Set(ByVal value As PanelHeights)
            TotalHeightSTR = ConvertPanelHeight_PH_STR(value)
            TotalHeight = value
        End Set
    End Property
    ''' <summary>
    ''' The setter never stores the value and only shows a warning box, so change the total through
    ''' pHeightTotal.
    ''' </summary>
    Public Property pHeightTotalSTR() As String
        Get
            Return TotalHeightSTR
        End Get
        Set(ByVal value As String)
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." & vbCr _
            & "Use the 'pHeightTotalSTR' property instead.", MsgBoxStyle.Exclamation, "  Can't Modify Property")
        End Set
    End Property
    ''' <summary>
    ''' Screen_Assembly resets the colour to the default. Every type change, including the other
    ''' types, recomputes the ACAD colour string from the current PanelColor.
    ''' </summary>
    Public Property Type() As Types
        Get
            Return Panel_Type
        End Get
        Set(ByVal Value As Types)
            Panel_Type = Value
            Select Case Panel_Type
                Case Types.Screen_Assembly
                    PanelColor = cColor.panelColordefault
            End Select 'Panel_Type
            Panel_ColorACAD = cColor.FindACAD_Color(PanelColor)
        End Set
    End Property

    ''' <summary>
    ''' Uses cPanel(0).StackOnCount as the shared add-on count, whatever instance it is called on.
    ''' It stops once the count exceeds 3, so add-ons fill cPanel(1) to cPanel(4), with each new one
    ''' at the index equal to the incremented count.
    ''' </summary>
    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As Types)
        If cPanel(0).StackOnCount > 3 Then
            Exit Sub
        End If
        Dim StackOnHeightSTR As String
        Dim AddOnIndex As Integer

        ' Only 9, 12, 14, 20 and 23 inch add-ons are expected. Any other height only raises a
        ' debug assertion, and the add-on is still added.
        Select Case StackOnHeight
            Case PanelHeights.PH_9
            Case PanelHeights.PH_12
            Case PanelHeights.PH_14
            Case PanelHeights.PH_20
            Case PanelHeights.PH_23
            Case Else
                Debug.Assert(False)
        End Select 'StackOnHeight

        cPanel(0).StackOnCount += 1
        AddOnIndex = cPanel(0).StackOnCount
        cPanel(AddOnIndex).Type = PanelType
        cPanel(AddOnIndex).pHeight = StackOnHeight
        StackOnHeightSTR = ConvertPanelHeight_PH_STR(StackOnHeight)
        ' The part number is looked up from the type, the height string and the fixed text "xx".
        cPanel(AddOnIndex).PartNumber = FindPartNumber_Panel(PanelType, StackOnHeightSTR, "xx")

        typeChanged = True
    End Sub 'cPanel(x).StackOn_Add

    Public Function Find_TotalHeight_StackOns() As PanelHeights
#Disable Warning BC42105 ' Function ' Find_TotalHeight_StackOns' doesn't return a value on all code paths. Are you missing a ' Return ' statement?
#Disable Warning BC42105 ' Function ' Find_TotalHeight_StackOns' doesn't return a value on all code paths. Are you missing a ' Return ' statement?
        Dim A As Short = CShort(cPanel(1).pHeightSTR) + CShort(cPanel(2).pHeightSTR)
        Return CType(CInt(A) * 4, PanelHeights)
    End Function 'cPanel(1).Find_TotalHeight_StackOns
#Enable Warning BC42105 ' Function ' Find_TotalHeight_StackOns' doesn't return a value on all code paths. Are you missing a ' Return ' statement?
#Enable Warning BC42105 ' Function ' Find_TotalHeight_StackOns' doesn't return a value on all code paths. Are you missing a ' Return ' statement?

    ''' <summary>
    ''' Adds the height strings of cPanel(1) to cPanel(StackOnCount) using this instance's count, so
    ''' call it on cPanel(0), where AddOn_Add keeps the count. For example, strings "9" and "14"
    ''' give "23", and a count of 0 gives "0". A non-numeric string makes CShort throw.
    ''' </summary>
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim A As Short
        For I As Integer = 1 To StackOnCount
            A += CShort(cPanel(I).pHeightSTR)
        Next I 'I
        Return CStr(A)
    End Function 'cPanel(1).Find_TotalHeight_StackOnsSTR
    Property Complete() As Boolean
        Get
            Return Panel_Complete
        End Get
        Set(ByVal value As Boolean)
            Panel_Complete = value
        End Set
    End Property
    Property PanelColor() As System.Drawing.Color
        Get
            Return Panel_Color
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Panel_Color = Value
        End Set
    End Property
    Property PanelACADColor() As String
        Get
            Return Panel_ColorACAD
        End Get
        Set(ByVal Value As String)
            Panel_ColorACAD = Value
        End Set
    End Property
    Property StackOnCount() As Integer
        Get
            Return StackCount
        End Get
        Set(ByVal Value As Integer)
            StackCount = Value
        End Set
    End Property
    Property StackOnTop() As Integer
        Get
            Return StackOn_Top
        End Get
        Set(ByVal Value As Integer)
            StackOn_Top = Value
        End Set
    End Property
    Property Index() As Integer
        Get
            Return Panel_Index
        End Get
        Set(ByVal Value As Integer)
            Panel_Index = Value
        End Set
    End Property
    Private Panel_Index As Integer
    Private Panel_IsStackOn As Boolean
    Property PartNumber() As String
        Get
            Return Panel_PartNumber
        End Get
        Set(ByVal Value As String)
            Panel_PartNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' SLTableCounter counts cPanel(1)'s options only while this is True.
    ''' </summary>
    Property Visible() As Boolean
        Get
            Return Panel_Visible
        End Get
        Set(ByVal Value As Boolean)
            Panel_Visible = Value
        End Set
    End Property
    Private Panel_Visible As Boolean
    Private Panel_DoorRightSwing As Boolean
    Private Panel_DoorKnob As Boolean
    Private Panel_TopCap As String
    Private StackCount As Integer
    Private StackOn_Top As Integer
#End Region 'General panel Info
#End Region
End Class 'End class cOBRELIAPanel
