#Region " Option Statements "
Option Explicit On
Option Strict On
#End Region

''' <summary>
''' A wall panel or stack-on frame, with its height, type, colours, trim, door settings and option
''' counts. cPanel(0) holds the StackOn count, and cPanel(1) and cPanel(2) hold the stacked frames.
''' </summary>
Public Class cTLE_EuroPanel

#Region " Variables "
    ''' <summary>
    ''' cTypeStructure reads FrameON_Counter, GTable_Counter, FrameON_Level and sifData to build
    ''' option rows. FrameON_Level(j) is the row count of table j, counted from 1, and the sum over
    ''' j should equal FrameON_Counter.
    ''' </summary>
    Public FrameON_Counter As Integer
    Public FrameOptions As String
    Public FrameOptionDescriptions As String
    Public GTable_Counter As Integer
    Public FrameON_Level() As Integer

    ''' <summary>
    ''' A parallel set of counters and data for the top-trim options.
    ''' </summary>
    Public TopTrimOption As New cSifDataStructure.SIFDataStructure
    Public TopTrimON_Counter As Integer
    Public TopTrimOptions As String
    Public TopTrimOptiondescriptions As String
    Public TopTrim_Gtable_Counter As Integer
    Public TopTrimON_Level() As Integer

	Public sifData As New cSifDataStructure.SIFDataStructure

	''' <summary>
	''' These defaults match what the Type setter assigns to non-door panel types.
	''' </summary>
	Private Panel_Color As System.Drawing.Color = cColor.panelColordefault
	Private Panel_ColorACAD As String = "008"

	'Frame Enums
	Private Panel_Height As PanelHeights
	Private Panel_PartNumber As String
	Private Panel_Type As PanelTypes

	'Counter
	Private Panel_Index As Integer
    'Flags
    Private Door_Handle As DoorHandles = DoorHandles.Lever_NoLock
	Private Panel_FrameStyle As PanelFrameStyles = PanelFrameStyles.W
	Private Panel_TopTrim As PanelTopTrim = PanelTopTrim.P
	Private Panel_TopTrim_Partnumber As String
	Private Panel_TFR As String
	Private Panel_TopTrim_Option As Boolean
	Private Panel_Visible As Boolean
	Private Panel_DoorRightSwing As Boolean
	Private Panel_DoorKnob As Boolean
	Private Panel_TopCap As String

	Private StackCount As Integer
	Private StackOn_Top As Integer
	Private Panel_Complete As Boolean

	Private Panel_TypeDescr As String
#End Region

#Region " Enumerations "

	Public Structure SelriliaSpecials
		Dim MakeSpecials As Boolean
		Dim sWidth As String
		Dim sCustomerRequest As String
		Dim sListPrice As String
		Dim sPartDescription As String
		Dim sSIFNote As String
		Dim sReportNote As String
	End Structure

    ''' <summary>
    ''' Represents the 4 different handle types for door panels a door panel
    ''' </summary>
	Public Enum DoorHandles
        ''' <summary>
        ''' Lever_Deadbolt and Lever_NoLock take the implicit values 2 and 3. None is set apart at
        ''' 9.
        ''' </summary>
        Ball = 1
        Lever_Deadbolt
        Lever_NoLock
        None = 9
	End Enum

    Public Enum PanelFrameStyles
		W = 1
		U = 2
		E = 3
		H = 4
		X = 5
		Y = 6
		''' <summary>
		''' None is 0, but new panels start as W because Panel_FrameStyle is initialised explicitly.
		''' </summary>
		None = 0 'VB6 Value = 9
	End Enum

	''' <summary>
	''' Represents the Top-Trim that is available for the current cLE_EuroTile
	''' </summary>
	''' <remarks></remarks>
	Public Enum PanelTopTrim
		N = 0
		W = 1
		P = 2
	End Enum

	''' <summary>
	''' PT_None (0) is the value of a new panel. SLTableCounter checks cPanel(0) against it to
	''' decide whether slot 0 counts.
	''' </summary>
	Public Enum PanelTypes
        PT_None = 0

        Standard = 2
		Semi_Segmented = 3
		Segmented = 9
		Door = 4
		Non_Symmetric = 5
		Symmetric = 6
	End Enum

    ''' <summary>
    ''' Members are not listed in value order (PHA_53 = 63 comes before PHA_38 = 45), and PH_76 = 73
    ''' is a different value from PHA_76 = 90. Comparisons follow the assigned numbers, and string
    ''' forms come from ConvertPanelHeight_PH_STR.
    ''' </summary>
    Public Enum PanelHeights
        PH_0 = 0

        PHA_15 = 18
        PHA_30 = 36
        PHA_53 = 63
        PHA_38 = 45
        PHA_61 = 72
        PHA_76 = 90
        PH_76 = 73

        PH_91 = 91
        PH_106 = 108
        PH_130 = 135
        PH_167 = 180
        PH_144 = 153
        PH_152 = 162
        PH_182 = 198
        PH_190 = 207
        PH_206 = 225
        PH_228 = 252
        PH_243 = 270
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
#End Region


#Region " Properties "
	''' <summary>
	''' True only for PH_76 (73). PHA_76 (90) returns False.
	''' </summary>
	Public ReadOnly Property KP_30() As Boolean
		Get
			If pHeight = PanelHeights.PH_76 Then Return True Else Return False
		End Get
    End Property

    Public Property TopTrimOptionComplete() As Boolean
        Get
            Return Panel_TopTrim_Option
        End Get
        Set(value As Boolean)
            Panel_TopTrim_Option = value
        End Set
    End Property
    Public Property TFR() As String
        Get
            Return Panel_TFR
        End Get
        Set(value As String)
            Panel_TFR = value
        End Set
    End Property
    Public Property TopTrimPartnumber() As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(value As String)
            Panel_TopTrim_Partnumber = value
        End Set
    End Property
    Public Property TopTrim() As PanelTopTrim
        Get
            Return Panel_TopTrim
        End Get
        Set(value As PanelTopTrim)
            Panel_TopTrim = value
        End Set
    End Property
    Public Property panelFrameStyle() As PanelFrameStyles
        Get
            Return Panel_FrameStyle
        End Get
        Set(value As PanelFrameStyles)
            Panel_FrameStyle = value
        End Set
    End Property
    Public Property DoorHandle() As DoorHandles
        Get
            Return Door_Handle
        End Get
        Set(value As DoorHandles)
            Door_Handle = value
        End Set
    End Property


    Public Property pHeight() As PanelHeights
        Get
            pHeight = Panel_Height
        End Get
        Set(value As PanelHeights)
            Panel_Height = value
        End Set
    End Property
    ''' <summary>
    ''' The string form depends on Type as well as height, so the same height can give different
    ''' strings for different panel types.
    ''' </summary>
    Public ReadOnly Property pHeightSTR() As String
        Get

            pHeightSTR = ConvertPanelHeight_PH_STR(Panel_Height, Type)
        End Get
    End Property

    ''' <summary>
    ''' The setter converts the height to its string form using the current Type. Set Type before
    ''' this property, because a later Type change does not refresh TotalHeightSTR.
    ''' </summary>
    Public Property pHeightTotal() As PanelHeights
        Get
            pHeightTotal = TotalHeight
        End Get
        Set(value As PanelHeights)
            TotalHeightSTR = ConvertPanelHeight_PH_STR(value, Type)
            TotalHeight = value
        End Set
    End Property
    Public Property pHeightTotalSTR() As String
        Get
            pHeightTotalSTR = TotalHeightSTR
        End Get
        Set(value As String)
            ' The setter stores nothing. Assigning a value only shows a message box, and the
            ' previous string is kept.
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." + Chr(13) + "Use the 'pHeightTotalSTR' property instead.", _
                MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "  Can't Modify Property")
        End Set
    End Property

    Public Property Type() As PanelTypes
        Get
            Type = Panel_Type
        End Get
        Set(value As PanelTypes)
            ' Setting Type also resets the colour. Door gets the wood colour and "044", the other
            ' listed types get the default colour and "008", and PT_None leaves the colours
            ' unchanged. Any colour set earlier is overwritten, so set Type before PanelColor or
            ' PanelACADColor.
            Panel_Type = value
            Select Case Panel_Type
                Case PanelTypes.Standard, PanelTypes.Semi_Segmented, PanelTypes.Non_Symmetric, PanelTypes.Symmetric, PanelTypes.Segmented
                    Me.PanelColor = cColor.panelColordefault
                    Panel_ColorACAD = "008"
                Case PanelTypes.Door
                    Me.PanelColor = cColor.tileColorWood
                    Panel_ColorACAD = "044"
            End Select
        End Set
    End Property
    Public ReadOnly Property typeName() As String
        Get
            typeName = strPanelTypeName
        End Get
    End Property
    Public Property TypeDescription() As String
        Get
            TypeDescription = Panel_TypeDescr
        End Get
        Set(value As String)
            Panel_TypeDescr = value
        End Set
    End Property

    Public Property Complete() As Boolean
        Get
            Complete = Panel_Complete
        End Get
        Set(value As Boolean)
            Panel_Complete = value
        End Set
    End Property


    Public Property PanelColor() As System.Drawing.Color
        Get
            PanelColor = Panel_Color
        End Get
        Set(value As System.Drawing.Color)
            Panel_Color = value
        End Set
    End Property
    Public Property PanelACADColor() As String
        Get
            PanelACADColor = Panel_ColorACAD
        End Get
        Set(value As String)
            Panel_ColorACAD = value
        End Set

    End Property


    Public Property DoorSwingRight() As Boolean
        Get
            Return Panel_DoorRightSwing
        End Get
        Set(value As Boolean)
            Panel_DoorRightSwing = value
        End Set
    End Property
    Public Property DoorKnob() As Boolean
        Get
            Return Panel_DoorKnob
        End Get
        Set(value As Boolean)
            Panel_DoorKnob = value
        End Set
    End Property

    ''' <summary>
    ''' Total of StackOn Frames on a StackOn Tile
    ''' </summary>
    ''' <remarks></remarks>
    Public Property StackOnCount() As Integer
        Get
            StackOnCount = StackCount
        End Get
        Set(value As Integer)
            StackCount = value
        End Set
    End Property
    ''' <summary>
    ''' Number of StackOn Tiles directly on top of this tile
    ''' </summary>
    ''' <remarks></remarks>
	Public Property StackOnTop() As Integer
		Get
			Return StackOn_Top
		End Get
		Set(value As Integer)
			StackOn_Top = value
		End Set
	End Property

    Public Property Index() As Integer
        Get
            Index = Panel_Index
        End Get
        Set(value As Integer)
            Panel_Index = value
        End Set
    End Property

    Public Property PartNumber() As String
        Get
            PartNumber = Panel_PartNumber
        End Get
        Set(value As String)
            Panel_PartNumber = value
        End Set

    End Property
    Public Property Visible() As Boolean
        Get
            Visible = Panel_Visible
        End Get
        Set(value As Boolean)
            Panel_Visible = value
        End Set
    End Property

#End Region


#Region " Methods "
    ''' <summary>
    ''' Add a StackOn Panel to a StackOn Tile
    ''' </summary>
    ''' <param name="StackOnHeight">COMBO FROM STACKED PANEL(2)</param>
    ''' <param name="PanelType">ITrackPanelType(2)</param>
    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)
        ' Always works through cPanel(0), whatever instance it is called on. Starting from a count
        ' of 0, the first call fills cPanel(1), the second fills cPanel(2), and a third returns
        ' without any change.
        Dim pNum As Integer 'Panel Number

		'Only allow two StackOn frames to be used on a StackOn Tile
		If cPanel(0).StackOnCount >= 2 Then Exit Sub

		'Load a StackOn Tile and Panel in the next available SLOT
		cPanel(0).StackOnCount += 1

		pNum = cPanel(0).StackOnCount
		' Type is set before the height and part number are read, so both the height conversion
		' and the part-number lookup see the new type and its colour.
		cPanel(pNum).Type = PanelType
        cPanel(pNum).Visible = True
		'Make sure variables are loaded before part number is found outside of this method.
		cPanel(pNum).pHeight = StackOnHeight
		cPanel(pNum).PartNumber = FindPartNumber_Panel(PanelType, ConvertPanelHeight_PH_STR(StackOnHeight, cPanel(pNum).Type), "xx")
		' Raises the shared typeChanged flag after the slot is filled.
		typeChanged = True
	End Sub

    Public Function Find_TotalHeight_StackOns() As PanelHeights
		Dim TotalHeight_StackON As Short

        ' Always adds slots 1 and 2, whatever StackOnCount is. Both pHeightSTR values must convert
        ' to Short, and the sum is converted back to an enum with 0 passed as the type.
        TotalHeight_StackON = CShort(CShort(cPanel(1).pHeightSTR) + CShort(cPanel(2).pHeightSTR))
		Find_TotalHeight_StackOns = ConvertPanelHeight_STR_PH(CStr(TotalHeight_StackON), 0)
	End Function

	''' <summary>
	''' Finds the total Height of the StackOns
	''' </summary>
	''' <returns>a String of the height in inches</returns>
	''' <remarks></remarks>
	Public Function Find_TotalHeight_StackOnsSTR() As String
		Dim StackOnLoop As Integer
		Dim FinalHeight As Short
		' Adds only slots 1 to this instance's StackOnCount, and only cPanel(0) has that count
		' raised by AddOn_Add. Height strings "20" and "25" give "45", and a count of 0 gives "0".
		For StackOnLoop = 1 To StackOnCount
			FinalHeight = CShort(FinalHeight + ConvertStrToShort(cPanel(StackOnLoop).pHeightSTR))
		Next StackOnLoop
		Find_TotalHeight_StackOnsSTR = CStr(FinalHeight)
	End Function


#End Region

End Class
