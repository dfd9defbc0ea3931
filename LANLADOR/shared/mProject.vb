''' <summary>
''' The settings file of the project chooser: frmProject remembers the last project in it.
''' The program's start sets strPathINI before frmProject is shown.
''' </summary>
Public Module mProject

    Public inifileName As String = "PPTOS"
    Public strPathINI As String

End Module
