''' <summary>
''' Converts between the panel height and type enumerations of cBELROLIOPanel and their text or
''' integer forms, and builds part numbers from a panel type, height and width.
''' FindPartNumber_TopTrim also writes a description to strPanelToptrimDesc, so code that reads that
''' description must call it first. LN_Value_TFR chooses its code from the type of the first panel
''' in mDeclare.cPanel.
''' </summary>
Module mPanelInfo

#Region "Load Panel Building Information Functions"


    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cBELROLIOPanel.PanelHeights) As String
        ' A height not listed here leaves the function's return value unset, so the caller gets
        ' Nothing rather than a string.
        Select Case PanelHeight
            Case cBELROLIOPanel.PanelHeights.PH_0
                ConvertPanelHeight_PH_STR = "0"
            Case cBELROLIOPanel.PanelHeights.PH_6
                ConvertPanelHeight_PH_STR = "6"
            Case cBELROLIOPanel.PanelHeights.PH_9
                ConvertPanelHeight_PH_STR = "9"
            Case cBELROLIOPanel.PanelHeights.PH_13
                ConvertPanelHeight_PH_STR = "13"
            Case cBELROLIOPanel.PanelHeights.PH_15
                ConvertPanelHeight_PH_STR = "15"
            Case cBELROLIOPanel.PanelHeights.PH_22
                ConvertPanelHeight_PH_STR = "22"
            Case cBELROLIOPanel.PanelHeights.PH_23
                ConvertPanelHeight_PH_STR = "23"
            Case cBELROLIOPanel.PanelHeights.PH_24
                ConvertPanelHeight_PH_STR = "24"
            Case cBELROLIOPanel.PanelHeights.PH_29
                ConvertPanelHeight_PH_STR = "29"
            Case cBELROLIOPanel.PanelHeights.PH_37
                ConvertPanelHeight_PH_STR = "37"
            Case cBELROLIOPanel.PanelHeights.PH_42
                ConvertPanelHeight_PH_STR = "42"
            Case cBELROLIOPanel.PanelHeights.PH_51
                ConvertPanelHeight_PH_STR = "51"
            Case cBELROLIOPanel.PanelHeights.PH_66
                ConvertPanelHeight_PH_STR = "66"
        End Select

    End Function

    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cBELROLIOPanel.PanelHeights
        ' Only the exact strings below match, including the zero-padded "06" and "09" that part
        ' numbers use; any other text, such as " 6", returns the enum's zero value.
        Select Case PanelHeight
            Case "0"
                Return cBELROLIOPanel.PanelHeights.PH_0
            Case "6", "06"
                Return cBELROLIOPanel.PanelHeights.PH_6
            Case "9", "09"
                Return cBELROLIOPanel.PanelHeights.PH_9
            Case "13"
                Return cBELROLIOPanel.PanelHeights.PH_13
            Case "15"
                Return cBELROLIOPanel.PanelHeights.PH_15
            Case "22"
                Return cBELROLIOPanel.PanelHeights.PH_22
            Case "23"
                Return cBELROLIOPanel.PanelHeights.PH_23
            Case "24"
                Return cBELROLIOPanel.PanelHeights.PH_24
            Case "29"
                Return cBELROLIOPanel.PanelHeights.PH_29
            Case "37"
                Return cBELROLIOPanel.PanelHeights.PH_37
            Case "42"
                Return cBELROLIOPanel.PanelHeights.PH_42
            Case "51"
                Return cBELROLIOPanel.PanelHeights.PH_51
            Case "66"
                Return cBELROLIOPanel.PanelHeights.PH_66
        End Select

    End Function

    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cBELROLIOPanel.PanelTypes
        ' The integer is checked against the enum's defined values, so an undefined number shows a
        ' message box and comes back as PT_None instead of an out-of-range value.
        If Not System.Enum.IsDefined(GetType(cBELROLIOPanel.PanelTypes), PanelType) Then
            MsgBox(CStr(PanelType) & " is not defined.")
            Return cBELROLIOPanel.PanelTypes.PT_None
        Else
            Return CType(PanelType, cBELROLIOPanel.PanelTypes)
        End If
    End Function
#End Region
#Region "New Panel functions - RQ2596"

    Public Function FindPartNumber_Panel(ByVal TheFrameType As cBELROLIOPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String

        ' The height is trimmed and padded to two digits, but the width is used as given;
        ' Flush_Panel_Wall with height "6" and width "36" gives "UNPFR0636".
        TheHeight = Trim(TheHeight)
        If TheHeight.Length = 1 Then TheHeight = "0" & TheHeight
        Dim TempPartNumber As String
        TempPartNumber = TheHeight & TheWidth

        Select Case TheFrameType
            Case cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG
                Return "UNPEWD" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG
                Return "UNPEWS" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
                Return "UNPER" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG
                Return "UNPFWD" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG
                Return "UNPFWS" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.Flush_Panel_Wall
                Return "UNPFR" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.AddOn_Window_DG
                Return "UNPWDN" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.AddOn_Window_SG
                Return "UNPWSN" & TempPartNumber
            Case cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
                Return "UNPC" & TempPartNumber

            ' Panel types with no prefix listed here give an empty string, so callers should check
            ' for "" before using the part number.
            Case Else
                Return ""

        End Select

    End Function

    Public Function FindPartNumber_TopTrim(ByVal tr As cBELROLIOPanel.TopTrims, ByVal w As String) As String

        ' Besides returning the part number, each branch sets strPanelToptrimDesc, so the
        ' description always matches the last trim passed in.
        If tr = cBELROLIOPanel.TopTrims.T Then
            strPanelToptrimDesc = "Top Trim - Standard"
            Return "UNTT" & w
        Else
            strPanelToptrimDesc = "Top Trim"
            ' Without a standard trim the result is the literal "None", not an empty string, and
            ' the width is ignored.
            Return "None"
        End If

    End Function

#End Region
    Public Function LN_Value_TFR() As String

        ' Only the first panel, cPanel(0), decides the code, so cPanel must hold at least one
        ' panel before this is called.
        If mDeclare.cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Then
            Return "66"
        ElseIf mDeclare.cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Then
            Return "67"
        ElseIf mDeclare.cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then
            Return "65"
        Else
            Return ""
        End If
    End Function
    Public TotalHeight As cBELROLIOPanel.PanelHeights
    Public TotalHeightSTR As String
End Module
