Option Strict Off
Option Explicit On
Module mFont

    '----- mfont.bas -----

    ' ENUM DESCRIPTION

    '   small fonts is any font not greater than 180 data pixels
    '   so multiply the font data height by the (vertical) dpi to
    '   get the font pixel height. Greater than 16 indicates a Large
    '   font


    ' REUIRES:
    '   NONE

    ' DEFINE ENUM CONSTANTS
    '  used by the SetMapMode entry point

    Private Const MM_TEXT As Short = 1

    ' DEFINE STRUCTURE

    Private Structure TEXTMETRIC
        ''' <summary>
        ''' Only tmHeight is read in this module. The field order and sizes must still match the
        ''' ANSI TEXTMETRIC that GetTextMetricsA fills by reference, with Integer for the LONG
        ''' fields and Byte for the single-byte character and flag fields. Reordering or retyping
        ''' any field would shift the data written into the structure.
        ''' </summary>
        Dim tmHeight As Integer
        Dim tmAscent As Integer
        Dim tmDescent As Integer
        Dim tmInternalLeading As Integer
        Dim tmExternalLeading As Integer
        Dim tmAveCharWidth As Integer
        Dim tmMaxCharWidth As Integer
        Dim tmWeight As Integer
        Dim tmOverhang As Integer
        Dim tmDigitizedAspectX As Integer
        Dim tmDigitizedAspectY As Integer
        Dim tmFirstChar As Byte
        Dim tmLastChar As Byte
        Dim tmDefaultChar As Byte
        Dim tmBreakChar As Byte
        Dim tmItalic As Byte
        Dim tmUnderlined As Byte
        Dim tmStruckOut As Byte
        Dim tmPitchAndFamily As Byte
        Dim tmCharSet As Byte
    End Structure

    ' DECLARE WINDOWS API ROUTINES

    ''' <summary>
    ''' Returns False only when a desktop device context is obtained and its current font reports a
    ''' height above 16 pixels; otherwise it returns True. For example, a height of 16 returns True
    ''' and 20 returns False. Failing to get a device context also counts as small fonts.
    ''' </summary>
    Function FindSmallFonts() As Boolean

        Dim hDCscreen As Integer ' device context to the screen

        ' First example of an API call requiring
        ' a valid device context (for measuring text)
        ' can't get a DC for the screen in VB, so call
        ' on Windows to give us one with an API call

        ' NOTE: although we must pass a reference to the window for
        ' which we want a DC, we are allowing the API routine to return
        ' us a DC to the entire screen, which is one of the few times
        ' when passing zero is acceptable.

        Dim hDCdesktop, hWindow, lMapMode As Integer
        ' tm starts zeroed and the result of GetTextMetrics is not checked, so if that call fills
        ' nothing, tmHeight stays 0 and the function returns True.
        Dim tm As TEXTMETRIC ' info about font from API call
        Dim success As Boolean

        hWindow = GetDesktopWindow()              ' get handle to entire screen
        hDCdesktop = GetWindowDC(hWindow)    'get data context for entire screen

        ' With Option Strict Off the Integer handle is converted to Boolean, so any nonzero handle
        ' counts as success.
        If hDCdesktop Then

            ' found a data context for screen, so try another API call.
            ' - SetMapMode sets up the device context so it can map into logical space
            lMapMode = SetMapMode(hDCdesktop, MM_TEXT)

            ' fills structure with information for the current font object
            GetTextMetrics(hDCdesktop, tm)

            ' Restoring the old mapping mode before ReleaseDC returns the window device context in
            ' the state it was found.
            lMapMode = SetMapMode(hDCdesktop, lMapMode) ' put back original mode

            ' free the desktop display group (the release function call will
            ' fail if no GetWindowDC was successful--ie. free only if needed)
            ReleaseDC(hWindow, hDCdesktop)

            ' ReleaseDC has already run at this point, so the device context is freed on both the
            ' False and True paths.
            If tm.tmHeight > 16 Then
                Return False                          ' not small font if height over 16 data pixels
            End If

        End If
        Return True

    End Function

    ''' <summary>
    ''' Returns True only when large fonts are detected and the user answers No. For small fonts, or
    ''' large fonts with a Yes answer, no Return runs and the function returns the default False.
    ''' </summary>
    Public Function UsingLargFont() As Boolean
        If FindSmallFonts() = False Then
            Dim iResponse As MsgBoxResult = MsgBox("Your computer is currently set to 'Large Fonts'. " & vbCrLf & "This program REQUIRES 'Small Fonts' to display and run correctly. " & vbCrLf & vbCrLf & "Would you like to continue anyways? Some Function may not work correctly.", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, " System Not Using Small Fonts")
            If iResponse <> MsgBoxResult.Yes Then
                Return True
            End If
        End If
    End Function


End Module
