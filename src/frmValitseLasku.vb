''' <summary>
''' Lists the invoices and loads the chosen one into the main window. It clears the form, then
''' fetches the invoice, its OM, HA and MA parties and its item rows. Finally it enables each
''' party's save button only where that party's number is above zero.
''' </summary>
Public Class frmValitseLasku

    Private Sub frmValitseLasku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim laskut As New DataSet1.taHallintaDataTable
        Dim sovitin As New DataSet1TableAdapters.taHallintaTableAdapter
        sovitin.Fill(laskut)
        LaskutDataGridView.DataSource = laskut
    End Sub

    Private Sub btnAvaa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvaa.Click, LaskutDataGridView.CellDoubleClick
        If LaskutDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim strRivi As String = LaskutDataGridView.CurrentRow.Cells("Rivi").Value.ToString

        'Tyhjä lomake ja lasku sen osapuolineen, riveineen ja summineen ruudulle:
        frmMDIpää.Uusi()
        ' LaskuHaettu is True only around the loading calls and is cleared right after them.
        LaskuHaettu = True
        LaskuRivi = CInt(strRivi)
        HaeLasku(strRivi)
        HaeLaskunAsiakas(strRivi, "OM")
        HaeLaskunAsiakas(strRivi, "HA")
        HaeLaskunAsiakas(strRivi, "MA")
        HaeErittely(strRivi)
        LaskuHaettu = False

        With frmMDIpää
            .btnMuutaTallennaOM.Enabled = OmNro > 0
            .btnMuutaTallennaHA.Enabled = HaNro > 0
            ' The MA save button also requires optMuu to be checked.
            .btnMuutaTallennaMA.Enabled = .optMuu.Checked And MaNro > 0
            .Text = "Lastu - Laskunumero " & Laskunro.ToString
        End With
        Me.Close()
    End Sub

    Private Sub btnPeruuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeruuta.Click
        Me.Close()
    End Sub

End Class
