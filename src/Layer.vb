''' <summary>
''' The layer between a screen's SQL text and the database: SqlModifier makes the text runnable and
''' leaves it in QuerySql for the command.
''' </summary>
Module Layer
    Public QuerySql As String

    ''' <summary>
    ''' Filter parts each begin with AND and may all be empty, so a WHERE followed directly by AND
    ''' loses that AND, and a WHERE followed by nothing is dropped. All else stays as given.
    ''' </summary>
    Public Sub SqlModifier(ByVal sqlText As String)
        Dim options = Text.RegularExpressions.RegexOptions.IgnoreCase
        QuerySql = Text.RegularExpressions.Regex.Replace(sqlText, "\b(where)\s+and\b", "$1", options)
        QuerySql = Text.RegularExpressions.Regex.Replace(QuerySql, "\s*\bwhere\s*$", "", options)
    End Sub
End Module
