''' <summary>
''' The functions here read the shared cPanel array, and most of them take the frame style, door
''' settings and KP_30 flag from cPanel(0) whatever panel they describe. Callers must fill
''' cPanel(0), and any index they pass, before calling them. Because this is a Module, its members
''' can be called without qualification throughout the namespace.
''' </summary>
Module mPanelInfo
    Public TotalHeight As cTLEPanel.PanelHeights
    Public TotalHeightSTR As String
    ''' <summary>
    ''' Only P and W get a material suffix. Any other trim value, including an unset one, gets the
    ''' bare "Top Trim" label.
    ''' </summary>
    Public Function ConvertPanelToptrim_Str(ByVal tp As cTLEPanel.PanelTopTrim) As String
        Select Case tp
            Case cTLEPanel.PanelTopTrim.P
                Return "Top Trim - Metal"
            Case cTLEPanel.PanelTopTrim.W
                Return "Top Trim - Wood"
            Case Else
                Return "Top Trim"
        End Select
    End Function
    ''' <summary>
    ''' Any style not listed falls back to "Conventional", the same label as W, so an unknown style
    ''' cannot be told apart from W by its label.
    ''' </summary>
    Public Function ConvertPanelFrameStyle_Str(ByVal panelframe As cTLEPanel.PanelFrameStyles) As String
        Select Case panelframe
            Case cTLEPanel.PanelFrameStyles.W
                Return "Conventional"
            Case cTLEPanel.PanelFrameStyles.U
                Return "Universal"
            Case cTLEPanel.PanelFrameStyles.E
                Return "Elevated"
            Case cTLEPanel.PanelFrameStyles.H
                Return "High-Capacity Elevated"
            Case cTLEPanel.PanelFrameStyles.X
                Return "Floor-Flush"
            Case cTLEPanel.PanelFrameStyles.Y
                Return "High-Capacity Floor-Flush"
            Case Else
                Return "Conventional"
        End Select
    End Function
    ''' <summary>
    ''' Produces the height text that FindPartNumber_Panel puts into part numbers, so single-digit
    ''' heights are zero-padded to two characters. For example, PHA_9 becomes "09", which is the
    ''' form the Symmetric and Non_Symmetric height cases there expect. PH_0 is the one unpadded
    ''' exception ("0"). An unlisted height returns vbNullString.
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cTLEPanel.PanelHeights, ByVal PT As cTLEPanel.PanelTypes) As String

        Select Case PanelHeight

            Case cTLEPanel.PanelHeights.PH_0
                Return ("0")
            Case cTLEPanel.PanelHeights.PHA_6
                Return ("06")
            Case cTLEPanel.PanelHeights.PHA_9
                Return ("09")
            Case cTLEPanel.PanelHeights.PHA_12
                Return ("12")
            Case cTLEPanel.PanelHeights.PHA_21
                Return ("21")

            Case cTLEPanel.PanelHeights.PHA_15
                Return ("15")
            Case cTLEPanel.PanelHeights.PHA_24
                Return ("24")
            Case cTLEPanel.PanelHeights.PHA_30
                Return ("30")
            ' PHA_30 and PH_30 produce the same "30", so the text alone cannot say which one it
            ' came from. ConvertPanelHeight_STR_PH settles this by looking at the panel type.
            Case cTLEPanel.PanelHeights.PH_30
                Return ("30")
            Case cTLEPanel.PanelHeights.PH_36
                Return ("36")
            Case cTLEPanel.PanelHeights.PH_42
                Return ("42")
            Case cTLEPanel.PanelHeights.PH_51
                Return ("51")
            Case cTLEPanel.PanelHeights.PH_57
                Return ("57")
            Case cTLEPanel.PanelHeights.PH_60
                Return ("60")
            Case cTLEPanel.PanelHeights.PH_66
                Return ("66")
            Case cTLEPanel.PanelHeights.PH_72
                Return ("72")
            Case cTLEPanel.PanelHeights.PH_75
                Return ("75")
            Case cTLEPanel.PanelHeights.PH_81
                Return ("81")
            Case cTLEPanel.PanelHeights.PH_90
                Return ("90")
            Case cTLEPanel.PanelHeights.PH_96
                Return ("96")
            Case Else
                Return (vbNullString)
        End Select
    End Function
    ''' <summary>
    ''' Reverse of ConvertPanelHeight_PH_STR. It accepts both "6" and "06", and both "9" and "09",
    ''' so padded and unpadded input give the same height. The match is exact, so surrounding spaces
    ''' stop a value from matching.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String, Optional ByVal I As Integer = 0) As cTLEPanel.PanelHeights
        Select Case PanelHeight
            Case "0"
                Return cTLEPanel.PanelHeights.PH_0
            Case "6", "06"
                Return cTLEPanel.PanelHeights.PHA_6
            Case "9", "09"
                Return cTLEPanel.PanelHeights.PHA_9
            Case "15"
                Return cTLEPanel.PanelHeights.PHA_15
            Case "12"
                Return cTLEPanel.PanelHeights.PHA_12
            Case "21"
                Return cTLEPanel.PanelHeights.PHA_21
            Case "24"
                Return cTLEPanel.PanelHeights.PHA_24
            Case "30"
                If (cPanel(I).Type = cTLEPanel.PanelTypes.Non_Symmetric Or cPanel(I).Type = cTLEPanel.PanelTypes.Symmetric) Then
                    Return cTLEPanel.PanelHeights.PHA_30
                Else
                    Return cTLEPanel.PanelHeights.PH_30
                End If
            Case "36"
                Return cTLEPanel.PanelHeights.PH_36
            Case "42"
                Return cTLEPanel.PanelHeights.PH_42
            Case "51"
                Return cTLEPanel.PanelHeights.PH_51
            Case "57"
                Return cTLEPanel.PanelHeights.PH_57
            Case "60"
                Return cTLEPanel.PanelHeights.PH_60
            Case "66"
                Return cTLEPanel.PanelHeights.PH_66
            Case "72"
                Return cTLEPanel.PanelHeights.PH_72
            Case "75"
                Return cTLEPanel.PanelHeights.PH_75
            Case "81"
                Return cTLEPanel.PanelHeights.PH_81
            Case "90"
                Return cTLEPanel.PanelHeights.PH_90
            Case "96"
                Return cTLEPanel.PanelHeights.PH_96
        End Select

    End Function
    ''' <summary>
    ''' Takes the enum's integer value, not text. A value outside the PanelTypes members shows a
    ''' modal message box, which blocks the UI thread until dismissed, and then returns PT_None. A
    ''' defined value is cast directly.
    ''' </summary>
    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cTLEPanel.PanelTypes

        If System.Enum.IsDefined(GetType(cTLEPanel.PanelTypes), PanelType) = False Then
            MsgBox(PanelType & " is not defined.")
            Return cTLEPanel.PanelTypes.PT_None
        Else
            Return CType(PanelType, cTLEPanel.PanelTypes)
        End If
    End Function
    ''' <summary>
    ''' The TheFrameType parameter holds a panel type. The frame-style prefix always comes from
    ''' cPanel(0). Standard, Segmented and Semi_Segmented append to that prefix. Symmetric,
    ''' Non_Symmetric and Door replace it with "=", so those tooltips never name the frame style.
    ''' For example, style E, Standard, "36", "48" gives: Elevated Panel - Standard, 36"h x 48"w.
    ''' </summary>
    Public Function PanelDescriptionToolTip(ByVal TheFrameType As cTLEPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim strDescription As String = ""
        Dim HXW As String

        ' The doubled quote emits a single inch mark after each number.
        HXW = TheHeight & """h x " & TheWidth & """w"

        Select Case cPanel(0).panelFrameStyle
            Case cTLEPanel.PanelFrameStyles.E
                strDescription = "Elevated Panel - "
            Case cTLEPanel.PanelFrameStyles.H
                strDescription = "High Capacity Panel - "
            Case cTLEPanel.PanelFrameStyles.U
                strDescription = "Universal Panel - "
            Case cTLEPanel.PanelFrameStyles.W
                strDescription = "Convertioanl Panel - "
            Case cTLEPanel.PanelFrameStyles.X
                strDescription = "Floor Flush Panel - "
            Case cTLEPanel.PanelFrameStyles.Y
                strDescription = "Hight Capacity Floor Flush Panel - "
        End Select

        Select Case TheFrameType
            Case cTLEPanel.PanelTypes.Standard
                strDescription &= "Standard, " & HXW
            Case cTLEPanel.PanelTypes.Segmented
                strDescription &= "Segmented, " & HXW
            Case cTLEPanel.PanelTypes.Semi_Segmented
                strDescription &= "Semi-Segmented, " & HXW
            Case cTLEPanel.PanelTypes.Symmetric
                strDescription = "Symmetric Panel Add-On, " & HXW
            Case cTLEPanel.PanelTypes.Non_Symmetric
                strDescription = "Panel Add-On, " & HXW
            ' A door tooltip only gets its size when DoorHandle matches one of the three listed
            ' handles. Otherwise the text stops at "Door Panel, ".
            Case cTLEPanel.PanelTypes.Door
                strDescription = "Door Panel, "
                Select Case cPanel(0).DoorHandle
                    Case cTLEPanel.DoorHandles.None
                        strDescription &= "No Handle, " & HXW
                    Case cTLEPanel.DoorHandles.Lever_Deadbolt
                        strDescription &= "Lever Handle with Lock, " & HXW
                    Case cTLEPanel.DoorHandles.Lever_NoLock
                        strDescription &= "Lever Handle no Lock, " & HXW
                End Select
        End Select
        Return strDescription
    End Function
    ''' <summary>
    ''' Wood trim adds a D to the prefix. With w = "48", W gives "KTRD48" and P gives "KTR48". Any
    ''' other trim returns the literal text "None", not an empty string.
    ''' </summary>
    Public Function FindPartNumber_TopTrim(ByVal tr As cTLEPanel.PanelTopTrim, ByVal w As String) As String
        Select Case tr
            Case cTLEPanel.PanelTopTrim.W
                Return "KTRD" & w
            Case cTLEPanel.PanelTopTrim.P
                Return "KTR" & w
            Case Else
                Return "None"
        End Select
    End Function
    ''' <summary>
    ''' Builds the ordering number from a prefix, codes and the height and width text, in that
    ''' order. The frame-style letter is the enum member name, via ToString, of cPanel(0)'s style.
    ''' For example, style U, Standard, height "36", width "48" gives "KPUT3648".
    ''' </summary>
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cTLEPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Select Case TheFrameType
            Case cTLEPanel.PanelTypes.Standard
                Return "KP" & cPanel(0).panelFrameStyle.ToString & "T" & TheHeight & TheWidth
            Case cTLEPanel.PanelTypes.Segmented
                Return "KP" & cPanel(0).panelFrameStyle.ToString & "C" & TheHeight & TheWidth
            Case cTLEPanel.PanelTypes.SegmentedRail
                Return "KP" & cPanel(0).panelFrameStyle.ToString & "L" & TheHeight & TheWidth
            Case cTLEPanel.PanelTypes.Semi_Segmented
                Return "KP" & cPanel(0).panelFrameStyle.ToString & "S" & TheHeight & TheWidth
            Case cTLEPanel.PanelTypes.Symmetric
                ' Heights 12 and 21 take the B variant of the prefix. Heights must be in the
                ' two-digit form, so "9" rather than "09" matches nothing here and falls through
                ' to the empty result.
                Select Case TheHeight
                    Case "12", "21"
                        Return "KPOBW" & TheHeight & TheWidth
                    Case "15", "30", "24", "09"
                        Return "KPOW" & TheHeight & TheWidth
                End Select
            Case cTLEPanel.PanelTypes.Non_Symmetric
                Select Case TheHeight
                    Case "12", "21"
                        Return "KPOBF" & TheHeight & TheWidth
                    Case "15", "30", "24", "09"
                        Return "KPOF" & TheHeight & TheWidth
                End Select
            Case cTLEPanel.PanelTypes.Door
                ' The handle is written as its numeric enum value through CInt, and the number
                ' ends with R or L from cPanel(0)'s swing direction.
                If cPanel(0).DoorSwingRight Then
                    Return "KPND" & CInt(cPanel(0).DoorHandle) & TheHeight & TheWidth & "R"
                Else
                    Return "KPND" & CInt(cPanel(0).DoorHandle) & TheHeight & TheWidth & "L"
                End If
        End Select
        ' Reached by panel types with no case and by Symmetric or Non_Symmetric heights outside
        ' the listed values. Callers get an empty string rather than an error.
        Return ""
    End Function

    ''' <summary>
    ''' UCase makes the word match case-insensitive. "1" and "0" are accepted as numeric aliases.
    ''' Anything else, including an empty string, maps to Panel2sides rather than failing.
    ''' </summary>
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As TLEPAD.PanelLocations
        Select Case UCase(PanelLocation)
            Case "INSIDE", "1"
                Return TLEPAD.PanelLocations.PanelInside
            Case "OUTSIDE", "0"
                Return TLEPAD.PanelLocations.PanelOutside
            Case Else
                Return TLEPAD.PanelLocations.Panel2sides
        End Select
    End Function
    ''' <summary>
    ''' Returns the line code for the panel at index. The type comes from cPanel(index), but the
    ''' frame style is always read from cPanel(0). Each of the four framed types has one code per
    ''' frame style; for example, Segmented with style X gives "70". A style outside the six listed
    ''' falls through to the empty result.
    ''' </summary>
    Public Function LN_Value_TFR(ByVal index As Integer) As String
        If cPanel(index).Type = cTLEPanel.PanelTypes.Standard Then
            Select Case cPanel(0).panelFrameStyle
                Case cTLEPanel.PanelFrameStyles.W
                    Return "17"
                Case cTLEPanel.PanelFrameStyles.U
                    Return "2"
                Case cTLEPanel.PanelFrameStyles.E
                    Return "16"
                Case cTLEPanel.PanelFrameStyles.H
                    Return "10"
                Case cTLEPanel.PanelFrameStyles.X
                    Return "21"
                Case cTLEPanel.PanelFrameStyles.Y
                    Return "22"
            End Select
        ElseIf cPanel(index).Type = cTLEPanel.PanelTypes.Segmented Then
            Select Case cPanel(0).panelFrameStyle
                Case cTLEPanel.PanelFrameStyles.W
                    Return "12"
                Case cTLEPanel.PanelFrameStyles.U
                    Return "9"
                Case cTLEPanel.PanelFrameStyles.E
                    Return "8"
                Case cTLEPanel.PanelFrameStyles.H
                    Return "11"
                Case cTLEPanel.PanelFrameStyles.X
                    Return "70"
                Case cTLEPanel.PanelFrameStyles.Y
                    Return "72"
            End Select
        ElseIf cPanel(index).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
            Select Case cPanel(0).panelFrameStyle
                Case cTLEPanel.PanelFrameStyles.W
                    Return "18"
                Case cTLEPanel.PanelFrameStyles.U
                    Return "3"
                Case cTLEPanel.PanelFrameStyles.E
                    Return "7"
                Case cTLEPanel.PanelFrameStyles.H
                    Return "5"
                Case cTLEPanel.PanelFrameStyles.X
                    Return "71"
                Case cTLEPanel.PanelFrameStyles.Y
                    Return "73"
            End Select
        ElseIf cPanel(index).Type = cTLEPanel.PanelTypes.SegmentedRail Then
            Select Case cPanel(0).panelFrameStyle
                Case cTLEPanel.PanelFrameStyles.W
                    Return "83"
                Case cTLEPanel.PanelFrameStyles.U
                    Return "82"
                Case cTLEPanel.PanelFrameStyles.E
                    Return "80"
                Case cTLEPanel.PanelFrameStyles.H
                    Return "81"
                Case cTLEPanel.PanelFrameStyles.X
                    Return "84"
                Case cTLEPanel.PanelFrameStyles.Y
                    Return "85"
            End Select
        ElseIf cPanel(index).Type = cTLEPanel.PanelTypes.Symmetric Then
            ' Symmetric and Non_Symmetric codes do not depend on frame style. Only cPanel(0)'s
            ' KP_30 flag chooses between two codes for each type.
            If cPanel(0).KP_30 Then
                Return "87"
            Else
                Return "19"
            End If
        ElseIf cPanel(index).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
            If cPanel(0).KP_30 Then
                Return "86"
            Else

                Return "4"
            End If
        End If
        ' Returned for panel types with no branch, such as Door, and for unmatched frame styles.
        Return ""
    End Function
End Module
