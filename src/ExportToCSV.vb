Imports System.Data.OleDb
Imports System.IO
Imports System.Data
Imports System.Text

Module ExportToCSV

    Public Sub DataTable2CSV(ByVal table As DataTable, ByVal filename As String)
        DataTable2CSV(table, filename, ";")
    End Sub

    ''' <summary>
    ''' Writes column names, then one line per row; an existing file at the path is overwritten.
    ''' </summary>
    Public Sub DataTable2CSV(ByVal table As DataTable, ByVal filename As String, ByVal sepChar As String)

        Dim writer As System.IO.StreamWriter = Nothing
        Try

            writer = New StreamWriter(filename)

            ' first write a line with the columns name
            Dim sep As String = ""
            Dim builder As New StringBuilder
            For Each col As DataColumn In table.Columns
                builder.Append(sep).Append(col.ColumnName)
                sep = sepChar
            Next
            writer.WriteLine(builder.ToString())

            ' then write all the rows
            For Each row As DataRow In table.Rows
                sep = ""
                builder = New StringBuilder

                For Each col As DataColumn In table.Columns
                    ' A DBNull value gives an empty field, and a value holding the separator, a quote
                    ' or a line break is quoted, so each line keeps the same field count.
                    Dim arvo As String = row(col.ColumnName).ToString()
                    If arvo.IndexOfAny((sepChar & """" & vbCr & vbLf).ToCharArray()) >= 0 Then arvo = """" & arvo.Replace("""", """""") & """"
                    builder.Append(sep).Append(arvo)
                    sep = sepChar
                Next
                writer.WriteLine(builder.ToString())
            Next
        Finally
            ' Runs even if writing fails, so the file is released, possibly partly written.
            If Not writer Is Nothing Then writer.Close()
        End Try
    End Sub

End Module
