Public Class cSelriliaSpecials

    ''' <summary>
    ''' None is 0, so a field of this enum left at its default value reads as None.
    ''' </summary>
    Public Enum BeltaraSpecialItems As Integer
        Element = 1
        AddOn = 2
        TopTrim = 3
        None = 0
    End Enum

    ''' <summary>
    ''' Width and list price are held as text like the other fields, not as numbers.
    ''' </summary>
    Public Structure OblaNia
        Public special As Boolean
        Public sWidth As String         'in. dimension
        Public sListPrice As String
        Public sPartDescription As String
        Public sSIFNote As String       'add a note to the sif file
        Public sReportNote As String    'report note
        Public sPartnumber As String    'part number on the SIF - 5M
    End Structure

End Class
