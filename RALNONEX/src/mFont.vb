Option Strict On
Option Explicit On 

Imports System.Runtime.InteropServices

''' <summary>
''' Detects whether the desktop uses a large system font and, if so, asks the user whether to carry
''' on. FindSmallFonts borrows the desktop window's device context, switches it to text mapping mode
''' just long enough to read the font metrics, then restores the mode and releases the context.
''' UsingLargFont turns that result into a yes or no prompt, and StartPB calls it once during
''' startup.
''' </summary>
Module mFont

    'Use this to do a graceful exit if they refuse to switch so they can fix their problem.

    Private Const MM_TEXT As Int16 = 1

    ''' <summary>
    ''' Field order and sizes follow the GDI ANSI TEXTMETRIC layout, with the character fields as
    ''' single bytes, so GetTextMetricsA can fill it directly.
    ''' </summary>
    Private Structure TEXTMETRIC
        Dim tmHeight As Int32
        Dim tmAscent As Int32
        Dim tmDescent As Int32
        Dim tmInternalLeading As Int32
        Dim tmExternalLeading As Int32
        Dim tmAveCharWidth As Int32
        Dim tmMaxCharWidth As Int32
        Dim tmWeight As Int32
        Dim tmOverhang As Int32
        Dim tmDigitizedAspectX As Int32
        Dim tmDigitizedAspectY As Int32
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

    ''' <summary>
    ''' Returns True unless the font height read from the desktop exceeds 16; if no device context
    ''' is obtained the check is skipped and True is returned.
    ''' </summary>
    Public Function FindSmallFonts() As Boolean
        Dim hDCdesktop As Int32
        Dim hWndDesktop As Int32
        Dim lpMetric As TEXTMETRIC
        Dim iMapModeOriginal As Int32

        hWndDesktop = GetDesktopWindow()
        hDCdesktop = GetWindowDC(hWndDesktop)


        If hDCdesktop <> 0 Then


            ' SetMapMode returns the previous mode, which is put back after measuring so the
            ' shared desktop context is left as it was.
            iMapModeOriginal = SetMapMode(hDCdesktop, MM_TEXT)

            'This interesting little code will help you find the current font.
            GetTextMetrics(hDCdesktop, lpMetric)

            iMapModeOriginal = SetMapMode(hDCdesktop, iMapModeOriginal)
            ReleaseDC(hWndDesktop, hDCdesktop)


            If (lpMetric.tmHeight > 16) Then
                Return False
            End If


        End If



        Return True

    End Function

    ''' <summary>
    ''' Returns True only when large fonts are detected and the user answers No; with small fonts or
    ''' a Yes answer it falls through to the default False.
    ''' </summary>
    Public Function UsingLargFont() As Boolean
        If FindSmallFonts() = False Then
            If MsgBox("Your computer is currently set to 'Large Fonts'. " & vbCrLf & _
                      "This program REQUIRES 'Small Fonts' to display and run correctly. " & vbCrLf & vbCrLf & _
                      "Would you like to continue anyways? Some Function may not work correctly.", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, _
                        " System Not Using Small Fonts") <> MsgBoxResult.Yes Then
                Return True
            End If
        End If

    End Function

End Module
