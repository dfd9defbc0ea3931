Option Strict On
''' <summary>
''' Each SIFDataStructure holds one element's option tables, which LoadOptionType reads.
''' </summary>
Public Class cSifDataStructure

    Structure SIFDataStructure

        Public PD As String 'Primary description
        Public PL As String 'Primary list
        Public WT As String 'Weight
        Public PZ As String 'Packing size (PackingData)
        Public IM As String 'Primary image (not supported)
        Public CG As String 'Spec Grade
        Public VO As String 'Validation Order

        ''' <summary>
        ''' Each of the four option tables is read as (group, level), with both starting at 1, by
        ''' cTypeStructure.LoadOptionType. It flattens them into OptionType records.
        ''' </summary>
        Public ONs(,) As String '[OL?+OG?+ON?]
        Public ODs(,) As String
        Public OGs(,) As String
        Public OLs(,) As String
    End Structure

End Class 'cSifDataStructure
