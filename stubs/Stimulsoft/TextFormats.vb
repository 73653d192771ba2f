' Stand-in for the reporting engine's text formats: each turns a value into the text a cell prints.
Imports System.Globalization

Namespace Report.Components.TextFormats

    Public MustInherit Class StiFormatService
        Public MustOverride Function Format(ByVal value As Object) As String

        Protected Shared Function IsEmpty(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is System.DBNull
        End Function
    End Class

    ''' <summary>The value as it is.</summary>
    Public Class StiGeneralFormatService
        Inherits StiFormatService

        Public Overrides Function Format(ByVal value As Object) As String
            If IsEmpty(value) Then Return ""
            Return value.ToString()
        End Function
    End Class

    ''' <summary>A custom format with no pattern prints the value as it is.</summary>
    Public Class StiCustomFormatService
        Inherits StiGeneralFormatService
    End Class

    ''' <summary>A number with the given decimal digits, separators, grouping and .NET negative
    ''' pattern; with useLocalSetting the current culture's number settings are taken instead.
    ''' A value that is not a number prints as it is, an empty one as nullDisplay.</summary>
    Public Class StiNumberFormatService
        Inherits StiFormatService

        Private ReadOnly numberFormat As NumberFormatInfo
        Private ReadOnly nullDisplay As String

        Public Sub New(ByVal negativePattern As Integer, ByVal decimalSeparator As String, ByVal decimalDigits As Integer, ByVal groupSeparator As String, ByVal groupSize As Integer, ByVal useGroupSeparator As Boolean, ByVal useLocalSetting As Boolean, ByVal nullDisplay As String)
            If useLocalSetting Then
                numberFormat = CultureInfo.CurrentCulture.NumberFormat
            Else
                numberFormat = New NumberFormatInfo()
                numberFormat.NumberNegativePattern = negativePattern
                numberFormat.NumberDecimalSeparator = decimalSeparator
                numberFormat.NumberDecimalDigits = decimalDigits
                numberFormat.NumberGroupSeparator = If(useGroupSeparator, groupSeparator, "")
                numberFormat.NumberGroupSizes = New Integer() {groupSize}
            End If
            Me.nullDisplay = nullDisplay
        End Sub

        Public Overrides Function Format(ByVal value As Object) As String
            If IsEmpty(value) Then Return nullDisplay
            Dim number As Decimal
            If Not Decimal.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return value.ToString()
            Return number.ToString("N", numberFormat)
        End Function
    End Class

    ''' <summary>A date in the given pattern; an empty value prints as nullDisplay.</summary>
    Public Class StiDateFormatService
        Inherits StiFormatService

        Private ReadOnly pattern As String
        Private ReadOnly nullDisplay As String

        Public Sub New(ByVal pattern As String, ByVal nullDisplay As String)
            Me.pattern = pattern
            Me.nullDisplay = nullDisplay
        End Sub

        Public Overrides Function Format(ByVal value As Object) As String
            If IsEmpty(value) Then Return nullDisplay
            If TypeOf value Is Date Then Return CDate(value).ToString(pattern)
            Return value.ToString()
        End Function
    End Class

End Namespace
