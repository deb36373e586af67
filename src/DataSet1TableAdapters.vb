Imports System.Data.OleDb

Namespace DataSet1TableAdapters

    ''' <summary>
    ''' What the TableAdapters share: the program's connection and a Fill that clears the table
    ''' first when ClearBeforeFill is set.
    ''' </summary>
    Public MustInherit Class TaulunSovitin
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' With the default True each Fill replaces the table's rows. Set it False to append the
        ''' rows of several fills into one table, and then a repeated fill adds the same rows again.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' The method opens no connection itself. It binds the values, clears the table if asked,
        ''' and lets the data adapter run the query. The result is the adapter's count of rows
        ''' added, for example 3 for an invoice with three work rows.
        ''' </summary>
        Protected Function Täytä(ByVal taulu As DataTable, ByVal sql As String, ByVal ParamArray arvot() As Object) As Integer
            Dim komento As New OleDbCommand(sql, New OleDbConnection(My.Settings.YleisLastuConnectionString))
            For Each arvo As Object In arvot
                ' OleDb binds parameters by position, not by name, so an empty name is enough, but
                ' the values must come in the same order as the ? marks in the SQL.
                komento.Parameters.AddWithValue("", arvo)
            Next
            If ClearBeforeFill Then taulu.Clear()
            ' Fill opens the closed connection for the query and closes it again afterwards.
            Return New OleDbDataAdapter With {.SelectCommand = komento}.Fill(taulu)
        End Function
    End Class

    Public Class tblYritysTableAdapter
        Inherits TaulunSovitin

        Public Overridable Function Fill(ByVal dataTable As DataSet1.tblYritysDataTable) As Integer
            Return Täytä(dataTable, "SELECT * FROM tblYritys")
        End Function
    End Class

    Public Class tblLaskutTableAdapter
        Inherits TaulunSovitin

        Public Overridable Function FillByLaskurivi(ByVal dataTable As DataSet1.tblLaskutDataTable, ByVal Rivi As Integer) As Integer
            Return Täytä(dataTable, "SELECT * FROM tblLaskut WHERE Rivi = ?", Rivi)
        End Function
    End Class

    Public Class tblTyöerittelyTableAdapter
        Inherits TaulunSovitin

        Public Overridable Function FillByLaskurivi(ByVal dataTable As DataSet1.tblTyöerittelyDataTable, ByVal Laskurivi As Integer) As Integer
            ' Rows come back in Rivi order, so the form and report list the work rows in the order
            ' they were numbered.
            Return Täytä(dataTable, "SELECT * FROM tblTyöerittely WHERE Laskurivi = ? ORDER BY Rivi", Laskurivi)
        End Function
    End Class

    Public Class tblAsiakkaatTableAdapter
        Inherits TaulunSovitin

        Public Overridable Function Fill(ByVal dataTable As DataSet1.tblAsiakkaatDataTable) As Integer
            Return Täytä(dataTable, "SELECT * FROM tblAsiakkaat ORDER BY AsiakkaanNimi")
        End Function

        Public Overridable Function FillByAsiakasnumero(ByVal dataTable As DataSet1.tblAsiakkaatDataTable, ByVal Rivi As Integer) As Integer
            Return Täytä(dataTable, "SELECT * FROM tblAsiakkaat WHERE Rivi = ?", Rivi)
        End Function
    End Class

    Public Class taHallintaTableAdapter
        Inherits TaulunSovitin

        Public Overridable Function Fill(ByVal dataTable As DataSet1.taHallintaDataTable) As Integer
            ' The highest invoice number comes first.
            Return Täytä(dataTable, "SELECT * FROM taHallinta ORDER BY Laskunumero DESC")
        End Function

        ''' <summary>The invoices dated in the given month.</summary>
        Public Overridable Function FillByKuukausi(ByVal dataTable As DataSet1.taHallintaDataTable, ByVal Kuu As Integer, ByVal Vuosi As Integer) As Integer
            ' Kuu binds to the first ? and Vuosi to the second. For example, Kuu 3 matches every
            ' invoice whose Laskunpvm falls in March of the year Vuosi.
            Return Täytä(dataTable, "SELECT * FROM taHallinta WHERE CAST(strftime('%m', Laskunpvm) AS INTEGER) = ? AND CAST(strftime('%Y', Laskunpvm) AS INTEGER) = ? ORDER BY Laskunumero", Kuu, Vuosi)
        End Function
    End Class

    Public Class qryAsiakkaanTyötTableAdapter
        Inherits TaulunSovitin

        ''' <summary>The work rows of the invoices whose owner is the given customer.</summary>
        Public Overridable Function FillByAsiakas(ByVal dataTable As DataSet1.qryAsiakkaanTyötDataTable, ByVal AsiakasRivi As Integer) As Integer
            Return Täytä(dataTable, "SELECT * FROM qryAsiakkaanTyöt WHERE AsiakasRivi = ? ORDER BY Laskunpvm, Laskunumero", AsiakasRivi)
        End Function
    End Class

    Public Class qryMyyntiraporttiTableAdapter
        Inherits TaulunSovitin

        ''' <summary>The month's sales by payment method.</summary>
        Public Overridable Function FillByKKjaVVVV(ByVal dataTable As DataSet1.qryMyyntiraporttiDataTable, ByVal Kuu As String, ByVal Vuosi As String) As Integer
            ' CInt runs before the query, so month or year text that is not a number throws before
            ' anything is read. GROUP BY gives one row per payment method, each with its summed
            ' totals.
            Return Täytä(dataTable, "SELECT Maksutapa, SUM(KaikkiYhteensä) AS KaikkiYhteensä, SUM(ALV) AS ALV, SUM(Veroton) AS Veroton FROM qryMyyntiraportti WHERE Kuu = ? AND Vuosi = ? GROUP BY Maksutapa", CInt(Kuu), CInt(Vuosi))
        End Function
    End Class

End Namespace
