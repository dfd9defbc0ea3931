Option Strict Off
Option Explicit On
''' <summary>
''' Converts panel heights between the cOBRELIAPanel.PanelHeights enum and their digit strings. It also
''' checks integer panel types against cOBRELIAPanel.Types and builds panel part numbers from type,
''' height and width text.
''' </summary>
Module mPanelInfo
	Public TotalHeight As cOBRELIAPanel.PanelHeights
    Public TotalHeightSTR As String

	
	''' <summary>
	''' Maps each listed height to its digits, so PH_23 gives "23". Any value not listed returns
	''' Nothing.
	''' </summary>
	Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cOBRELIAPanel.PanelHeights) As String
		
		Select Case PanelHeight
			Case cOBRELIAPanel.PanelHeights.PH_0
                Return "0"
            Case cOBRELIAPanel.PanelHeights.PH_3
                Return "3"
            Case cOBRELIAPanel.PanelHeights.PH_6
                Return "6"
            Case cOBRELIAPanel.PanelHeights.PH_9
                Return "9"
            Case cOBRELIAPanel.PanelHeights.PH_14
                Return "14"
            Case cOBRELIAPanel.PanelHeights.PH_12
                Return "12"
            Case cOBRELIAPanel.PanelHeights.PH_20
                Return "20"
            Case cOBRELIAPanel.PanelHeights.PH_23
                Return "23"
            Case cOBRELIAPanel.PanelHeights.PH_28
                Return "28"
            Case cOBRELIAPanel.PanelHeights.PH_43
                Return "43"
            Case cOBRELIAPanel.PanelHeights.PH_51
                Return "51"
            Case cOBRELIAPanel.PanelHeights.PH_63
                Return "63"
            Case cOBRELIAPanel.PanelHeights.PH_83
                Return "83"
            Case Else
                Return Nothing
        End Select
    End Function
	
	''' <summary>
	''' Reverses ConvertPanelHeight_PH_STR and also accepts the zero-padded forms "03", "06" and
	''' "09", but not "00". A string that matches no case leaves the function without a return,
	''' which yields the enum's zero value.
	''' </summary>
	Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cOBRELIAPanel.PanelHeights
		
        Select Case PanelHeight
            Case "0"
                Return cOBRELIAPanel.PanelHeights.PH_0
            Case "3", "03"
                Return cOBRELIAPanel.PanelHeights.PH_3
            Case "6", "06"
                Return cOBRELIAPanel.PanelHeights.PH_6
            Case "9", "09"
                Return cOBRELIAPanel.PanelHeights.PH_9
            Case "14"
                Return cOBRELIAPanel.PanelHeights.PH_14
            Case "12"
                Return cOBRELIAPanel.PanelHeights.PH_12
            Case "20"
                Return cOBRELIAPanel.PanelHeights.PH_20
            Case "23"
                Return cOBRELIAPanel.PanelHeights.PH_23
            Case "28"
                Return cOBRELIAPanel.PanelHeights.PH_28
            Case "43"
                Return cOBRELIAPanel.PanelHeights.PH_43
            Case "51"
                Return cOBRELIAPanel.PanelHeights.PH_51
            Case "63"
                Return cOBRELIAPanel.PanelHeights.PH_63
            Case "83"
                Return cOBRELIAPanel.PanelHeights.PH_83
        End Select
	End Function
	
	''' <summary>
	''' Takes an integer, not a string. An undefined value shows a message box and returns PT_None;
	''' otherwise Option Strict Off lets the integer be returned as the enum.
	''' </summary>
	Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cOBRELIAPanel.Types
        If [Enum].IsDefined(GetType(cOBRELIAPanel.Types), PanelType) = False Then
            MsgBox(CStr(PanelType) & " is not defined.")
            Return cOBRELIAPanel.Types.PT_None
        End If

		
        Return PanelType
        
	End Function
	
	Public Function FindPartNumber_Panel(ByVal TheFrameType As cOBRELIAPanel.Types, ByVal TheHeight As String, ByVal TheWidth As String) As String
		
		Dim ThePartNumber As String
		
		' The part number is the height text, padded to two digits, followed by the width text.
		If TheHeight.Length = 1 Then
			TheHeight = "0" & TheHeight
		End If
		ThePartNumber = TheHeight & TheWidth
		
		' Screen_Assembly gets the prefix "JX" and every other type gets "JCT1", so height "20"
		' and width "36" on a non-screen type give "JCT12036".
		Select Case TheFrameType

            Case cOBRELIAPanel.Types.Screen_Assembly
                FindPartNumber_Panel = "JX" & ThePartNumber
            Case Else
                FindPartNumber_Panel = "JCT1" & ThePartNumber

        End Select
		
    End Function

	Public Function FindPartNumber_TopTrim(ByVal tr As cOBRELIAPanel.TopTrims, ByVal w As String) As String
		
	End Function
End Module
