''' <summary>
''' Holds three shared strings; the print handler writes yhm into cell D25.
''' </summary>
Module getYhmQx
    Public yhm As String
    Public qx As String
    Public yymc As String
End Module
