''' <summary>
''' Lookup and formatting helpers for the cTSTPanel frames, modelled on the other parts'
''' mPanelInfo: height and type conversions, part numbers and descriptions of frames and top
''' trims, and the frame code (TFR) of a frame type.
''' </summary>
Module mPanelInfo

    Public TotalHeight As cTSTPanel.PanelHeights
    Public TotalHeightSTR As String

    ''' <summary>
    ''' The inch text of a frame height at its place in the stack (Level 0 the base, whose 6 inch
    ''' raceway is not in its drawing): PH_30 is "36" as a base and "30" as an add-on, and a total
    ''' height kept on the base scale gives its full inches.
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cTSTPanel.PanelHeights, ByVal Level As Integer) As String
        If Level = 0 And PanelHeight > 0 Then Return CStr((PanelHeight + 18) \ 3)
        Return CStr(PanelHeight \ 3)
    End Function

    ''' <summary>
    ''' The height of an inch text: up to 30 an add-on height, above it a base or total height.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cTSTPanel.PanelHeights
        Dim h As Integer = ConvertStrToInt(PanelHeight)
        If h > 30 Then Return h * 3 - 18
        Return h * 3
    End Function

    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cTSTPanel.PanelTypes
        If System.Enum.IsDefined(GetType(cTSTPanel.PanelTypes), PanelType) = False Then
            MsgBox(PanelType & " is not defined.")
            Return cTSTPanel.PanelTypes.PT_None
        Else
            Return PanelType
        End If
    End Function

    ''' <summary>
    ''' The frame code of a frame type, as the catalog import reads it back: 21 modular, 9 modular
    ''' with raceway, 11 super with raceway; other types give their own number.
    ''' </summary>
    Public Function TFR_Value(ByVal PanelType As cTSTPanel.PanelTypes) As String
        Select Case PanelType
            Case cTSTPanel.PanelTypes.Modular_Panel : Return "21"
            Case cTSTPanel.PanelTypes.Modular_Panel_Raceway : Return "9"
            Case cTSTPanel.PanelTypes.Super_Panel_Raceway : Return "11"
            Case Else : Return CStr(CInt(PanelType))
        End Select
    End Function

    ''' <summary>
    ''' The frame part number with the codes the palette shows (TPMN, TPM, TPXN, TPX, TPXL,
    ''' TPXD), a two-digit height, then the width: a modular frame with raceway of "42" and "xx"
    ''' gives "TPM42xx". Door parts take the handle and swing of cPanel(0).
    ''' </summary>
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cTSTPanel.PanelTypes,
         ByVal TheHeight As String, ByVal TheWidth As String) As String
        If TheHeight.Length = 1 Then
            TheHeight = "0" & TheHeight
        End If
        Select Case TheFrameType
            Case cTSTPanel.PanelTypes.Modular_Panel
                Return "TPMN" & TheHeight & TheWidth
            Case cTSTPanel.PanelTypes.Modular_Panel_Raceway
                Return "TPM" & TheHeight & TheWidth
            Case cTSTPanel.PanelTypes.Super_Panel
                Return "TPXN" & TheHeight & TheWidth
            Case cTSTPanel.PanelTypes.Super_Panel_Raceway, cTSTPanel.PanelTypes.AddOn
                Return "TPX" & TheHeight & TheWidth
            Case cTSTPanel.PanelTypes.AddOn_LayIn
                Return "TPXL" & TheHeight & TheWidth
            Case cTSTPanel.PanelTypes.AddOn_TPM42
                Return "TPXD" & TheHeight & TheWidth
            Case cTSTPanel.PanelTypes.Door_Panel
                If cPanel(0).DoorSwingRight = True Then
                    Return "TPD" & cPanel(0).DoorHandle & TheHeight & TheWidth & "R"
                Else
                    Return "TPD" & cPanel(0).DoorHandle & TheHeight & TheWidth & "L"
                End If
            Case Else
                Return ""
        End Select
    End Function

    Public Function PanelDescriptionToolTip(ByVal TheFrameType As cTSTPanel.PanelTypes,
            ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim ht As String = TheHeight & """h x " & TheWidth & """w"
        Select Case TheFrameType
            Case cTSTPanel.PanelTypes.Modular_Panel
                Return "Modular Panel Frame, " & ht
            Case cTSTPanel.PanelTypes.Modular_Panel_Raceway
                Return "Modular Panel Frame with Raceway, " & ht
            Case cTSTPanel.PanelTypes.Super_Panel
                Return "Super Panel Frame, " & ht
            Case cTSTPanel.PanelTypes.Super_Panel_Raceway
                Return "Super Panel Frame with Raceway, " & ht
            Case cTSTPanel.PanelTypes.AddOn
                Return "Add-On Module Frame, " & ht
            Case cTSTPanel.PanelTypes.AddOn_LayIn
                Return "Add-On Module - Lay-In, " & ht
            Case cTSTPanel.PanelTypes.AddOn_TPM42
                Return "Add-On Module Frame - TPM42, " & ht
            Case cTSTPanel.PanelTypes.Door_Panel
                Dim dt As String = "Door Panel, " & ht
                Select Case cPanel(0).DoorHandle
                    Case cTSTPanel.DoorHandles.Ball : dt = dt & " Ball Handle with Lock"
                    Case cTSTPanel.DoorHandles.Lever_Deadbolt : dt = dt & " Lever Handle with Deadbolt"
                    Case cTSTPanel.DoorHandles.Lever_NoLock : dt = dt & " Lever Handle ( no Lock )"
                    Case cTSTPanel.DoorHandles.None : dt = dt & " No Handle"
                End Select
                Return dt
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' The top trim part number ("TTTR" radius, "TTTS" square, the codes the catalog import reads)
    ''' and, in strPanelToptrimDesc, its description.
    ''' </summary>
    Public Function FindPartNumber_TopTrim(ByVal tr As cTSTPanel.TopTrims, ByVal w As String) As String
        If tr = cTSTPanel.TopTrims.R Then
            strPanelToptrimDesc = "Radius Top Trim"
            Return "TTTR" & w
        ElseIf tr = cTSTPanel.TopTrims.S Then
            strPanelToptrimDesc = "Square Top Trim"
            Return "TTTS" & w
        Else
            strPanelToptrimDesc = "No Top Trim"
            Return "None"
        End If
    End Function

End Module
