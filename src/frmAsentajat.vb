''' <summary>
''' Edits the Tunnus list of tblAsentajat. Add and delete each run one SQL statement through
''' SuoritaSQL and then call Näytä. Näytä reloads the main form's cboAsentaja with HaeAsentajat and
''' copies its items into the list box, so this list shows what that combo holds. An empty Tunnus is
''' not added.
''' </summary>
Public Class frmAsentajat

    Private Sub frmAsentajat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Näytä()
    End Sub

    'Pääikkunan työntekijälista ja sama lista tähän:
    Private Sub Näytä()
        HaeAsentajat()
        lstAsentajat.Items.Clear()
        For Each tunnus As Object In frmMDIpää.cboAsentaja.Items
            lstAsentajat.Items.Add(tunnus)
        Next
    End Sub

    Private Sub btnLisää_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLisää.Click
        If txtTunnus.Text = "" Then Exit Sub
        SuoritaSQL("INSERT INTO tblAsentajat (Tunnus) VALUES (?)", txtTunnus.Text)
        txtTunnus.Text = ""
        Näytä()
    End Sub

    Private Sub btnPoista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoista.Click
        If lstAsentajat.SelectedItem Is Nothing Then Exit Sub
        SuoritaSQL("DELETE FROM tblAsentajat WHERE Tunnus = ?", lstAsentajat.SelectedItem)
        Näytä()
    End Sub

    Private Sub btnSulje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSulje.Click
        Me.Close()
    End Sub

End Class
