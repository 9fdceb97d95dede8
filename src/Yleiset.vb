Module Yleiset

    Public Asentaja As String
    Public CSVkuu As String
    Public CSVvuosi As String
    Public CSVpolku As String
    Public SMTP As String
    Public Sähköposti As String
    Public Datapolku As String

End Module
