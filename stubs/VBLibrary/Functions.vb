' Small replacement for the VB6 support library VBLibrary (not available here): VB6's functions for
' dates and colours, with only the members that CRCalendar's files use, handing on to the .NET
' Framework and Microsoft.VisualBasic.

Public NotInheritable Class VB6Methods
  ''' <summary>
  ''' VB6's Format for dates: a date, or a string that reads as a date in the current culture,
  ''' written with VB6's date codes (m is the month, n the minute). Anything else comes back as it
  ''' was.
  ''' </summary>
  Public Shared Function Format6(ByVal expr As Object, ByVal format As String) As String
    If Not Information.IsDate(expr) Then Return CStr(expr)
    Return CDate(expr).ToString(format.Replace("m", "M").Replace("n", "m"))
  End Function

  Public Shared Function IsDate6(ByVal expr As Object) As Boolean
    Return Information.IsDate(expr)
  End Function
End Class

Public NotInheritable Class VB6Support
  ''' <summary>An OLE colour (&amp;HBBGGRR, as RGB() and QBColor() give) as a Color.</summary>
  Public Shared Function FromOleColor6(ByVal oleColor As Integer) As Color
    Return ColorTranslator.FromOle(oleColor)
  End Function

  Public Shared Function ToOleColor6(ByVal color As Color) As Integer
    Return ColorTranslator.ToOle(color)
  End Function

  ''' <summary>VB6's Weekday: with firstDayOfWeek vbSunday, Sunday is 1 and Saturday 7.</summary>
  Public Shared Function Weekday6(ByVal day As Date, ByVal firstDayOfWeek As FirstDayOfWeek) As Integer
    Return DateAndTime.Weekday(day, firstDayOfWeek)
  End Function
End Class

Public NotInheritable Class VisualBasic6_Support
  ''' <summary>The replacement needs no set-up: Microsoft.VisualBasic does the work.</summary>
  Public Shared Sub EnsureVB6LibraryInitialization()
  End Sub
End Class
