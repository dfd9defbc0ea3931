''' <summary>
''' QuararelCnt and Group below are namespace-wide globals shared by all code.
''' </summary>
Module PBTDBUSER_Module

#Region "DB declarations"

    Public QuararelCnt As Integer
    Public Group As String
#End Region


End Module
