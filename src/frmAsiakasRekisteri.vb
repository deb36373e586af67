''' <summary>
''' Maintains the customer table through a grid and eight text boxes. Selecting a grid row copies
''' its columns into the boxes. Uusi clears the selection and the boxes, so the next Tallenna
''' inserts a new row, while Tallenna with a current row updates that row by its Rivi. Save and
''' delete both reload the whole grid from tblAsiakkaat afterwards.
''' </summary>
Public Class frmAsiakasRekisteri

    Private Sub frmAsiakasRekisteri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HaeAsiakkaat()
    End Sub

    Private Sub HaeAsiakkaat()
        Dim asiakkaat As New DataSet1.tblAsiakkaatDataTable
        Dim sovitin As New DataSet1TableAdapters.tblAsiakkaatTableAdapter
        sovitin.Fill(asiakkaat)
        AsiakkaatDataGridView.DataSource = asiakkaat
    End Sub

    Private Function Kentät() As TextBox()
        Return {txtNimi, txtOsoite, txtPostinumero, txtPostitoimipaikka, txtPuhelin, txtGSM, txtSähköposti, txtYtunnus}
    End Function

    'Valitun asiakkaan tiedot kenttiin:
    Private Sub AsiakkaatDataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsiakkaatDataGridView.SelectionChanged
        If AsiakkaatDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim sarakkeet() As String = {"AsiakkaanNimi", "Laskutusosoite", "Postinumero", "Postitoimipaikka", "Puhelin", "GSM", "Sähköpostiosoite", "Ytunnus"}
        For i As Integer = 0 To sarakkeet.Length - 1
            ' The column names and Kentät() are matched by index, so both lists must keep the same
            ' order and length. Convert.ToString turns a DBNull cell into an empty box.
            Kentät()(i).Text = Convert.ToString(AsiakkaatDataGridView.CurrentRow.Cells(sarakkeet(i)).Value)
        Next
    End Sub

    Private Sub btnUusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUusi.Click
        AsiakkaatDataGridView.ClearSelection()
        ' Clearing CurrentCell leaves CurrentRow as Nothing, and that is what makes btnTallenna
        ' insert instead of update.
        AsiakkaatDataGridView.CurrentCell = Nothing
        For Each kenttä As TextBox In Kentät()
            kenttä.Text = ""
        Next
        txtNimi.Select()
    End Sub

    Private Sub btnTallenna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTallenna.Click
        ' The eight box values are taken in Kentät order, which is the column order of both
        ' statements below.
        Dim arvot As New List(Of Object)(Kentät().Select(Function(k) CObj(k.Text)))
        If AsiakkaatDataGridView.CurrentRow Is Nothing Then
            SuoritaSQL("INSERT INTO tblAsiakkaat (AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", arvot.ToArray())
        Else
            ' Rivi goes last because it fills the final ? in the WHERE clause.
            arvot.Add(AsiakkaatDataGridView.CurrentRow.Cells("Rivi").Value)
            SuoritaSQL("UPDATE tblAsiakkaat SET AsiakkaanNimi = ?, Laskutusosoite = ?, Postinumero = ?, Postitoimipaikka = ?, Puhelin = ?, GSM = ?, Sähköpostiosoite = ?, Ytunnus = ? WHERE Rivi = ?", arvot.ToArray())
        End If
        HaeAsiakkaat()
    End Sub

    Private Sub btnPoista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoista.Click
        If AsiakkaatDataGridView.CurrentRow Is Nothing Then Exit Sub
        If MessageBox.Show("Poistetaanko asiakas " & txtNimi.Text & "?", "Asiakasrekisteri", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
        SuoritaSQL("DELETE FROM tblAsiakkaat WHERE Rivi = ?", AsiakkaatDataGridView.CurrentRow.Cells("Rivi").Value)
        HaeAsiakkaat()
    End Sub

    Private Sub btnSulje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSulje.Click
        Me.Close()
    End Sub

End Class
