Imports System.ComponentModel
Imports System.Reflection
#Region "Enums"

#End Region

#Region "Structures"

#End Region

#Region "Variable Declaration"

#End Region


#Region "Subs"
#End Region

#Region "Functions"
#End Region

''' <summary>
''' Shared lookup and formatting helpers for panels. Several of them read the door settings of
''' cPanel(0) instead of taking them as arguments, and FindPartNumber_TopTrim also writes
''' strPanelToptrimDesc.
''' </summary>
Friend Module mPanelInfo
#Region "VARIABLES TO BE DECLARED"

    Public TotalHeight As cTOSPanel.PanelHeights
    Public TotalHeightSTR As String

#End Region
#Region "ENUMS"

#End Region

#Region "SUBROUTINES"

#End Region

#Region "FUNCTIONS"

    'Conversion Of Panel Height from Panel Height Type to String type
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cTOSPanel.PanelHeights) As String

        ' Maps each height member to its inch text; the order of the cases carries no meaning. A
        ' value with no Case here leaves the Select, and the function returns Nothing.
        Select Case PanelHeight
            Case cTOSPanel.PanelHeights.PH_0 : Return "0"
            Case cTOSPanel.PanelHeights.PH_4 : Return "4"
            Case cTOSPanel.PanelHeights.PH_6 : Return "6"
            Case cTOSPanel.PanelHeights.PH_15 : Return "15"
            Case cTOSPanel.PanelHeights.PH_18 : Return "18"
            Case cTOSPanel.PanelHeights.PH_30 : Return "30"
            Case cTOSPanel.PanelHeights.PH_26 : Return "26"
            Case cTOSPanel.PanelHeights.PH_36 : Return "36"
            Case cTOSPanel.PanelHeights.PH_42 : Return "42"
            Case cTOSPanel.PanelHeights.PH_51 : Return "51"
            Case cTOSPanel.PanelHeights.PH_60 : Return "60"
            Case cTOSPanel.PanelHeights.PH_66 : Return "66"
            Case cTOSPanel.PanelHeights.PH_72 : Return "72"
            Case cTOSPanel.PanelHeights.PH_81 : Return "81"
            Case cTOSPanel.PanelHeights.PH_96 : Return "96"
        End Select

    End Function

    ''' <summary>
    ''' Reverses ConvertPanelHeight_PH_STR. Only the exact strings listed match, so "06" or " 6"
    ''' fall through and the function returns the enum's zero value.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cTOSPanel.PanelHeights
        Select Case PanelHeight
            Case "0" : Return cTOSPanel.PanelHeights.PH_0
            Case "4" : Return cTOSPanel.PanelHeights.PH_4
            Case "6" : Return cTOSPanel.PanelHeights.PH_6
            Case "15" : Return cTOSPanel.PanelHeights.PH_15
            Case "18" : Return cTOSPanel.PanelHeights.PH_18
            Case "30" : Return cTOSPanel.PanelHeights.PH_30
            Case "26" : Return cTOSPanel.PanelHeights.PH_26
            Case "36" : Return cTOSPanel.PanelHeights.PH_36
            Case "42" : Return cTOSPanel.PanelHeights.PH_42
            Case "51" : Return cTOSPanel.PanelHeights.PH_51
            Case "60" : Return cTOSPanel.PanelHeights.PH_60
            Case "66" : Return cTOSPanel.PanelHeights.PH_66
            Case "72" : Return cTOSPanel.PanelHeights.PH_72
            Case "81" : Return cTOSPanel.PanelHeights.PH_81
            Case "96" : Return cTOSPanel.PanelHeights.PH_96
        End Select

    End Function

    'Conversion Of Panel Type from Panel Type  to String type
    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cTOSPanel.PanelTypes
        ' Checks the raw integer against the declared PanelTypes members. An undefined number
        ' shows a message box and yields PT_None; otherwise the same number is returned as a
        ' PanelTypes value.
        If System.Enum.IsDefined(GetType(cTOSPanel.PanelTypes), PanelType) = False Then
            MsgBox(PanelType & " is not defined.")
            Return cTOSPanel.PanelTypes.PT_None
        Else
            Return PanelType
        End If
    End Function

    'Find Panel Partnumber based on Type, height and Width
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cTOSPanel.PanelTypes,
         ByVal TheHeight As String, ByVal TheWidth As String) As String

        ' Pads a one-character height to two, so every part number carries a two-digit height.
        ' Super_Panel with "6" and "24" gives "PX0624", while "30" stays "PX3024". Width is used
        ' as passed.
        If TheHeight.Length = 1 Then
            TheHeight = "0" & TheHeight
        End If
        ' Super_Panel and AddOn both produce the "PX" prefix. Any type without a Case, such as
        ' PT_None, gives an empty string.
        Select Case TheFrameType
            Case cTOSPanel.PanelTypes.Power_Panel
                Return "PE" & TheHeight & TheWidth
            Case cTOSPanel.PanelTypes.Modular_Power_Panel
                Return "PM" & TheHeight & TheWidth
            Case cTOSPanel.PanelTypes.Super_Panel
                Return "PX" & TheHeight & TheWidth
            Case cTOSPanel.PanelTypes.AddOn
                Return "PX" & TheHeight & TheWidth
            Case cTOSPanel.PanelTypes.AddOn_LayIn
                Return "PXL" & TheHeight & TheWidth
            Case cTOSPanel.PanelTypes.AddOn_PE42
                Return "PXD" & TheHeight & TheWidth
            Case cTOSPanel.PanelTypes.Door_Panel
                ' Door parts take the handle and swing of cPanel(0), not of the panel the height
                ' and width came from, and end with R or L. For example, a right swing with height
                ' "84" and width "36" gives "PD", then the handle, then "8436R".
                If cPanel(0).DoorSwingRight = True Then
                    Return "PD" & cPanel(0).DoorHandle & TheHeight & TheWidth & "R"
                Else
                    Return "PD" & cPanel(0).DoorHandle & TheHeight & TheWidth & "L"
                End If
            Case Else
                Return ""
        End Select

    End Function

    'Find Top Trim Option Tool Tip
    Public Function TopTrimOptionToolTip(ByVal Tr As cTOSPanel.TopTrims, ByVal w As String) As String

        ' Only S and T have tooltip text, and any other trim value yields an empty string. For S
        ' and width "48" the text is "Straight Top Trim, Square, 48w".
        If Tr = cTOSPanel.TopTrims.S Then
            Return "Straight Top Trim, Square, " & w & "w"
        ElseIf Tr = cTOSPanel.TopTrims.T Then
            Return "Straight Top Trim, " & w & "w"
        End If
        Return ""

    End Function

    'Find Panel Description based on Type, height and Width
    Public Function PanelDescriptionToolTip(ByVal TheFrameType As cTOSPanel.PanelTypes,
            ByVal TheHeight As String, ByVal TheWidth As String) As String
        ' Builds the size text with inch marks, so height "30" and width "24" give 30"h x 24"w.
        Dim ht As String = TheHeight & """h x "
        ht = ht & TheWidth & """w"

        Select Case TheFrameType
            Case cTOSPanel.PanelTypes.Power_Panel
                Return "Power Panel Frame, " & ht
            Case cTOSPanel.PanelTypes.Modular_Power_Panel
                Return "Modular Power Panel Frame, " & ht
            Case cTOSPanel.PanelTypes.Super_Panel
                Return "Super Panel Frame, " & ht
            Case cTOSPanel.PanelTypes.AddOn
                Return "Add-On Module Frame, " & ht
            Case cTOSPanel.PanelTypes.AddOn_LayIn
                Return "Add-On Module - Lay-In, " & ht
            Case cTOSPanel.PanelTypes.AddOn_PE42
                Return "Add-On Module Frame - PE42, " & ht
            Case cTOSPanel.PanelTypes.Door_Panel
                Dim dt As String
                dt = "Door Panel, " & ht
                ' The handle wording comes from cPanel(0) and is appended after the size with a
                ' leading space. A handle value not listed adds nothing.
                If cPanel(0).DoorHandle = (cTOSPanel.DoorHandles.Ball) Then
                    dt = dt & " Ball Handle with Lock"
                ElseIf cPanel(0).DoorHandle = (cTOSPanel.DoorHandles.Lever_Deadbolt) Then
                    dt = dt & " Lever Handle with Deadbolt"
                ElseIf cPanel(0).DoorHandle = (cTOSPanel.DoorHandles.Lever_NoLock) Then
                    dt = dt & " Lever Handle ( no Lock )"
                ElseIf cPanel(0).DoorHandle = (cTOSPanel.DoorHandles.None) Then
                    dt = dt & " No Handle"
                End If

                Return dt
            Case Else
                Return ""
        End Select

    End Function

    'Find Top Trim Part Number based on Type and Width
    Public Function FindPartNumber_TopTrim(ByVal tr As cTOSPanel.TopTrims, ByVal w As String) As String
        ' Besides returning the part number, each branch sets strPanelToptrimDesc, so a caller
        ' that reads that description must call this first for the same trim. T with width "36"
        ' returns "TR36", and any value other than S or T returns the literal "None".
        If tr = cTOSPanel.TopTrims.S Then
            strPanelToptrimDesc = "Square Top Trim"
            Return "TRS" & w
        ElseIf tr = cTOSPanel.TopTrims.T Then
            strPanelToptrimDesc = "Standard Top Trim"
            Return "TR" & w
        Else
            strPanelToptrimDesc = "No Top Trim"
            Return "None"
        End If

    End Function

    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As TOSPAD.PanelLocations
        ' The match ignores letter case and also accepts "1" for inside and "0" for outside.
        ' Anything else, including an empty string, becomes Panel2sides.
        Select Case UCase(PanelLocation)
            Case "INSIDE", "1" : Return (TOSPAD.PanelLocations.PanelInside)
            Case "OUTSIDE", "0" : Return (TOSPAD.PanelLocations.PanelOutside)
            Case Else : Return (TOSPAD.PanelLocations.Panel2sides)
        End Select
    End Function
#End Region
End Module
