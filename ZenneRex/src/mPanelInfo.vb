''' <summary>
''' The panel heights in centimetres, as the palette names them, and the frame part numbers. The
''' functions read the shared cPanel array: cPanel(0) gives the frame style and door settings.
''' </summary>
Module mPanelInfo
    Public TotalHeight As cTLE_EuroPanel.PanelHeights
    Public TotalHeightSTR As String

    ''' <summary>
    ''' The height in centimetres as text, e.g. PHA_53 gives "53". PHA_76 and PH_76 both give "76".
    ''' An unlisted height gives vbNullString.
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cTLE_EuroPanel.PanelHeights, ByVal PT As cTLE_EuroPanel.PanelTypes) As String
        If System.Enum.IsDefined(GetType(cTLE_EuroPanel.PanelHeights), PanelHeight) Then
            ' the centimetres are the name's number: PH_106 gives "106"
            Return PanelHeight.ToString.Substring(PanelHeight.ToString.IndexOf("_") + 1)
        End If
        Return vbNullString
    End Function

    ''' <summary>
    ''' Reverse of ConvertPanelHeight_PH_STR. "76" is PHA_76 when cPanel(I) is an add-on type
    ''' (Symmetric or Non_Symmetric), else PH_76. Unlisted text gives PH_0.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String, Optional ByVal I As Integer = 0) As cTLE_EuroPanel.PanelHeights
        If PanelHeight = "76" Then
            If cPanel(I).Type = cTLE_EuroPanel.PanelTypes.Non_Symmetric Or cPanel(I).Type = cTLE_EuroPanel.PanelTypes.Symmetric Then
                Return cTLE_EuroPanel.PanelHeights.PHA_76
            Else
                Return cTLE_EuroPanel.PanelHeights.PH_76
            End If
        End If
        For Each ph As cTLE_EuroPanel.PanelHeights In System.Enum.GetValues(GetType(cTLE_EuroPanel.PanelHeights))
            If ConvertPanelHeight_PH_STR(ph, 0) = PanelHeight Then Return ph
        Next
        Return cTLE_EuroPanel.PanelHeights.PH_0
    End Function

    ''' <summary>
    ''' The frame's part number from its type, height and width text; the frame-style letter is
    ''' cPanel(0)'s. E.g. style W, Standard, "106", "xx" gives "KPWT106xx". Add-on heights 30 and 53
    ''' take the B variant; an add-on height without a part gives "".
    ''' </summary>
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cTLE_EuroPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Select Case TheFrameType
            Case cTLE_EuroPanel.PanelTypes.Standard
                Return "KP" & cPanel(0).panelFrameStyle.ToString & "T" & TheHeight & TheWidth
            Case cTLE_EuroPanel.PanelTypes.Segmented
                Return "KP" & cPanel(0).panelFrameStyle.ToString & "C" & TheHeight & TheWidth
            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                Return "KP" & cPanel(0).panelFrameStyle.ToString & "S" & TheHeight & TheWidth
            Case cTLE_EuroPanel.PanelTypes.Symmetric, cTLE_EuroPanel.PanelTypes.Non_Symmetric
                Dim kind As String = If(TheFrameType = cTLE_EuroPanel.PanelTypes.Symmetric, "W", "F")
                Select Case TheHeight
                    Case "30", "53"
                        Return "KPOB" & kind & TheHeight & TheWidth
                    Case "38", "61", "76"
                        Return "KPO" & kind & TheHeight & TheWidth
                End Select
            Case cTLE_EuroPanel.PanelTypes.Door
                Return "KPND" & CInt(cPanel(0).DoorHandle) & TheHeight & TheWidth & If(cPanel(0).DoorSwingRight, "R", "L")
        End Select
        Return ""
    End Function

End Module
