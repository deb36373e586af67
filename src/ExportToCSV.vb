Imports System.Text

Module ExportToCSV

    '*****************************************************************************
    Public Sub DataTable2CSV(ByVal table As DataTable, ByVal filename As String)
        DataTable2CSV(table, filename, ";")
    End Sub
    '*****************************************************************************
    Public Sub DataTable2CSV(ByVal table As DataTable, ByVal filename As String, ByVal sepChar As String)
        Dim writer As System.IO.StreamWriter = Nothing
        Try
            ' Overwrites any existing file.
            writer = New System.IO.StreamWriter(filename)

            ' first write a line with the columns name
            Dim sep As String = ""
            Dim builder As New System.Text.StringBuilder
            For Each col As DataColumn In table.Columns
                builder.Append(sep).Append(QuoteField(col.ColumnName, sepChar))
                sep = sepChar
            Next
            writer.WriteLine(builder.ToString())

            ' then write all the rows
            For Each row As DataRow In table.Rows
                sep = ""
                builder = New System.Text.StringBuilder

                For Each col As DataColumn In table.Columns
                    ' DBNull becomes an empty field; with no rows only the header is written.
                    builder.Append(sep).Append(QuoteField(row(col.ColumnName).ToString, sepChar))
                    sep = sepChar
                Next
                writer.WriteLine(builder.ToString())
            Next
        Finally
            ' Writer is Nothing if the constructor threw, so there is nothing to close.
            If Not writer Is Nothing Then writer.Close()
        End Try
    End Sub
    '*****************************************************************************
    ' A value holding the separator, a quote or a line break is put in quotes, with its quotes
    ' doubled, so that it stays one field.
    Private Function QuoteField(ByVal value As String, ByVal sepChar As String) As String
        If value.Contains(sepChar) OrElse value.IndexOfAny({""""c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            Return """" & value.Replace("""", """""") & """"
        End If
        Return value
    End Function

End Module
