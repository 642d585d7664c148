' Stand-in for the maker's utility library TSSIFL.Utility, which can't be had here.
' It holds only the member that the program calls.
Namespace TSSIFL.Utility

    Public Class General

        ''' <summary> True when the value equals one of the strings. </summary>
        Public Shared Function InStrings(ByVal value As String, ByVal strings() As String) As Boolean
            Return Array.IndexOf(strings, value) >= 0
        End Function

    End Class

End Namespace
