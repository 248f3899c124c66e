' Stands in for Zalrano.Lea.Controls.UIClasses.StringFunctions, the maker's string helpers
' (grid header names, e-mail address checks).
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Zalrano.Lea.Controls.UIClasses

    Public Class StringFunctions

        ''' <summary>
        ''' Upper-cases the first letter of each word and lower-cases the rest: "SCAN_RATE" gives
        ''' "Scan_Rate".
        ''' </summary>
        Public Function ProperCase(ByVal value As String) As String
            Return CultureInfo.CurrentCulture.TextInfo.ToTitleCase(value.ToLower)
        End Function

        ''' <summary>
        ''' True for one address of the form name@domain.tld.
        ''' </summary>
        Public Function IsEmailValid(ByVal value As String) As Boolean
            Return Regex.IsMatch(value, "^[^@\s]+@[^@\s]+\.[^@\s]+$")
        End Function

    End Class

End Namespace
