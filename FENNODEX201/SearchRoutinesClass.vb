Public Class SearchRoutinesClass

    ''' <summary>
    ''' Makes the text safe to stand between single quotes in a RowFilter or DataTable.Select
    ''' expression: every ' is doubled, so a'b gives a''b. Nothing gives "".
    ''' </summary>
    Public Function HandleQuotes(ByVal Text As String) As String
        If Text Is Nothing Then Return ""
        Return Text.Replace("'", "''")
    End Function

End Class
