' Stand-in for the reporting engine's functions that report expressions call.
Namespace Report

    Public NotInheritable Class StiFunctionsStrings
        ''' <summary>Up to length characters from startIndex; what lies past the end of the text is left out.</summary>
        Public Shared Function Substring(ByVal value As String, ByVal startIndex As Integer, ByVal length As Integer) As String
            If value Is Nothing OrElse startIndex < 0 OrElse startIndex >= value.Length OrElse length <= 0 Then Return ""
            Return value.Substring(startIndex, Math.Min(length, value.Length - startIndex))
        End Function
    End Class

End Namespace
