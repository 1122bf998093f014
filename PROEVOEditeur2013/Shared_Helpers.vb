Imports System.Globalization

''' <summary>
''' Helpers that forms and modules call unqualified.
''' </summary>
Module Shared_Helpers

    ''' <summary>
    ''' Rewrites a name in the style picked in the Capitalize combo boxes: 0 capitalizes the first
    ''' letter of each word and lowers the rest, 1 puts every letter in upper case, 2 in lower case.
    ''' Any other mode (-1 when nothing is picked) returns the name unchanged.
    ''' </summary>
    Public Function Capitalize(ByVal str As String, ByVal mode As Integer) As String
        Select Case mode
            Case 0
                Return CultureInfo.InvariantCulture.TextInfo.ToTitleCase(str.ToLowerInvariant())
            Case 1
                Return str.ToUpperInvariant()
            Case 2
                Return str.ToLowerInvariant()
        End Select
        Return str
    End Function

    ''' <summary>
    ''' Splits a team colour, given as the decimal text of its 16-bit value, into red, green and
    ''' blue at indexes 0, 1 and 2. Red is bits 0 to 4, green bits 5 to 9 and blue bits 10 to 14,
    ''' each scaled from 0-31 to 0-255 as Convert_Color_To_Hex does, so "32799" gives 255, 0, 0.
    ''' </summary>
    Public Function LireColor(ByVal color As String) As Integer()
        Dim value As Integer = CInt(color)
        Return New Integer() {CInt((value And 31) / 31 * 255), CInt(((value >> 5) And 31) / 31 * 255), CInt(((value >> 10) And 31) / 31 * 255)}
    End Function

    ''' <summary>
    ''' A file size for display: bytes below 1 KB, else KB, MB or GB with two decimals (1536 gives
    ''' "1.50 KB").
    ''' </summary>
    Public Function GetDisplayBytes(ByVal size As Long) As String
        Dim units As String() = {"bytes", "KB", "MB", "GB"}
        Dim value As Double = size
        Dim unit As Integer = 0
        While value >= 1024 AndAlso unit < units.Length - 1
            value /= 1024
            unit += 1
        End While
        If unit = 0 Then Return size & " bytes"
        Return value.ToString("0.00", CultureInfo.InvariantCulture) & " " & units(unit)
    End Function

End Module
