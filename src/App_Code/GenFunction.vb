''' <summary>
''' Formats a date by the given pattern under invariant culture, independent of server locale.
''' </summary>
Public Class GenFunction
    Public Function GetDateString(ByVal value As Date, ByVal format As String) As String
        Return value.ToString(format, System.Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
