Option Compare Text
Module FitsDB
    ''' <summary>
    ''' The program's one database connection, opened at startup from the ini key GCNT.
    ''' </summary>
    Public goFC As FitsConnection

    ''' <summary>
    ''' The text as an SQL string literal, inner quotes doubled; pbUnicode marks it N'...'.
    ''' </summary>
    Function QuotStr(ByVal psText As String, Optional ByVal pbUnicode As Boolean = False) As String
        Return If(pbUnicode, "N", "") & "'" & Replace(psText, "'", "''") & "'"
    End Function
End Module
